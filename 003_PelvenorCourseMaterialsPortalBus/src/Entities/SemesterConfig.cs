/*
 * Row of the SemesterConfig table holding one term's code and its calendar of deadlines, from
 * registration through shipping, add-drop, returns and end of semester. The readable Name is
 * derived from TermToUse each time it is read.
 */
using System;
using System.ComponentModel.DataAnnotations.Schema;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    [Table("SemesterConfig")]
    public class SemesterConfig
    {
        [System.ComponentModel.DataAnnotations.Key]
        public int SemesterConfigId { get; set; }
        public DateTime RegistrationStartDate { get; set; }
        public DateTime AddressVerificationDeadline { get; set; }
        public DateTime PullDate { get; set; }
        public DateTime ShipDate { get; set; }
        public DateTime FirstDayOfClass { get; set; }
        public DateTime AddDropDate { get; set; }
        public DateTime EbookReleaseDate { get; set; }
        public string TermToUse{ get; set; }
        public DateTime TextExpressPullDate { get; set; }
        public DateTime GraduationDate { get; set; }
        public DateTime ReturnStartDate { get; set; }
        public DateTime OnlineReturnEndDate { get; set; }
        public DateTime SecondBlockStartDate { get; set; }
        public DateTime SecondBlockAddDropDate { get; set; }
        public DateTime MoveInDate { get; set; }

        public DateTime EndOfSemesterDate { get; set; }

        /// <summary>
        /// Computed on every read; nothing caches it.
        /// </summary>
        public string Name
        {
            get
            {
                return GetName();
            }
        }

        /// <summary>
        /// Characters one and two give the year after 20, and character three picks the season:
        /// TermToUse 253 yields Fall 2025.
        /// </summary>
        private string GetName()
        {
            string year = "20"+this.TermToUse.Substring(0, 2);
            string term = this.TermToUse.Substring(2, 1);
            string text = "";
            // A season digit outside 1 to 4 leaves text empty, and a TermToUse shorter than three
            // characters makes Substring throw.
            switch(term){
                case "1":
                    text = "Winter " + year;break;
                case "2":
                    text = "Spring " + year; break;
                case "3":
                    text = "Fall " + year; break;
                case "4":
                    text = "Summer " + year; break;
            }
            return text;
           
        }

    }
}
