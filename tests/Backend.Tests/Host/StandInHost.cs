using System.Configuration;
using System.Net.Http.Json;
using IdentityModel.Client;
using Microsoft.AspNetCore.Builder;
using Pelvenor.CourseMaterialsPortal.Business.Services.Models;
using StandIn;

namespace Backend.Tests.Host;

// Starts the stand-in server once, on the loopback address the test config names.
public static class StandInHost
{
    static readonly Lazy<WebApplication> App = new(() =>
    {
        var app = StandInServer.Build(new[] { "--urls", ConfigurationManager.AppSettings["StandInUrl"] });
        app.StartAsync().GetAwaiter().GetResult();
        return app;
    });

    public static void Start() => _ = App.Value;

    // The e-mails the store e-mail stand-in kept, read with a token of the test's client.
    public static async Task<List<PushEmailRequest>> Emails()
    {
        using var client = new HttpClient { BaseAddress = new Uri(ConfigurationManager.AppSettings["StandInUrl"]) };
        var token = await client.RequestClientCredentialsTokenAsync(new ClientCredentialsTokenRequest
        {
            Address = client.BaseAddress + "connect/token", ClientId = ConfigurationManager.AppSettings["ClientId"], ClientSecret = ConfigurationManager.AppSettings["ClientSecret"],
        });
        client.SetBearerToken(token.AccessToken);
        return await client.GetFromJsonAsync<List<PushEmailRequest>>("/domains/byuistore/email/v1/emails");
    }
}
