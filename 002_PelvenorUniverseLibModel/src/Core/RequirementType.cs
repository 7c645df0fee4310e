/*
 * Marks a material as required, optional or recommended; the default value 0 is Required.
 */
namespace Pelvenor.UniverseLib.Model.Core
{
    public enum RequirementType
    {
        Required,
        Optional,
        Reccomended
    }
}
