/*
 * Reads values from the application configuration file: a cached production flag, service
 * credentials, named connection strings, and the AppSettings used to reach the API.
 */
using System.Configuration;
using System.Data.Entity.Core.EntityClient;
using System.Data.SqlClient;

namespace Pelvenor.CourseMaterialsPortal.Business.Helpers
{
  public static class BusinessHelper
  {

    /// <summary>
    /// Parsed once and then cached in _isProduction. A missing or unparseable value gives false,
    /// and that false is cached too.
    /// </summary>
    public static bool IsProduction
    {
      get
      {
        if (_isProduction == null)
        {
          bool isProduction;
          bool.TryParse(ConfigurationManager.AppSettings["isProduction"], out isProduction);
          _isProduction = isProduction;
        }

        return _isProduction.Value;
      }
    }
    private static bool? _isProduction = null;

    public static string ServiceUser
    {
      get
      {
        return ConfigurationManager.AppSettings["ServiceUser"];
      }
    }

    public static string ServicePassword
    {
      get
      {
        return ConfigurationManager.AppSettings["ServicePassword"];
      }
    }

    public static string ProductionConnectionString
    {
      get
      {
        return ConfigurationManager.ConnectionStrings["Production"].ConnectionString;
      }
    }

    public static string DevelopmentConnectionString
    {
      get
      {
        return ConfigurationManager.ConnectionStrings["Development"].ConnectionString;
      }
    }

    /// <summary>
    /// Looks up the entry named Production_ plus the name. If no such entry exists, the indexer
    /// returns null and reading ConnectionString throws.
    /// </summary>
    public static string ProductionConnectionStringWithName(string name)
    {
      return ConfigurationManager.ConnectionStrings["Production_" + name].ConnectionString;
    }

    public static string DevelopmentConnectionStringWithName(string name)
    {
      return ConfigurationManager.ConnectionStrings["Development_" + name].ConnectionString;
    }

    /// <summary>
    /// Only ClientId, ClientSecret, MetadataAddress and ApiUrl are filled; every other setting is
    /// left null.
    /// </summary>
    public static AppSettings GetAppSettings()
    {
      // A missing MetadataAddress key falls back to the default discovery document address.
      return new AppSettings()
      {
        ClientId = ConfigurationManager.AppSettings["ClientId"],
        ClientSecret = ConfigurationManager.AppSettings["ClientSecret"],
        MetadataAddress = ConfigurationManager.AppSettings["MetadataAddress"] ?? "https://api.campus.example/.well-known/openid-configuration",
        ApiUrl = ConfigurationManager.AppSettings["ApiUrl"]
      };
    }
  }
}
