/*
 * Presenter for charge runs that writes each announced message as a line on the console.
 */
using System;
using static Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents.ChargeStudentsRequest;

namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents
{
  public class ChargeStudentConsolePresenter : IChargeStudentPresenter
  {
    public void AnnounceMessage(string message)
    {
      Console.WriteLine(message);
    }
  }
}
