/*
 * Row of the PortalTask table: a task for an Inumber and Term, with subject, body, header color,
 * style, button name, action, controller and link data fields.
 */
using System;
using System.ComponentModel.DataAnnotations.Schema;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    [Table("PortalTask")]
    public class PortalTask
    {
        [System.ComponentModel.DataAnnotations.Key]
        public int PortalTaskId { get; set; }
        public string Inumber { get; set; }
        public string Subject { get; set; }
        public string Body { get; set; }
        public string Action { get; set; }
        public string Controller { get; set; }
        public string HeaderColor { get; set; }
        public int? Style { get; set; }
        public string ButtonName { get; set; }
        public DateTime DateCreated { get; set; }
        /// <summary>
        /// DateCompleted and Style are nullable, while DateCreated always holds a value.
        /// </summary>
        public DateTime? DateCompleted { get; set; }
        public string Term { get; set; }
        public string LinkData { get; set; }
    }
}
