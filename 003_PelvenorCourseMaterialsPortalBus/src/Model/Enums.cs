namespace Pelvenor.CourseMaterialsPortal.Business.Model
{
    /// <summary>
    /// The part of a semester a class runs in; stored as its number in Enrollment.Block.
    /// </summary>
    public enum Block
    {
        FullBlock = 0,
        FirstBlock = 1,
        SecondBlock = 2
    }

    /// <summary>
    /// Enrollment.Status of an enrollment that can be charged.
    /// </summary>
    public enum EnrollmentStatus
    {
        Active = 1
    }
}
