/*
 * A name and value pair of strings, with no checks.
 */
namespace Pelvenor.CourseMaterialsPortal.Business.Services.InternationalService
{
    public class PropertiesModel
    {
        public string Name { get; set; }
        public string Value { get; set; }
    }
}
