/*
 * Serves as an HTTP message handler that puts a freshly fetched client-credentials access token on
 * outgoing requests that already carry an Authorization header. GetClient wraps this handler in an
 * HttpClient bound to a base address. On each send through such a client, SendAsync calls
 * GetAuthToken, which reads the OpenID discovery document from the configured metadata address and
 * then requests a token from the discovered token endpoint. Requests without an Authorization
 * header pass through unchanged.
 */
using System;
using System.Collections.Generic;
using System.IdentityModel.Tokens.Jwt;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Security.Claims;
using System.Text;
using System.Threading.Tasks;
using IdentityModel.Client;
using Microsoft.IdentityModel.Tokens;

namespace UniverseLib.Service
{
    public class OAuthClient : HttpClientHandler
    {
        private readonly IUniverseServiceClientConfig _settings;

        public OAuthClient(IUniverseServiceClientConfig settings)
        {
            _settings = settings;
        }

        public async Task<string> GetAuthToken()
        {
            try
            {
                using var tokenClient = new HttpClient();
                // Turning off ValidateEndpoints stops discovery from rejecting endpoints that the
                // default policy checks would refuse.
                var doc = await tokenClient.GetDiscoveryDocumentAsync(new DiscoveryDocumentRequest { Address = _settings.GetMetaDataAddress(), Policy = { ValidateEndpoints = false } });

                var response = await tokenClient.RequestClientCredentialsTokenAsync(new ClientCredentialsTokenRequest { Address = doc.TokenEndpoint, ClientId = _settings.GetClientId(), ClientSecret = _settings.GetClientSecret() });
                return response.AccessToken;
            }
            catch
            {
                throw;
            }
        }

        public async Task<string> GetAccessTokenFromCache()
        {
            return null;
        }

        public HttpClient GetClient(string url)
        {
            // This constructor overload disposes the handler when the client is disposed, so every
            // client built here shares, and can dispose, this one handler.
            return new HttpClient(this)
            {
                BaseAddress = new Uri(url)
            };
        }

        public HttpClient GetClient()
        {
            return GetClient(_settings.GetApiUrl());
        }


        public static string GetJwt(List<Claim> claims = null)
        {
            // No issuer, audience, expiry or signing credentials are set, so the token holds only
            // the given claims.
            var jwtSecToken = new JwtSecurityToken(claims: claims);

            var jwt = new JwtSecurityTokenHandler().WriteToken(jwtSecToken);
            return jwt;
        }

        private string Base64Encode(string plainText)
        {
            var plainTextBytes = Encoding.UTF8.GetBytes(plainText);
            return System.Convert.ToBase64String(plainTextBytes);
        }

        protected override async Task<HttpResponseMessage> SendAsync(HttpRequestMessage request, System.Threading.CancellationToken cancellationToken)
        {

            var auth = request.Headers.Authorization;
            if (auth != null)
            {
                // A new discovery and token round trip runs for every request that has an
                // Authorization header.
                var token = await GetAuthToken().ConfigureAwait(false);

                // The scheme is kept and only the parameter is replaced, so "Bearer x" becomes
                // "Bearer <fetched token>".
                request.Headers.Authorization = new AuthenticationHeaderValue(auth.Scheme, token);
            }

            var result = await base.SendAsync(request, cancellationToken).ConfigureAwait(false);

            return result;
        }
    }
}
