/*
 * Builds an accounting CreateTransactionRequest that charges one course-materials fee to a student
 * account. The student number serves as charge account, reference number and tax-exempt state.
 */
using System;
using System.Collections.Generic;
using Pelvenor.UniverseLib.Model.Core;
using Pelvenor.UniverseLib.Model.Core.Transactions;

namespace Pelvenor.CourseMaterialsPortal.Business.Factories
{
    public static class CreateTransactionRequestFactory
    {
        /// <summary>
        /// The fee's Quantity is forced to "1" and it is the only fee. The customer name keeps at
        /// most 20 characters, upper-cased, so a 27-character name is cut to its first 20; a null
        /// name throws.
        /// </summary>
        public static CreateTransactionRequest Create(string inumber, string nameOfStudent,Fee fee,string crf)
        {
            fee.Quantity = "1";
            var transaction = new CreateTransactionRequest
            {
                ChargeAccount = inumber,
                ChargeType = ChargeType.body_GlCode,
                CommentField = "Course Materials Cost",
                Course = GetCorrectedCrf(crf),
                Fees = new List<Fee>
                {
                    fee
                },
                CustomerName = nameOfStudent.Substring(0,Math.Min(nameOfStudent.Length,20)).ToUpper(),
                Date = DateTime.Now,
                Nonce = Guid.NewGuid().ToString(),
                SaleItems = new List<SaleItem>(),
                ShippingCost = 0,
                StudentReferenceNumber = inumber,
                TaxExempt = true,
                TaxExemptState = inumber
            };
            return transaction;
        }

        /// <summary>
        /// Drops the first four characters, so "ABCD1234" becomes "1234"; a string shorter than
        /// four characters throws ArgumentOutOfRangeException.
        /// </summary>
        private static string GetCorrectedCrf(string crf)
        {
            return crf.Substring(4);
        }
    }
}
