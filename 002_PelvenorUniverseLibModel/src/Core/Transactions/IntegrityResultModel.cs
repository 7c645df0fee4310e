/*
 * Reports an integrity check on a reservation: Valid, the failed tests and comments.
 */
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class IntegrityResultModel
    {
        public bool Valid { get; set; }
        public List<IntegrityTestFailedModel> FailedTests { get; set; }
        public string Reservation { get; set; }
        public string Comments { get; set; }

        /// <summary>
        /// Starts FailedTests empty so failures can be added directly, and Valid stays false until
        /// set.
        /// </summary>
        public IntegrityResultModel()
        {
            FailedTests = new List<IntegrityTestFailedModel>();
        }
    }
}
