/*
 * Data shapes in AutoAccess: an e-book's ISBN, and two classes without members.
 */
namespace Pelvenor.CourseMaterialsPortal.Business.Services.AutoAccess
{
    public class Ebook
    {
        public string Isbn { get; set; }
    }

    public class StudentStatus
    {
    }

    public class OptInRequest
    {
    }
}
