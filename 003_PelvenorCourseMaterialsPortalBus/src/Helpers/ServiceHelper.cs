/*
 * Hands out clients for the portal's remote services: Refit proxies for the REST APIs, and WCF
 * clients for the person, registration and accounting services. Service addresses come from app
 * settings with built-in fallbacks and are fixed when the type initializes. Every Refit getter
 * wraps the one shared HttpClient, whose message handler and base address are set up in the static
 * constructor. Every WCF getter builds a new client on a binding picked by address scheme,
 * attaches a Windows credential and lifts each operation's object-graph item limit.
 * GetUniverseService differs: it delegates to UniverseService and returns null on failure.
 */
using System;
using System.Configuration;
using System.Net;
using System.Net.Http;
using System.ServiceModel;
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using Pelvenor.CourseMaterialsPortal.Business.PersonService;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using System.ServiceModel.Description;
using Refit;
using UniverseLib.Service;
using AccountingServiceClient = Pelvenor.CourseMaterialsPortal.Business.AccountingService.AccountingServiceClient;

namespace Pelvenor.CourseMaterialsPortal.Business.Helpers
{
    /// <summary>
    /// Static source of the WCF clients and Refit proxies. They share one binding per address
    /// scheme (net.tcp or http), one domain credential and one HttpClient, which are built once in
    /// the static constructor.
    /// </summary>
    public class ServiceHelper
    {
        private const string PersonServiceDevAddress = "net.tcp://soa.university.example/PersonManagement.Service.v6/PersonServiceReadOnly.svc/tcpService";
        private const string PersonServiceProdAddress = "net.tcp://soa.university.example/PersonManagement.Service.v6/PersonServiceReadOnly.svc/tcpService";
        private const string RegistrationServiceDevAddress = "net.tcp://soa.university.example/Registration.Service.v6/RegistrationServiceReadOnly.svc/tcpService";
        private const string RegistrationServiceProdAddress = "net.tcp://soa.university.example/Registration.Service.v6/RegistrationServiceReadOnly.svc/tcpService";
        private const string AccountingServiceDevAddress = "net.tcp://soa.university.example/Accounting.Service/AccountingService.svc/tcpService";
        private const string AccountingServiceProdAddress = "net.tcp://soa.university.example/Accounting.Service/AccountingService.svc/tcpService";

        /// <summary>
        /// Read once during type initialization. The fallback applies only when the key is missing;
        /// a key present with an empty value is used as is.
        /// </summary>
        private static readonly string PersonServiceAddress = ConfigurationManager.AppSettings["PersonServiceAddress"] ?? PersonServiceProdAddress;
        private static readonly string RegistrationServiceAddress = ConfigurationManager.AppSettings["RegistrationServiceAddress"] ?? RegistrationServiceProdAddress;
        private static readonly string AccountingServiceAddress = ConfigurationManager.AppSettings["AccountingServiceAddress"] ?? AccountingServiceProdAddress;

        /// <summary>
        /// Built once from BusinessHelper's service account and shared by the parameterless WCF
        /// getters; the overloads that take a user name and password build their own credential.
        /// </summary>
        private static readonly NetworkCredential Credential;
        private static readonly NetTcpBinding Binding;
        private static readonly BasicHttpBinding HttpBinding;
        private static readonly HttpClient Client;

        /// <summary>
        /// Replacing this after the static constructor has run does not change Client, which keeps
        /// the handler instance it was created with.
        /// </summary>
        public static ApiMessageHandlerDeprecated MessageHandler { get; set; }

        /// <summary>
        /// Runs once, before the first use of any static member; if it throws, every later access
        /// to ServiceHelper fails with TypeInitializationException.
        /// </summary>
        static ServiceHelper()
        {
            Credential = new NetworkCredential(BusinessHelper.ServiceUser, BusinessHelper.ServicePassword, "university.example");
            // Uses transport security with Windows authentication, encrypted and signed. The
            // nine-minute send timeout leaves room for slow calls, while opening and closing still
            // fail after one minute.
            Binding = new NetTcpBinding(SecurityMode.Transport)
            {
                CloseTimeout = TimeSpan.FromMinutes(1),
                OpenTimeout = TimeSpan.FromMinutes(1),
                SendTimeout = TimeSpan.FromMinutes(9)
            };
            Binding.Security.Transport.ClientCredentialType = TcpClientCredentialType.Windows;
            Binding.Security.Transport.ProtectionLevel = System.Net.Security.ProtectionLevel.EncryptAndSign;
            // Both limits are raised to Int32.MaxValue so large responses are not rejected by
            // WCF's 64 KB default; the HTTP binding below reuses them.
            Binding.MaxReceivedMessageSize = Int32.MaxValue;
            Binding.MaxBufferSize = Int32.MaxValue;
            // An http address (a stand-in service) gets plain SOAP over HTTP with the same limits.
            HttpBinding = new BasicHttpBinding { MaxReceivedMessageSize = Binding.MaxReceivedMessageSize, MaxBufferSize = Binding.MaxBufferSize };

            MessageHandler = new ApiMessageHandlerDeprecated();
            MessageHandler.AppSettings = BusinessHelper.GetAppSettings(); 
            // All Refit proxies share this HttpClient, so their relative routes resolve against
            // this base address and pass through MessageHandler, which is given BusinessHelper's
            // app settings.
            Client = new HttpClient(MessageHandler) { BaseAddress = new Uri(ConfigurationManager.AppSettings["ApiBaseAddress"] ?? "https://apitemp.university.example") };
        }


