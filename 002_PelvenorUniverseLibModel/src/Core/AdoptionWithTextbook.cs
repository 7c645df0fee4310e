/*
 * Pairs a course request item with the textbook it refers to.
 */
namespace Pelvenor.UniverseLib.Model.Core
{
    public class AdoptionWithTextbook
    {
        public CourseRequestItem CourseRequestItem { get; set; }
        public Textbook Textbook { get; set; }
    }
}
