/*
 * Wraps the ticketing web API for creating tickets, looking up tickets and looking up people. Each
 * method builds a relative path from EllaBexRequestEndPoint and sends it through a new
 * EllaBexRequest. It then reads the response body with Json.NET into a Ticket, a User or a list of
 * users. Every failure path gives null, so callers such as EllaBexBusiness test the result for
 * null rather than catching.
 */
using log4net;
using Newtonsoft.Json;
using System.Collections.Generic;
using System.Net.Http;
using System.Threading.Tasks;
using System;
using EllaBex.Api.Tickets;
using EllaBex.Api.Users;

namespace Pelvenor.CourseMaterialsPortal.Business.EllaBex
{
    /// <summary>
    /// Each call builds a new EllaBexRequest, so each one fetches its own bearer token. HTTP
    /// failures and unreadable JSON are logged and returned as null. Exceptions from the token
    /// fetch or from a POST propagate.
    /// </summary>
    public class EllaBexHelper : IEllaBexHelper
    { 
        private readonly ILog logger = LogManager.GetLogger(typeof (EllaBexHelper));
        /// <summary>
        /// Posts under application 40, the same value as TICKET_APPLICATION_ID in
        /// EllaBexBusiness.
        /// </summary>
        public async Task<Ticket> CreateTicket(Ticket ticket)
        {
            const int PELVENOR_IT_HELP_DESK = 40;
            return await CreateTicket(ticket, PELVENOR_IT_HELP_DESK);
        }

        /// <summary>
        /// Follows the same flow as CreateTicket(ticket), but posts under application 33 instead of
        /// 40.
        /// </summary>
        public async Task<Ticket> CreateItTicket(Ticket ticket)
        {
            const int IT_HELP_DESK = 33;
            return await CreateTicket(ticket, IT_HELP_DESK);
        }

        /// <summary>
        /// The application ID becomes a prefix of the tickets path, so ID 40 gives the relative
        /// path "40/tickets" under the API base. SendPostRequest already turns a non-success status
        /// into null, so the status test here is what catches that null.
        /// </summary>
        public async Task<Ticket> CreateTicket(Ticket ticket, int applicationId)
        {
            var request = new EllaBexRequest();
            var post = await request.SendPostRequest(applicationId+ "/" + EllaBexRequestEndPoint.Tickets, ticket);
            if (post == null || !post.IsSuccessStatusCode)
            {
                logger.Error("TD Request failed: Ticket Creation");
                return null;
            }
            try
            {
                var result = JsonConvert.DeserializeObject<Ticket>(await post.Content.ReadAsStringAsync());
                return result;
            }
            catch (Exception e)
            {
                logger.Error("Failed to deserialize created ticket", e);
                return null;
            }
        }

        public async Task<Ticket> GetTicketById(int ticketId)
        {
            var request = new EllaBexRequest();
            // Ticket lookup takes no application prefix, so ticket 1234 is read from
            // "tickets/1234".
            var get = await request.SendGetRequest(EllaBexRequestEndPoint.Tickets + "/" + ticketId);
            if (get == null || !get.IsSuccessStatusCode)
            {
                logger.Error("TD Request failed: Get Ticket");
                return null;
            }
            try
            {
                var result = JsonConvert.DeserializeObject<Ticket>(await get.Content.ReadAsStringAsync());
                return result;
            }
            catch (Exception e)
            {
                logger.Error("TD Response JSON Invalid", e);
                return null;
            }
        }

        public async Task<User> GetUserByUid(string uid)
        {
            var request = new EllaBexRequest();
            // The UID is appended as it is, giving "people/{uid}"; it is not URL-escaped here.
            var get = await request.SendGetRequest(EllaBexRequestEndPoint.People + "/" + uid);
            if (get == null || !get.IsSuccessStatusCode)
            {
                logger.Error("TD Request failed: Get UserById");
                return null;
            }
            try
            {
                var result = JsonConvert.DeserializeObject<User>(await get.Content.ReadAsStringAsync());
                return result;
            }
            catch (Exception e)
            {
                logger.Error("TD Response JSON Invalid", e);
                return null;
            }
        }

        public async Task<List<User>> GetUsersBySearchTerm(string searchTerm, int maxResults= 20)
        {
            var request = new EllaBexRequest();

            // SendGetRequest form-encodes these pairs into the query string. With searchTerm "doe"
            // and the default limit, the path becomes
            // "people/lookup?searchText=doe&maxResults=20".
            var parameters = new List<KeyValuePair<string, string>>();
            parameters.Add(new KeyValuePair<string, string>("searchText", searchTerm));
            // Adding "" turns the int into its decimal string.
            parameters.Add(new KeyValuePair<string, string>("maxResults", maxResults + ""));
            var get = await request.SendGetRequest(EllaBexRequestEndPoint.People + "/lookup", parameters);
            if (get == null || !get.IsSuccessStatusCode)
            {
                logger.Error("TD Request failed: Get Users");
                return null;
            }
            try
            {
                var result = JsonConvert.DeserializeObject<List<User>>(await get.Content.ReadAsStringAsync());
                return result;
            }
            catch (Exception e)
            {
                logger.Error("TD Response JSON Invalid", e);
                return null;
            }
        }

    }
}