        private static System.ServiceModel.Channels.Binding BindingFor(string address)
        {
            // Any address starting with "http", which includes "https", gets the HTTP binding. The
            // check is case-sensitive, so net.tcp and anything else, such as an upper-case "HTTP",
            // fall to the TCP binding.
            return address.StartsWith("http") ? HttpBinding : Binding;
        }

        /// <summary>
        /// Gets the refit version of the Autoaccess API
        /// </summary>
        public static IAutoAccessService GetAutoAccessService()
        {
           // Refit generates an implementation of the interface on each call, but every proxy
           // sends through the shared Client.
           return RestService.For<IAutoAccessService>(Client);
        }

        public static IProvidedMaterialsService GetProvidedMaterialsService()
        {
            return RestService.For<IProvidedMaterialsService>(Client);
        }

        public static IAdoptionService GetAdoptionService()
        {
            return RestService.For<IAdoptionService>(Client);
        }
        
        public static global::UniverseLib.Service.IUniverseServiceClient GetUniverseService()
        {
            // Any exception during setup is written to the console and swallowed, so callers must
            // be ready for a null client.
            try
            {
                var settings = BusinessHelper.GetAppSettings();
                var service = (new UniverseService()).GetUniverseService(settings);
                return service;
            }
            catch (Exception ex)
            {
                Console.WriteLine(ex.Message);
            }

            return null;
        }
        
        public static IInternationalService GetInternationalService()
        {
            return RestService.For<IInternationalService>(Client);
        }

        public static IStoreEmailService GetStoreEmailService()
        {
            return RestService.For<IStoreEmailService>(Client);
        }

        public static IUniverseRefundClient GetUniverseRefundClient()
        {
            return RestService.For<IUniverseRefundClient>(Client);
        }

        public static PersonServiceClient GetPersonServiceClient()
        {
            // The binding follows the address scheme, and the shared domain credential is attached
            // before the client is returned unopened.
            var client = new PersonServiceClient(BindingFor(PersonServiceAddress), new EndpointAddress(PersonServiceAddress));
            client.ClientCredentials.Windows.ClientCredential = Credential;

            // Raising MaxItemsInObjectGraph on every operation's serializer behavior lets
            // responses with very many objects deserialize; the same loop appears in each WCF
            // getter.
            foreach (var operation in client.Endpoint.Contract.Operations)
            {
                var dataContractBehavior = operation.Behaviors.Find<DataContractSerializerOperationBehavior>();
                dataContractBehavior.MaxItemsInObjectGraph = int.MaxValue;
            }

            return client;
        }


        public static AccountingServiceClient GetAccountingServiceClient()
        {
            // Same setup as GetPersonServiceClient, against the accounting address.
            var client = new AccountingServiceClient(BindingFor(AccountingServiceAddress), new EndpointAddress(AccountingServiceAddress));
            client.ClientCredentials.Windows.ClientCredential = Credential;

            foreach (var operation in client.Endpoint.Contract.Operations)
            {
                var dataContractBehavior = operation.Behaviors.Find<DataContractSerializerOperationBehavior>();
                dataContractBehavior.MaxItemsInObjectGraph = int.MaxValue;
            }

            return client;
        }


        public static RegistrationServiceClient GetRegistrationServiceClient()
        {
            // Same setup, against the registration address.
            var client = new RegistrationServiceClient(BindingFor(RegistrationServiceAddress), new EndpointAddress(RegistrationServiceAddress));
            client.ClientCredentials.Windows.ClientCredential = Credential;

            foreach (var operation in client.Endpoint.Contract.Operations)
            {
                var dataContractBehavior = operation.Behaviors.Find<DataContractSerializerOperationBehavior>();
                dataContractBehavior.MaxItemsInObjectGraph = int.MaxValue;
            }

            return client;
        }

        public static AccountingServiceClient GetAccountingServiceClient(string username, string password)
        {
            var client = new AccountingServiceClient(BindingFor(AccountingServiceAddress), new EndpointAddress(AccountingServiceAddress));
            // The caller's user name and password replace the shared credential; the domain is
            // fixed to the same one.
            client.ClientCredentials.Windows.ClientCredential = new NetworkCredential()
            {
                UserName = username,
                Password = password,
                Domain = "university.example"
            };

            foreach (var operation in client.Endpoint.Contract.Operations)
            {
                var dataContractBehavior = operation.Behaviors.Find<DataContractSerializerOperationBehavior>();
                dataContractBehavior.MaxItemsInObjectGraph = int.MaxValue;
            }

            return client;
        }

        public static RegistrationServiceClient GetRegistrationServiceClient(string username, string password)
        {
            var client = new RegistrationServiceClient(BindingFor(RegistrationServiceAddress), new EndpointAddress(RegistrationServiceAddress));
            // Same as the parameterless registration getter except for the caller-supplied
            // credential.
            client.ClientCredentials.Windows.ClientCredential = new NetworkCredential()
            {
                UserName = username,
                Password = password,
                Domain = "university.example"
            };

            foreach (var operation in client.Endpoint.Contract.Operations)
            {
                var dataContractBehavior = operation.Behaviors.Find<DataContractSerializerOperationBehavior>();
                dataContractBehavior.MaxItemsInObjectGraph = int.MaxValue;
            }

            return client;
        }
    }
}
