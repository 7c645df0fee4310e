/*
 * Refit client that hands an e-mail request to the store e-mail service as a POST body.
 */
using System.Threading.Tasks;
using Pelvenor.CourseMaterialsPortal.Business.Services.Models;
using Refit;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    [Headers("Authorization: Bearer")]
    public interface IStoreEmailService
    {
        [Post("/domains/byuistore/email/v1/emails")]
        Task PushEmailAsync([Body] PushEmailRequest request);
    }
}
