/*
 * Names one failed integrity test by writer type, with a comment.
 */
namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class IntegrityTestFailedModel
    {
        public WriterType WriterType { get; set; }
        public string Comment { get; set; }
    }
}
