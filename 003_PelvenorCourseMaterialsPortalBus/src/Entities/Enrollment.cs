using System;
using System.ComponentModel.DataAnnotations.Schema;
using System.Linq;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using CSharpFunctionalExtensions;
using Microsoft.EntityFrameworkCore;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    [Table("Enrollment")]
    public class Enrollment
    {
        [System.ComponentModel.DataAnnotations.Key]
        public int EnrollmentId { get; set; }
        public string Crf { get; set; }
        public Block Block { get; set; }
        public DateTime DateEnrolled { get; set; }
        public int NumberOfCredits { get; set; } //the number of credits the class is worth. normal value == 3
        public string PosVstId { get; set; } //the ID of the credit card charge transaction that charges against the student for required materials.
        public DateTime DateCharged { get; set; } //the date the charge posted to the student's records.
        public DateTime? DateReturned { get; set; } //the date the student returned the required materials.
        public DateTime? DateDropped { get; set; } //the date the student dropped the class and returned the required materials.
        public int Status { get; set; }
        public string BillType { get; set; }
        public decimal Total { get; set; } // the cost of the materials covered by this enrollment.
        public int StudentId { get; set; }
        public virtual SubsidizedStudent SubsidizedStudent { get; set; }

        /// <summary>
        /// Fails only on an empty or null transaction ID, and then leaves every field unchanged.
        /// </summary>
        public Result EnrollmentChargedSuccessfully(string posVstId, decimal total, DateTime chargeDate)
        {
            if (string.IsNullOrEmpty(posVstId))
            {
                return Result.Failure("PosVstId is null or empty");
            }

            PosVstId = posVstId;
            Total = total;
            DateCharged = chargeDate;
            return Result.Success();
        }
        
        /// <summary>
        /// Returns the text before the first dot; a Crf with no dot returns the whole string.
        /// </summary>
        public string GetTerm()
        {
            if (string.IsNullOrEmpty(Crf))
            {
                return null;
            }

            var crfparts = Crf.Split('.');
            // Split always returns at least one element, so a non-empty Crf never reaches the
            // final return.
            if (crfparts != null && crfparts.Any())
            {
                return crfparts[0];
            }

            return null;
        }
        /// <summary>
        /// Needs at least four dot-separated parts, e.g. "243.MATH.101.2" gives "MATH 101 Section
        /// 2"; fewer parts return an empty string.
        /// </summary>
        public string GetCourseAsString()
        {
            if (string.IsNullOrEmpty(Crf))
            {
                return "Empty";
            }
            var crfparts = Crf.Split('.');
            if (crfparts != null && crfparts.Length > 3)
            {
                return crfparts[1] + " " + crfparts[2] + " Section " + crfparts[3];
            }

            return "";

        }

    }
}
