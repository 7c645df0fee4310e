/*
 * Carries the WorkItem whose Term and Blocks choose which enrollments the charge run selects.
 */
using Pelvenor.CourseMaterialsPortal.Business.Model;
using CSharpFunctionalExtensions;
using MediatR;

namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeSubsidizedStudents
{
  public class ChargeSubsidizedStudentsRequest  : IRequest<Result<ChargeSubsidizedStudentsResponse>>
  {
    public WorkItem WorkItem { get; set; }
  }
}
