/*
 * Runs one batch command of the course materials portal, chosen by the first command-line
 * argument, and returns 0 when it ran or 1 when no command matched. Main builds the dependency
 * container and points Serilog at an e-mail sink, then resolves the command list from the
 * container's mediator and adoption service. Each command either sends a MediatR request or
 * creates a task, and logs its result through Report. The optional term= and block= arguments are
 * read by Semester and Blocks. Exceptions from a command are not caught, but the log is flushed
 * first.
 */
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Linq;
using System.Threading.Tasks;
using MediatR;
using Microsoft.EntityFrameworkCore;
using Microsoft.Extensions.DependencyInjection;
using Pelvenor.CourseMaterialsPortal.Business;
using Pelvenor.CourseMaterialsPortal.Business.Common;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Factories;
using Pelvenor.CourseMaterialsPortal.Business.Helpers;
using Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents;
using Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeSubsidizedStudents;
using Pelvenor.CourseMaterialsPortal.Business.Interactors.RefundSubsidizedStudents;
using Pelvenor.CourseMaterialsPortal.Business.Interactors.SyncEnrollments;
using Pelvenor.CourseMaterialsPortal.Business.Interactors.SyncSubsidizedStudentsFromCampus;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.ChargeTenPercent;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.ChargeTenPercentActiveSemester;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.EmailChargedStudentsForSemester;
using Serilog;
using UniverseLib.Service;
using AccountingServiceClient = Pelvenor.CourseMaterialsPortal.Business.AccountingService.AccountingServiceClient;
using PersonServiceClient = Pelvenor.CourseMaterialsPortal.Business.PersonService.PersonServiceClient;
using RegistrationServiceClient = Pelvenor.CourseMaterialsPortal.Business.RegistrationService.RegistrationServiceClient;

namespace Pelvenor.CourseMaterialsPortal.ChargeService
{
    /// <summary>
    /// The subsidized student charge service: runs one of 003's batch commands, named by the first
    /// argument, and e-mails the run's log when it ends.
    /// </summary>
    public static class Program
    {
        public static async Task<int> Main(string[] args)
        {
            // Installs the EF6 SQLite configuration before any service is built or used.
            SqliteConfiguration.Register();
            // Both using declarations end with the method, so the finally block's flush runs
            // before the sink is disposed, and the sink is disposed before the container.
            using var services = BuildServices();
            using var sink = new SeriEmailSink(new EmailLogService(ServiceHelper.GetStoreEmailService()));
            Log.Logger = new LoggerConfiguration().WriteTo.Sink(sink).CreateLogger();
            try
            {
                var commands = Commands(services);
                // With no arguments the lookup key is null, which matches no command, so the usage
                // list is printed.
                var command = commands.FirstOrDefault(x => x.Argument == args.FirstOrDefault());
                if (command == null)
                {
                    Console.WriteLine("Commands:");
                    Arg.PrintArguments(commands);
                    return 1;
                }
                // The whole argument array is passed on, command name included, so the handlers
                // can look up term= and block= in it.
                await command.MethodToCall(args);
                return 0;
            }
            finally
            {
                Log.CloseAndFlush();
            }
        }

        private static List<Arg> Commands(ServiceProvider services)
        {
            // Resolved once from the root provider and shared by every command in the list.
            var mediator = services.GetRequiredService<IMediator>();
            var adoption = services.GetRequiredService<IAdoptionService>();
            return new List<Arg>
            {
                new Arg("sync-students", "add the subsidized students of the active and open terms", async args =>
                    Report(await mediator.Send(new SyncSubsidizedStudentsFromCampusRequest()))),
                new Arg("sync-enrollments", "add and drop the enrollments of the subsidized students", async args =>
                    Report(await mediator.Send(new SyncEnrollmentsRequest(await new WorkItemFactory().GetWorkItems(adoption))))),
                new Arg("charge", "charge the active term's enrollments and e-mail the students", async args =>
                {
                    // If no work item can be built, its failure is logged in place of the charge
                    // request.
                    var workItem = await new WorkItemFactory().GetWorkItemForCharging(adoption);
                    if (workItem.IsSuccess)
                        Report(await mediator.Send(new ChargeSubsidizedStudentsRequest { WorkItem = workItem.Value }));
                    else
                        Report(workItem);
                }),
                new Arg("refund", "return the charges of dropped enrollments and e-mail the students", async args =>
                {
                    var workItem = await new WorkItemFactory().GetWorkItemForCharging(adoption);
                    // The count is logged only after the refund request has been sent; a failed
                    // refund logs a count of 0.
                    if (workItem.IsFailure)
                    {
                        Report(workItem);
                        return;
                    }
                    var refund = await mediator.Send(new RefundSubsidizedStudentsRequest { WorkItem = workItem.Value });
                    Report(refund);
                    Log.Information("Refunded {Count} enrollments", refund.IsSuccess ? refund.Value.Count : 0);
                }),
                new Arg("charge-ten-percent", "charge ten percent to the active semester, or to term=TERM block=BLOCK[,BLOCK]", async args =>
                {
                    ChargeStudentsResponse charged;
                    // Without term=, the active-semester task runs and returns a Result. With
                    // term=, the plain task returns its response directly, so there is no Report
                    // call on that branch.
                    if (Arg.GetArgument(args, "term") == null)
                    {
                        // ActivatorUtilities fills the task's constructor from the container even
                        // though the task type itself is not registered.
                        var active = await ActivatorUtilities.CreateInstance<ChargeTenPercentActiveSemesterTask>(services).RunAsync(new ChargeTenPercentActiveSemesterTaskRequest());
                        Report(active);
                        charged = active.IsSuccess ? active.Value.ChargeResults : null;
                    }
                    else
                    {
                        charged = (await ActivatorUtilities.CreateInstance<ChargeTenPercentTask>(services)
                            .RunAsync(new ChargeTenPercentTaskRequest { Semester = await Semester(adoption, args), Blocks = Blocks(args) })).ChargeResults;
                    }
                    // charged is null when the active-semester task failed, so both counts fall
                    // back to 0.
                    Log.Information("Charged {Count} students, {Failed} not charged", charged?.CountGoodCharges ?? 0, charged?.CountFailedCharges ?? 0);
                }),
                new Arg("email-ten-percent", "queue the ten-percent notices of term=TERM (default: active) block=BLOCK[,BLOCK] (default: all)", async args =>
                {
                    // This task is built from a fixture, not from the container.
                    await new EmailChargedStudentsForSemesterTask(FixtureFactory.CreateFixture())
                        .RunAsync(new EmailChargedStudentsForSemesterTaskRequest { Semester = await Semester(adoption, args), Blocks = Blocks(args) });
                    Log.Information("Queued the ten-percent notices");
                }),
            };
        }

