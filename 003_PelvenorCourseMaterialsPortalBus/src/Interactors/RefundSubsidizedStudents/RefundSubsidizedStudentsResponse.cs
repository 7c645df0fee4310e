/*
 * Holds the outcome of a refund run: the refunded count and PosVstIds, any failed enrollments and
 * an optional message. The id list starts empty, while FailedEnrollments stays null unless some
 * return failed.
 */
using System.Collections.Generic;
using Pelvenor.CourseMaterialsPortal.Business.Entities;

namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.RefundSubsidizedStudents;

public class RefundSubsidizedStudentsResponse
{
    public int Count { get; set; }

    public string? Message { get; set; }

    public List<string>? RefundedPosVstIds { get; set; }
    public List<Enrollment>? FailedEnrollments { get; set; }

    public RefundSubsidizedStudentsResponse()
    {
        RefundedPosVstIds = [];
    }
}
