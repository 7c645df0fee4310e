/*
 * A record wraps a list of provided-material rows, each holding string fields for an Inumber,
 * ISBN, title and author. Nothing is validated.
 */
using System.Collections.Generic;

namespace Pelvenor.CourseMaterialsPortal.Business.Services.ProvidedMaterials
{
    public class ProvidedMaterialsModelRecord
    {
        public List<ProvidedMaterialsModel> Data { get; set; }
    }

    public class ProvidedMaterialsModel
    {
        public string Inumber { get; set; }
        public string Isbn { get; set; }
        public string Title { get; set; }
        public string Author { get; set; }
    }
}
