/*
 * Refit client that posts a return request and gets back the resulting transaction; this interface
 * declares no authorization header.
 */
using System.Threading.Tasks;
using Pelvenor.CourseMaterialsPortal.Business.Services.Models;
using Refit;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    public interface IUniverseRefundClient
    {
        [Post("/return/transaction")]
        Task<TransactionReturn> ReturnTransactionAsync([Body] ReturnRequest request);
    }
}
