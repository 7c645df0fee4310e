/*
 * Holds course material data much like Book, but with decimal prices where Book keeps strings.
 */
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Core
{
    public class CourseMaterialModel
    {
        public string Isbn { get; set; }
        public string UsedIsbn { get; set; }
        public string Title { get; set; }
        public string Author { get; set; }
        public string Edition { get; set; }
        public string Publisher { get; set; }
        public decimal DigitalPrice { get; set; }
        public bool HasDigital { get; set; }
        public string Binding { get; set; }
        public string BookComments { get; set; }
        public decimal NewPrice { get; set; }
        public decimal UsedPrice { get; set; }
        public decimal NewRentalPrice { get; set; }
        public decimal UsedRentalPrice { get; set; }
        public string StatusFlag { get; set; }
        public string Instructor { get; set; }
        public string Section { get; set; }
        public string EBookIsbn { get; set; }
        /// <summary>
        /// Courses is null until assigned.
        /// </summary>
        public List<string> Courses { get; set; }
        public string CourseDetails { get; set; }
        public string IsRentable { get; set; }
        public string Dimensions { get; set; }
        public string Weight { get; set; }
        /// <summary>
        /// Width, the two digital prices and the five flags are stored values here. Unlike Book's
        /// computed members, they do not change when Isbn, Title, Author or NewClass change.
        /// </summary>
        public double Width { get; set; }
        public decimal DigitalDomestic { get; set; }
        public decimal DigitalInternational { get; set; }
        public bool IsDigital { get; set; }
        public bool IsNoTextRequired { get; set; }
        public bool IsEstimatedCost { get; set; }
        public bool IsOffCampus { get; set; }
        public bool IsInILearn { get; set; }
    }
}
