/*
 * Adds an inclusive range test for DateTime values, rejecting a range whose start falls after its
 * end.
 */
using System;

namespace Pelvenor.CourseMaterialsPortal.Business.Common
{
    public static class DateExtensions
    {
        public static bool Between(this DateTime instant, DateTime dtFrom, DateTime dtThru)
        {
            if (dtFrom > dtThru)
            {
                throw new ArgumentException("dtFrom may not be after dtThru", nameof(dtFrom));
            }
            // Both ends count.
            return instant >= dtFrom && instant <= dtThru;
        }
    }
}
