namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents
{
  /// <summary>
  /// Shows the progress messages of a charge run.
  /// </summary>
  public interface IChargeStudentPresenter
  {
    void AnnounceMessage(string message);
  }
}
