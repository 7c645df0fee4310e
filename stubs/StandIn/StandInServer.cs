// Stand-in server (see Program.cs): builds the web application and maps every stand-in service.
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using Pelvenor.CourseMaterialsPortal.Business.PersonService;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;

namespace StandIn;

public static class StandInServer
{
    public static WebApplication Build(string[] args)
    {
        var builder = WebApplication.CreateBuilder(args);
        builder.Logging.SetMinimumLevel(LogLevel.Warning);
        // Refit's clients send enums by name.
        builder.Services.ConfigureHttpJsonOptions(x => x.SerializerOptions.Converters.Add(new System.Text.Json.Serialization.JsonStringEnumConverter()));
        var seed = Seed.Load(builder.Configuration["seed"] ?? Path.Combine(AppContext.BaseDirectory, "seed.json"));
        var app = builder.Build();
        Soap.Map<IPersonService>(app, "/person", new PersonStandIn(seed));
        Soap.Map<IRegistrationService>(app, "/registration", new RegistrationStandIn(seed));
        Soap.Map<IAccountingService>(app, "/accounting", new AccountingStandIn(seed));
        RestApis.Map(app, seed);
        EllaBexApi.Map(app, seed);
        return app;
    }
}
