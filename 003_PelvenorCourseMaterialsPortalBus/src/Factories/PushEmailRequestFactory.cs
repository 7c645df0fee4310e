/*
 * Turns charge and refund lists into PushEmailRequest objects for the store email service. The
 * constructor loads two HTML templates from the application base directory once. Each email is
 * then made by replacing the #Name#, #TERM# and #CHARGE_TABLE# placeholders in the matching
 * template, with the table built as one HTML row per list entry. Name, term and recipient come
 * from the first entry only, and every request has the same fixed sender and a single recipient.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using Pelvenor.CourseMaterialsPortal.Business.Services.Models;

namespace Pelvenor.CourseMaterialsPortal.Business.Factories
{
    public class PushEmailRequestFactory
    {
        /// <summary>
        /// Contains the string #CHARGE_TABLE# replaced by the html snippet of the students courses
        /// </summary>
        private string _body_template_charge;
        /// <summary>
        /// contains the string #CHARGE_TABLE# replaced by the html snippet of the students courses
        /// </summary>
        private string _body_template_refund;

        private string _from = "bookstore@university.example";
        private string _subject_template = "Subsidized Course Material"; // charge or refund will be appended to this

        /// <summary>
        /// relative to the executing directory
        /// </summary>
        private string _bodyTemplateChargeFile = "SubsidizedChargeEmail.html";

        /// <summary>
        /// relative to the executing directory
        /// </summary>
        private string _bodyTemplateRefundFile = "SubsidizedRefundEmail.html";

        /// <summary>
        /// Both files must exist when the factory is constructed. A missing charge template throws
        /// FileNotFoundException before the refund template is checked, and no instance is created.
        /// </summary>
        public PushEmailRequestFactory()
        {
            string path = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, _bodyTemplateChargeFile);
            if (!File.Exists(path))
                throw new FileNotFoundException("Could not find file for SubsidizedChargeEmail");

            _body_template_charge = File.ReadAllText(path);

            path = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, _bodyTemplateRefundFile);
            if (!File.Exists(path))
                throw new FileNotFoundException("Could not find file for SubsidizedRefundEmail");

            _body_template_refund = File.ReadAllText(path);
        }

        public PushEmailRequest CreateChargedEmail(List<StudentToCharge> chargeList)
        {
            var student = chargeList.FirstOrDefault();
            // The subject becomes "Subsidized Course Material Charges"; the refund version ends in
            // "Refunds".
            string subject = $"{_subject_template} Charges";
            string body = _body_template_charge
                .Replace("#Name#", student.Name)
                .Replace("#TERM#", TermService.GetTermNameFromTerm(student.GetTerm()))
                .Replace("#CHARGE_TABLE#", CreateHtmlChargeTable(chargeList));
            // A stored address that already contains the institution's domain is used as is.
            // Otherwise that domain is appended, so a bare user name becomes a full address.
            string to = student.Email.Contains("@university.example") ? student.Email : student.Email + "@university.example";

            return new PushEmailRequest(new string[] { to }, _from, subject, body);
        }

        private string CreateHtmlChargeTable(List<StudentToCharge> chargeList)
        {
            var html = new StringBuilder();
            foreach (var student in chargeList)
            {
                // Amounts use the "0.##" format: 40 prints as "40", 12.5 as "12.5" and 3.456
                // rounds to "3.46".
                html.Append($"<TR><TD>{student.AmountToCharge.ToString("0.##")}</TD><TD>{student.GetCourseAsString()}</TD></TR>\n");
            }
            return html.ToString();
        }

        public string CreateHtmlRefundTable(List<Enrollment> refundList)
        {
            var html = new StringBuilder();
            foreach (var enrollment in refundList)
            {
                // Refund rows put a minus sign before the enrollment total, so a 12.5 refund shows
                // as "-12.5".
                html.Append($"<TR><TD>-{enrollment.Total.ToString("0.##")}</TD><TD>{enrollment.GetCourseAsString()}</TD></TR>\n");
            }
            return html.ToString();
        }

        public PushEmailRequest CreateRefundEmail(List<Enrollment> refundList)
        {
            var firstEnrollment = refundList.FirstOrDefault();
            string subject = $"{_subject_template} Refunds";
            string body = _body_template_refund
                .Replace("#Name#", firstEnrollment.SubsidizedStudent.Name)
                .Replace("#TERM#", TermService.GetTermNameFromTerm(firstEnrollment.GetTerm()))
                .Replace("#CHARGE_TABLE#", CreateHtmlRefundTable(refundList));
            // Same domain check as the charge email, but the address comes from the first
            // enrollment's SubsidizedStudent.EmailAddress.
            string to = firstEnrollment.SubsidizedStudent.EmailAddress.Contains("@university.example") ? firstEnrollment.SubsidizedStudent.EmailAddress : firstEnrollment.SubsidizedStudent.EmailAddress + "@university.example";

            return new PushEmailRequest(new string[] { to }, _from, subject, body);
        }
    }
}
