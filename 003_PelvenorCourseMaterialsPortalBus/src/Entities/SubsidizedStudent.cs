/*
 * Row of the SubsidizedStudent table with the student's billing details, contact data, term,
 * enrollments and state collection. GetUnchargedEnrollmentsForTerm picks the enrollments whose
 * PosVstId is still empty, which Enrollment.EnrollmentChargedSuccessfully later fills in.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
using System.Linq;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    [Table("SubsidizedStudent")]
    public class SubsidizedStudent
    {

        [System.ComponentModel.DataAnnotations.Key]
        public int SubsidizedStudentId { get; set; }


        [StringLength(10)]
        public string Inumber { get; set; }


        [StringLength(50)]
        public string BillType { get; set; }


        public decimal? TuitionRate { get; set; }

        [StringLength(80)]
        public string EmailAddress { get; set; }


        public DateTime? DateAdded { get; set; }

        public DateTime? DateLastUpdated { get; set; }


        [StringLength(4)]
        public string Term { get; set; }


        public string Name { get; set; }

        public virtual List<Enrollment> Enrollments { get; set; }
        /// <summary>
        /// Starts as an empty collection so it is not null on a new student; both contexts store it
        /// in the States column.
        /// </summary>
        public Model.StudentStateCollection States { get; set; } = new Model.StudentStateCollection();

        public List<Enrollment> GetUnchargedEnrollmentsForTerm(string term)
        {

            
            // The match is by prefix: term 253 keeps an active, credit-bearing enrollment with Crf
            // 253.ENG.101.01 and an empty PosVstId, and a null Crf would throw.
            return Enrollments
                .Where(x => x.Crf.StartsWith(term) && String.IsNullOrEmpty(x.PosVstId) && x.Status == (int)Model.EnrollmentStatus.Active && x.NumberOfCredits > 0)
                .ToList();

        }

        public SubsidizedStudent()
        {
            Enrollments = new List<Enrollment>();

        }

        public SubsidizedStudent(string term, string inumber, string billType, decimal tuitionRate, string name, string emailAddress)
        {
            Term = term;
            Inumber = inumber;
            BillType = billType;
            TuitionRate = tuitionRate;
            Name = name;
            EmailAddress = emailAddress;
            // Both stamps use the local clock.
            DateLastUpdated = DateTime.Now;
            DateAdded = DateTime.Now;
        }
    }
}
