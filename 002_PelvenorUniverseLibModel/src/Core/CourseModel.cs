/*
 * Identifies a course section and builds two dotted identifier strings from it.
 */
namespace Pelvenor.UniverseLib.Model.Core
{
    public class CourseModel
    {
        public string Term { get; set; }
        public string Dept { get; set; }        
        public string Course { get; set; }
        public string Section { get; set; }

        public string ToRatexIdentifier()
        {
            // For example, Term T1, Dept BIO, Course 101 and Section 3 give T1.RIC.BIO.101.3, and
            // null parts become empty.
            var rid = Term + ".RIC." + Dept + "." + Course + "." + Section;
            return rid;
        }

        public string ToCrf()
        {
            // Pads Section to two digits, so 3 becomes 03 (T1.BIO.101.03). A null Section throws
            // NullReferenceException.
            return Term + "." + Dept + "." + Course + "." + Section.PadLeft(2,'0');
        }
        
    }
}
