using Pelvenor.CourseMaterialsPortal.Business.Services.Models;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    /// <summary>
    /// Synchronous and returns nothing, unlike the async contracts here, so callers get no delivery
    /// result to check.
    /// </summary>
    public interface IEmailLogService
    {
        /// <summary>
        /// Sends an e-mail made up of the parameters and sends it to the addresses specified.
        /// </summary>
        /// <param name="subject">The subject of the message.</param>
        /// <param name="content">The body of the message.</param>
        /// <param name="addressList">List of addresses to which the specified message will be sent.</param>
        void SendEmail(string subject, string content, EmailAddress[] addressList);
    }
}
