// Stand-in server for the services the back end calls and that can't be had here: the person,
// registration and accounting SOAP services, the OAuth discovery and token server, the campus REST
// APIs, the Universe API and the EllaBex API. It answers from seed.json (or --seed FILE) on the address given with
// --urls, e.g. dotnet run --project stubs/StandIn -- --urls http://127.0.0.1:5099
StandIn.StandInServer.Build(args).Run();
