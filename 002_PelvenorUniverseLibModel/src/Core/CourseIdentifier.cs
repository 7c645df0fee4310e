/*
 * Extends CourseModel with an ISBN and CrfIndex, keeping its identifier builders.
 */
namespace Pelvenor.UniverseLib.Model.Core
{
    public class CourseIdentifier : CourseModel
    {
        public string Isbn { get; set; }
        public string CrfIndex { get; set; }
    }
}
