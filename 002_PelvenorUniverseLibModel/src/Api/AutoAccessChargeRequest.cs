/*
 * Request body for an auto-access charge that lists several account numbers against one SKU, with
 * JsonProperty fixing the camel-case JSON names.
 */
using Newtonsoft.Json;
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Api
{
  public class AutoAccessChargeRequest
  {
    [JsonProperty("inumbers")]
    public List<string> Inumbers { get; set; }

    [JsonProperty("sku")]
    public string Sku { get; set; }

    [JsonProperty("comment")]
    public string Comment { get; set; }

    [JsonProperty("uniqueId")]
    public string UniqueId { get; set; }
  }
}
