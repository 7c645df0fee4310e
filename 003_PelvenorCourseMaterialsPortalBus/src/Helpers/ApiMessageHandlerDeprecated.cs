/*
 * Attaches a client-credentials bearer token to each outgoing request and retries failed sends.
 * SendAsync runs each send inside a retry policy, and every attempt calls SetAuthHeader first.
 * SetAuthHeader reuses the cached token, or fetches a new one when it is empty, using the endpoint
 * that GetTokenEndpoint finds. A retry clears the cached token, so the next attempt fetches a
 * fresh one. AppSettings must be set before the first send, because fetching a token reads its
 * client id, secret and metadata address.
 */
using IdentityModel.Client;
using Polly;
using System;
using System.Net;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Threading;
using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business.Helpers
{
  public class ApiMessageHandlerDeprecated : DelegatingHandler
  {
    /// <summary>
    /// Cached access token shared by every request through this handler; null or empty means the
    /// next attempt requests a new one.
    /// </summary>
    private string _authToken;
    private const string Bearer = "Bearer";
    public AppSettings AppSettings { get; set; }

    private readonly SemaphoreSlim _lock = new SemaphoreSlim(1, 1);

    public ApiMessageHandlerDeprecated()
      : base(new HttpClientHandler())
    {

    }

    protected override async Task<HttpResponseMessage> SendAsync(HttpRequestMessage request, CancellationToken cancellationToken)
    {
      // The policy makes two retries after the first attempt, on HttpRequestException or a 401
      // response. Waits are 2*(n-1) seconds, so 0 s and then 2 s.
      var retryPolicy = Policy.Handle<HttpRequestException>()
                              .OrResult<HttpResponseMessage>(r => r.StatusCode == HttpStatusCode.Unauthorized)
                              .WaitAndRetryAsync(2,
                                                 retryAttempt => TimeSpan.FromSeconds(2 * (retryAttempt - 1)),
                                                 (result, span) =>
                                                 {
                                                   _authToken = null;
                                                 });

      try
      {
        var retry = retryPolicy.ExecuteAsync(async () =>
        {
          await SetAuthHeader(request);
          return await base.SendAsync(request, cancellationToken);
        });
        return await retry;
      }
      catch (Exception e)
      {
        // Any exception that escapes the policy reaches the caller wrapped in this one. That
        // includes a token error, which the policy does not retry.
        throw new Exception("Failed in ApiMessageHandler", e);
      }
    }

    private async Task SetAuthHeader(HttpRequestMessage request)
    {
      if (string.IsNullOrEmpty(_authToken))
      {
        try
        {
          await _lock.WaitAsync();
          var tokenEndpoint = await GetTokenEndpoint();
          var httpClient = new HttpClient();
          var tokenResponse = await httpClient.RequestClientCredentialsTokenAsync(new ClientCredentialsTokenRequest
          {
            Address = tokenEndpoint,
            ClientId = this.AppSettings.ClientId,
            ClientSecret = this.AppSettings.ClientSecret
          });
          
          if (tokenResponse.IsError)
          {
            throw new Exception(tokenResponse.Error);
          }
          
          _authToken = tokenResponse.AccessToken;
        }
        finally
        {
          _lock.Release();
        }
      }
      request.Headers.Authorization = new AuthenticationHeaderValue(Bearer, _authToken);
    }

    private async Task<string> GetTokenEndpoint()
    {
      var policy = new DiscoveryPolicy
      {
        ValidateEndpoints = false
      };

      var discoveryCache = new DiscoveryCache(this.AppSettings.MetadataAddress, policy: policy);
      
      var disco = await discoveryCache.GetAsync();

      return disco.TokenEndpoint;
    }
  }
}
