/*
 * Returns the result of a create request: processing time, point-of-sale data, the request itself,
 * whether the charge succeeded, and any exception captured.
 */
using Pelvenor.UniverseLib.Model.Api;
using System;

namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class CreateTransactionResponse
    {
        public DateTime DateProcessed { get; set; }
        public PointOfSaleServiceModel PointOfSaleService { get; set; }
        public CreateTransactionRequest Request { get; set; }
        public bool GoodCharge { get; set; }
        public Exception Exception { get; set; }
    }
}
