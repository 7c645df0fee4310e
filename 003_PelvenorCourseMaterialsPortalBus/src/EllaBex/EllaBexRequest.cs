/*
 * Sends authenticated GET and POST calls to the ticketing web API. Each instance holds one bearer
 * token. The first send fetches it by posting the configured BEID and web-services key to the auth
 * endpoint, and later sends on the same instance reuse it. Every call uses a new HttpClient whose
 * base address is the configured origin followed by WebApiBasePathname, so endpoints are passed in
 * as relative paths.
 */
using log4net;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business.EllaBex
{
    public class EllaBexRequest
    {
        /// <summary>
        /// Each setting is read once per process by a static initializer; a missing key falls back
        /// to the literal after ??.
        /// </summary>
        private static readonly string ApiKey = ConfigurationManager.AppSettings["EllaBexWebServicesKey"] ?? @"YOUR-ELLABEX-WEB-SERVICES-KEY";
        private static readonly string ApiBeid = ConfigurationManager.AppSettings["EllaBexBeid"] ?? @"YOUR-ELLABEX-BEID";
        /// <summary>
        /// This value must end in "/" because the base path is added by plain concatenation. The
        /// combined string must also form a valid absolute URI, or every send throws from the Uri
        /// constructor.
        /// </summary>
        private static readonly string LocationOrigin = ConfigurationManager.AppSettings["EllaBexAddress"] ?? @"https://td.university.example/";
        /// <summary>
        /// The trailing "/" lets a relative endpoint such as "tickets" resolve beneath api/ instead
        /// of replacing its last segment.
        /// </summary>
        private const string WebApiBasePathname = @"TDWebApi/api/";
        private readonly ILog logger = LogManager.GetLogger(typeof(EllaBexRequest));

        /// <summary>
        /// Stays empty until the first send; after that it is reused for the life of the instance.
        /// </summary>
        private string BearerToken { get; set; }
        /// <summary>
        /// The whole response body is taken as the token string. Request failures are logged and
        /// rethrown, so they escape from both send methods.
        /// </summary>
        private async Task<string> GetBearerToken()
        {
            using (var httpClient = new HttpClient())
            {
                httpClient.DefaultRequestHeaders.Accept.Add(new MediaTypeWithQualityHeaderValue("application/json"));
                httpClient.BaseAddress = new Uri($"{LocationOrigin}{WebApiBasePathname}");
                try
                {
                    var credentials = new { BEID = ApiBeid, WebServicesKey = ApiKey };
                    var result = await httpClient.PostAsJsonAsync(EllaBexRequestEndPoint.Auth, credentials);
                    string bearerToken = await result.Content.ReadAsStringAsync();
                    return bearerToken;
                }
                catch (Exception e)
                {
                    logger.Error("Failed Http Request", e);
                    throw;
                }
            }
        }

        public async Task<HttpResponseMessage> SendGetRequest(string endPoint
            , List<KeyValuePair<string, string>> parameters = null)
        {
            using (var httpClient = new HttpClient())
            {
                // The token is fetched outside the try block, so token errors propagate instead of
                // being logged and turned into null.
                if (string.IsNullOrEmpty(BearerToken))
                {
                    BearerToken = await GetBearerToken();
                }
                httpClient.BaseAddress = new Uri($"{LocationOrigin}{WebApiBasePathname}");
                httpClient.DefaultRequestHeaders.Add("Authorization", "Bearer " + BearerToken);
                try
                {
                    // The pairs are form-encoded, which escapes spaces and reserved characters,
                    // and the result is appended after "?".
                    if (parameters != null)
                    {
                        var content = new FormUrlEncodedContent(parameters);
                        var queryString = await content.ReadAsStringAsync();
                        var result = await httpClient.GetAsync(endPoint + "?" + queryString);
                        return result;
                    }
                    else
                    {
                        var result = await httpClient.GetAsync(endPoint);
                        return result;
                    }
                }
                catch (Exception e)
                {
                    // Only failures of the GET itself are logged and reported as null.
                    logger.Error("Failed Http Request", e);
                    return null;
                }
            }
        }


        public async Task<HttpResponseMessage> SendPostRequest(string endPoint, object postData)
        {
            using (var httpClient = new HttpClient())
            {
                httpClient.BaseAddress = new Uri($"{LocationOrigin}{WebApiBasePathname}");
                if (string.IsNullOrEmpty(BearerToken))
                {
                    BearerToken = await GetBearerToken();
                }
                httpClient.DefaultRequestHeaders.Add("Authorization", "Bearer " + BearerToken);
                // The post data is serialized as JSON. Exceptions from this call are not caught
                // here.
                var result = await httpClient.PostAsJsonAsync(endPoint, postData);
                // A success response is returned as it is. Any other status becomes null, with no
                // logging at this level.
                if (result.IsSuccessStatusCode)
                {
                    return result;
                }
                else
                {
                    return null;
                }
            }
        }
    }
}
