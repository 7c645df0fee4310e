using System.Configuration;
using Microsoft.AspNetCore.Builder;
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
}
