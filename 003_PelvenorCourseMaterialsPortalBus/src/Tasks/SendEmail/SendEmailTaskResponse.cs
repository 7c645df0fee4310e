/*
 * Empty result; SendEmailTask returns it with no data.
 */
namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.SendEmail
{
    public class SendEmailTaskResponse
    {
    }
}
