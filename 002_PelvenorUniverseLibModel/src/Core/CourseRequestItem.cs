/*
 * Records one material request for a course section, tying an ISBN to its term, department,
 * course, section, requirement, dates, enrollment and comments.
 */
using System;
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Core
{
    public class CourseRequestItem
    {
        public string CrfId { get; set; }
        public string Isbn { get; set; }
        public string Dept { get; set; }
        public string Course { get; set; }
        public string Section { get; set; }
        public string Term { get; set; }

        /// <summary>
        /// RequirementCode and RequirementType are set separately, and nothing here keeps them in
        /// step.
        /// </summary>
        public string RequirementCode { get; set; }
        public RequirementType RequirementType { get; set; }

        /// <summary>
        /// These dates are non-nullable and read DateTime.MinValue when never set.
        /// </summary>
        public DateTime RequestDate { get; set; }
        public DateTime DateLastUpdated { get; set; }
        public DateTime DateEntered { get; set; }

        public int QunatityRequested { get; set; }
        public string Instructor { get; set; }
        public int EstimatedEnrollment { get; set; }
        public int ActualEnrollment { get; set; }
        /// <summary>
        /// This list is null until assigned, since no constructor creates it.
        /// </summary>
        public List<string> CourseComments { get; set; }

        public decimal ExtraCost { get; set; }



    }
}
