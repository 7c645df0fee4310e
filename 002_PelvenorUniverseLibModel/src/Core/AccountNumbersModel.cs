/*
 * Holds four account number strings: digital and physical online subsidy, plus Elmerio and
 * Renvivel course materials.
 */
namespace Pelvenor.UniverseLib.Model.Core
{
    public class AccountNumbersModel
    {
        public string OnlineSubsidyDigital { get; set; }
        public string OnlineSubsidyPhysical { get; set; }
        public string ElmerioCourseMaterials { get; set; }
        public string RenvivelCourseMaterials { get; set; }
    }
}
