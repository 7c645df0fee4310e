/*
 * Request shape for a term, department, course and section, with an extension method that copies
 * it into the core CourseIdentifier.
 */
using Pelvenor.UniverseLib.Model.Core;

namespace Pelvenor.UniverseLib.Model.Api
{
  public class CourseIdentifierRequest
  {
    public string Term { get; set; }

    public string Dept { get; set; }

    public string Course { get; set; }

    public string Section { get; set; }
  }

  public static class CourseIdentifierRequestExtensions
  {
    /// <summary>
    /// Copies the four strings as they are, without trimming or validation; a null obj throws
    /// NullReferenceException on the first property read.
    /// </summary>
    public static CourseIdentifier ToCourseIdentifier(this CourseIdentifierRequest obj)
    {
      var courseIdentifier = new CourseIdentifier
      {
        Course = obj.Course,
        Dept = obj.Dept,
        Section = obj.Section,
        Term = obj.Term
      };

      return courseIdentifier;
    }
  }
}
