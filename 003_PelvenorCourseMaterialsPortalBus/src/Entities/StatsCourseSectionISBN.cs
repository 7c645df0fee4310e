/*
 * Row of per-section textbook statistics: term, department, course, section, instructor and ISBN
 * with title. It carries numeric figures for new, used, rental and digital copies, size and
 * weight, and online and other counts.
 */
using System.ComponentModel.DataAnnotations.Schema;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    [Table("StatsCourseSectionISBN")]
    public class StatsCourseSectionISBN
    {
        /// <summary>
        /// The key is this integer, not the string Id below.
        /// </summary>
        [System.ComponentModel.DataAnnotations.Key]
        public int StatsCourseSectionId { get; set; }
        public string Id { get; set; }
        public string Term { get; set; }
        
        public string Department { get; set; }
        
        public string Course { get; set; }
        
        public string Section { get; set; }

        public string Instructor { get; set; }
        
        public string ISBN { get; set; }
        
        public string Title { get; set; }
        
        public double New { get; set; }
        
        public double Used { get; set; }
        
        public double RentNew { get; set; }
        
        public double RentUsed { get; set; }
        
        public double Digital { get; set; }
        /// <summary>
        /// Computed columns are filled by the database; Entity Framework reads them back after
        /// inserts and updates and never writes them, and the private setters keep code from
        /// assigning them.
        /// </summary>
        [DatabaseGenerated(DatabaseGeneratedOption.Computed)]
        public int DigitalCount { get; private set; }


        [DatabaseGenerated(DatabaseGeneratedOption.Computed)]
        public int UsedCount { get; private set; }


        [DatabaseGenerated(DatabaseGeneratedOption.Computed)]
        public int RentNewCount { get; private set; }


        [DatabaseGenerated(DatabaseGeneratedOption.Computed)]
        public int RentUsedCount { get; private set; }


        [DatabaseGenerated(DatabaseGeneratedOption.Computed)]
        public int NewCount { get; private set; }
        
        public int NoTextRequired { get; set; }
        
        public double Inches { get; set; }
        
        public double Weight { get; set; }
        
        /// <summary>
        /// IsOnline is a bool, while ILearn, OffCampus, Estimated and NoTextRequired are stored as
        /// integers.
        /// </summary>
        public bool IsOnline { get; set; }
        
        public int Estimated { get; set; }
        
        public int ILearn { get; set; }
        
        public int OffCampus { get; set; }
    }
}
