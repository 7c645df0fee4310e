/*
 * Wraps the result of the single SendEmailTask run that sent every mail.
 */
using Pelvenor.CourseMaterialsPortal.Business.Tasks.SendEmail;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.EmailChargedStudentsForSemester
{
    public class EmailChargedStudentsForSemesterTaskResponse
    {
        public SendEmailTaskResponse Results { get; set; }
    }
}
