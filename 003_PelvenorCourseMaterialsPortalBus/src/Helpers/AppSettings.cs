using UniverseLib.Service;

namespace Pelvenor.CourseMaterialsPortal.Business.Helpers
{
  /// <summary>
  /// Only ClientId, ClientSecret, MetadataAddress and ApiUrl feed the interface getters; without an
  /// ApiUrl, GetApiUrl gives the default API address.
  /// </summary>
  public class AppSettings : IUniverseServiceClientConfig
  {
    public string ServiceUser { get; set; }
    public string ServicePassword { get; set; }
    public string MetadataAddress { get; set; }
    public string ConnectionString { get; set; }
    public string ApiUrl { get; set; }
    public string HeadFileLocation { get; set; }
    public string HeaderFileLocation { get; set; }
    public string FooterFileLocation { get; set; }
    public string ClientId { get; set; }
    public string ClientSecret { get; set; }
    public string GetApiUrl()
    {
      return ApiUrl ?? "https://api.campus.example/universe/v2";
    }

    public string GetClientId()
    {
      return ClientId;
    }

    public string GetClientSecret()
    {
      return ClientSecret;
    }

    public string GetMetaDataAddress()
    {
      return MetadataAddress;
    }
  }
}
