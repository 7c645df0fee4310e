/*
 * Builds Refit implementations of IUniverseServiceClient on HttpClients whose handler is
 * OAuthClient, so authorized calls get fresh tokens.
 */
using Refit;
using System.IdentityModel.Tokens.Jwt;

namespace UniverseLib.Service
{
    public class UniverseService
    {
        public IUniverseServiceClient GetUniverseService(IUniverseServiceClientConfig settings)
        {
            var client = new OAuthClient(settings);
            return RestService.For<IUniverseServiceClient>(client.GetClient(settings.GetApiUrl()));
        }

        /// <summary>
        /// Uses the API URL from the client's own settings rather than a caller-supplied one.
        /// </summary>
        public IUniverseServiceClient GetUniverseService(OAuthClient client)
        {
            return RestService.For<IUniverseServiceClient>(client.GetClient());
        }

        /// <summary>
        /// These URLs are fixed strings and ignore any configuration.
        /// </summary>
        public string GetServiceUrl()
        {
            return "https://apitemp.example/universe/v3";
        }

        public string GetMetaDataUrl()
        {
            return "https://apitemp.example/.well-known/openid-configuration";
        }

    }
}
