using System.Linq;
using Pelvenor.CourseMaterialsPortal.Business.Services.Models;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    /// <summary>
    /// Sends a run's log through the store e-mail API, waiting until it is accepted.
    /// </summary>
    public class EmailLogService : IEmailLogService
    {
        private readonly IStoreEmailService _storeEmailService;

        public EmailLogService(IStoreEmailService storeEmailService)
        {
            _storeEmailService = storeEmailService;
        }

        public void SendEmail(string subject, string content, EmailAddress[] addressList)
        {
            var request = new PushEmailRequest(addressList.Select(x => x.Email).ToArray(), "bookstore@university.example", subject, content);
            _storeEmailService.PushEmailAsync(request).GetAwaiter().GetResult();
        }
    }
}