        /// <summary>
        /// Each client registered as transient is created anew by ServiceHelper on every resolve.
        /// The registration and accounting clients are registered twice, once as their concrete
        /// types and once as their interfaces, and each registration makes its own client. The
        /// singletons are created on first resolve and then reused.
        /// </summary>
        public static ServiceProvider BuildServices()
        {
            var services = new ServiceCollection();
            services.AddMediatR(x => x.RegisterServicesFromAssembly(typeof(CourseMaterialsPortalBusiness).Assembly));
            services.AddAutoMapper(x => { }, typeof(CourseMaterialsPortalBusiness).Assembly);
            services.AddDbContext<CourseMaterialsContext>(x => x.UseSqlite(CourseMaterialsModel.GetConnectionString()));
            services.AddTransient(x => new CourseMaterialsModel());
            services.AddTransient(x => ServiceHelper.GetPersonServiceClient());
            services.AddTransient(x => ServiceHelper.GetRegistrationServiceClient());
            services.AddTransient<Business.RegistrationService.IRegistrationService>(x => ServiceHelper.GetRegistrationServiceClient());
            services.AddTransient(x => ServiceHelper.GetAccountingServiceClient());
            services.AddTransient<Business.AccountingService.IAccountingService>(x => ServiceHelper.GetAccountingServiceClient());
            services.AddSingleton(x => ServiceHelper.GetAdoptionService());
            services.AddSingleton(x => ServiceHelper.GetInternationalService());
            services.AddSingleton(x => ServiceHelper.GetStoreEmailService());
            services.AddSingleton(x => ServiceHelper.GetUniverseRefundClient());
            services.AddSingleton(x => ServiceHelper.GetUniverseService());
            services.AddTransient<CourseMaterialsPortalBusiness>();
            services.AddTransient<PersonServiceBusiness>();
            // TermService needs the concrete registration client, not the interface.
            services.AddTransient(x => new TermService(x.GetRequiredService<RegistrationServiceClient>()));
            services.AddTransient<IChargeStudentService, ChargeStudentService>();
            services.AddTransient<PushEmailRequestFactory>();
            // Each connection value comes from app settings, with its own fallback when the key is
            // absent.
            services.AddSingleton(x => new RabbitMqPublisher(new RabbitFactory().CreateRabbitFactory(
                Setting("RabbitHost", "rabbit-server.example"), Setting("RabbitVirtualHost", "CourseMaterial"),
                Setting("RabbitUser", "CourseMaterials"), Setting("RabbitPassword", "<PASSWORD>"))));
            return services.BuildServiceProvider();
        }

        /// <summary>
        /// AppSettings yields null for a missing key, so only a missing key takes the default; an
        /// empty value is kept.
        /// </summary>
        private static string Setting(string name, string defaultValue) => ConfigurationManager.AppSettings[name] ?? defaultValue;

        private static async Task<Semester> Semester(IAdoptionService adoption, string[] args)
        {
            var term = Arg.GetArgument(args, "term");
            // With no term= the active semester comes from the semester configs; otherwise the
            // semester is looked up by the given term.
            return term == null ? (await adoption.GetSemesterConfigsAsync()).ActiveSemester : await adoption.GetSemesterAsync(term);
        }

        private static Block[] Blocks(string[] args)
        {
            var blocks = Arg.GetArgument(args, "block");
            // With no block=, every Block value is used. With block=A,B, the text is split on
            // commas and each name is parsed, giving two values. A name that does not parse
            // throws.
            return blocks == null ? Enum.GetValues<Block>() : blocks.Split(',').Select(Enum.Parse<Block>).ToArray();
        }

        /// <summary>
        /// Only logs the outcome, so Main still returns 0 when a command's result is a failure.
        /// </summary>
        private static void Report<T>(CSharpFunctionalExtensions.Result<T> result)
        {
            if (result.IsSuccess)
                Log.Information("Done");
            else
                Log.Error("Failed: {Error}", result.Error);
        }
    }
}
