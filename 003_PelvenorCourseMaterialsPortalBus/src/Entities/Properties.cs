/*
 * Name-value rows of the Properties table, both required; PropertiesId is the key by the
 * type-name-plus-Id naming convention.
 */
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    [Table("Properties")]
    public class Properties
    {
        public int PropertiesId { get; set; }
        [Required]
        public string Name { get; set; }
        [Required]
        public string Value { get; set; }

    }

}
