using System;
using System.Collections.Generic;

namespace Pelvenor.CourseMaterialsPortal.Business.Services.Adoption
{
    /// <summary>
    /// A semester's deadlines as the adoption service sends them (like Entities.SemesterConfig).
    /// </summary>
    public class Semester
    {
        public string TermToUse { get; set; }
        public DateTime RegistrationStartDate { get; set; }
        public DateTime AddDropDate { get; set; }
        public DateTime SecondBlockStartDate { get; set; }
        public DateTime SecondBlockAddDropDate { get; set; }
        public DateTime PullDate { get; set; }
        public DateTime ShipDate { get; set; }
    }

    /// <summary>
    /// All deadlines: the active semester, the open ones and the next one (like Model.SemesterResponse).
    /// </summary>
    public class SemesterModel
    {
        public Semester ActiveSemester { get; set; }
        public IEnumerable<Semester> OpenList { get; set; }
        public Semester Next { get; set; }
    }
}
