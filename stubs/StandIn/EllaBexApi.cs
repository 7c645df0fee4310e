// Stand-in server (see Program.cs): the EllaBex ticketing API routes that EllaBexHelper calls,
// answered from the seed. Admin login checks the BEID and web-services key and returns a token as
// the plain response body; other routes need that token. Created tickets get an id and a Uri and
// are kept; a ticket whose requestor has no e-mail address is refused.
using System.Collections.Concurrent;
using System.Security.Cryptography;
using EllaBex.Api.Tickets;
using EllaBex.Api.Users;

namespace StandIn;

public class SeedEllaBex
{
    public string Beid { get; set; }
    public string WebServicesKey { get; set; }
    public List<User> Users { get; set; } = new();
}

public static class EllaBexApi
{
    public static void Map(WebApplication app, Seed seed)
    {
        var tokens = new ConcurrentDictionary<string, bool>();
        var tickets = new ConcurrentDictionary<int, Ticket>();
        var lastId = 1000;
        var root = "/TDWebApi/api";

        app.MapPost(root + "/auth/loginadmin", (LoginAdmin login) =>
        {
            if (login.BEID != seed.EllaBex.Beid || login.WebServicesKey != seed.EllaBex.WebServicesKey)
                return Results.Unauthorized();
            var token = Convert.ToHexString(RandomNumberGenerator.GetBytes(32));
            tokens[token] = true;
            return Results.Text(token);
        });

        var api = app.MapGroup(root).AddEndpointFilter(async (context, next) =>
        {
            var header = context.HttpContext.Request.Headers.Authorization.ToString();
            return header.StartsWith("Bearer ") && tokens.ContainsKey(header[7..]) ? await next(context) : Results.Unauthorized();
        });
        api.MapGet("/people/lookup", (string searchText, int? maxResults) => seed.EllaBex.Users
            .Where(u => new[] { u.AlternateID, u.UserName, u.FullName, u.PrimaryEmail }.Any(v => v != null && v.Contains(searchText, StringComparison.OrdinalIgnoreCase)))
            .Take(maxResults ?? 50).ToList());
        api.MapGet("/people/{uid:guid}", (Guid uid) => seed.EllaBex.Users.FirstOrDefault(u => u.UID == uid) is { } user ? Results.Ok(user) : Results.NotFound());
        api.MapPost("/{appId:int}/tickets", (int appId, Ticket ticket) =>
        {
            var requestor = seed.EllaBex.Users.FirstOrDefault(u => u.UID == ticket.RequestorUid);
            if (string.IsNullOrEmpty(ticket.Title) || string.IsNullOrEmpty(requestor?.PrimaryEmail))
                return Results.BadRequest("A ticket needs a title and a requestor with an e-mail address.");
            ticket.ID = Interlocked.Increment(ref lastId);
            ticket.AppID = appId;
            ticket.Uri = $"api/{appId}/tickets/{ticket.ID}";
            tickets[ticket.ID] = ticket;
            return Results.Ok(ticket);
        });
        api.MapGet("/tickets/{id:int}", (int id) => tickets.TryGetValue(id, out var ticket) ? Results.Ok(ticket) : Results.NotFound());
    }

    public record LoginAdmin(string BEID, string WebServicesKey);
}
