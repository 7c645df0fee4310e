/*
 * Row of the Message table: a message for an Inumber and Term, with send and read times, dismissal
 * flag, priority, group and severity.
 */
using System;
using System.ComponentModel.DataAnnotations.Schema;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    [Table("Message")]
    public class Message
    {
        [System.ComponentModel.DataAnnotations.Key]
        public int MessageId { get; set; }
        public string Inumber { get; set; }
        public string Subject { get; set; }
        /// <summary>
        /// C# forbids a member named like its enclosing class, so the Message column maps to this
        /// property instead.
        /// </summary>
        [Column("Message")]
        public string MessageString { get; set; }
        public string Term { get; set; }
        public DateTime DateSent { get; set; }
        public DateTime? DateRead { get; set; }
        public bool IsDismissed { get; set; }
        public int Priority { get; set; }
        public int GroupId { get; set; }
        public string Severity { get; set; }
    }
}
