/*
 * Row recording provided material for an Inumber: requested and provided ISBN, condition, author,
 * title, term, date, reservation, status, method, class code, course and tracking number.
 */
using System;
using System.ComponentModel.DataAnnotations.Schema;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    /// <summary>
    /// Without a Table attribute, CourseStatsModel maps this class to a table named by Entity
    /// Framework convention.
    /// </summary>
    public class ProvidedMaterials
    {
        [System.ComponentModel.DataAnnotations.Key]
        public int ProvidedMaterialsId { get; set; }
        public string Inumber { get; set; }
        public string Isbn { get; set; }
        public string ProvidedIsbn { get; set; }
        public string Condition { get; set; }
        public string Author { get; set; }
        public string Title { get; set; }
        public string Term { get; set; }
        public DateTime DateProvided { get; set; }
        public int ReservationId { get; set; }
        public string Status { get; set; }
        public string Method { get; set; }
        public string ClassCode { get; set; }
        public string Detail { get; set; }
        public string Course { get; set; }
        public string TrackingNumber { get; set; }
    }
}
