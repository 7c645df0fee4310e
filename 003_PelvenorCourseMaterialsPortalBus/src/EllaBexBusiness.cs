/*
 * Creates an international flat rate ticket for a student and records it on the student's
 * subsidized record. The student is found through EllaBexHelper's people search by I-number. The
 * ticket is filled in from that user and posted. On success, AddTicketStateToStudent writes two
 * ticket events through CourseMaterialsPortalBusiness.
 */
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.EllaBex;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;
using EllaBex.Api.CustomAttributes;
using EllaBex.Api.Tickets;
using EllaBex.Api.Users;

namespace Pelvenor.CourseMaterialsPortal.Business
{
    public class EllaBexBusiness
    {
        /// <summary>
        /// Throws when the search fails or finds no one. Returns the new ticket's ID, or 0 when
        /// creation fails.
        /// </summary>
        public async Task<int> CreateInternationalFlatRateTicket(string inumber, string description)
        {
            var ellaBexHelper = new EllaBexHelper();
            var users = await ellaBexHelper.GetUsersBySearchTerm(inumber, 20);
            if (users == null || !users.Any())
            {
                throw new Exception("Cannot create ticket");
            }

            // The search can return up to 20 users, but only the first is used. A term that
            // matches several people therefore picks whichever one the API lists first.
            var user = users.First();
            const int NOTE_ATTRIBUTE_ID = 2599;
            const int REQUESTOR_TYPE_INTERNAL = 7664;
            // Holds two custom attributes: the description text, and the requestor type, whose
            // value is the string form of REQUESTOR_TYPE_INTERNAL.
            var attributes = new List<CustomAttribute>
                {
                    new CustomAttribute
                    {
                        ID = NOTE_ATTRIBUTE_ID,
                        Name = "Description",
                        ValueText = description
                    },
                    new CustomAttribute
                    {
                        ID = 2530,
                        Name = "Requestor Type",
                        Value = REQUESTOR_TYPE_INTERNAL.ToString()
                    }
                };
            const int TICKET_APPLICATION_ID = 40;
            const int INTERNATIONAL_FLAT_RATE_TYPE = 470;
            const int NEW_STATUS = 196;
            // RequestorPhone takes the user's work phone when it is set, otherwise the home phone,
            // which may itself be empty. AppID 40 matches the application the helper posts under.
            var ticket = new Ticket
            {
                Description = description,
                Title = "International Flat Rate Auto-Ticket",
                AppID = TICKET_APPLICATION_ID,
                RequestorEmail = user.PrimaryEmail,
                RequestorFirstName = user.FirstName,
                RequestorLastName = user.LastName,
                RequestorName = user.FullName,
                RequestorPhone = string.IsNullOrEmpty(user.WorkPhone) ? user.HomePhone : user.WorkPhone,
                RequestorUid = user.UID,
                AccountID = user.DefaultAccountID,
                AccountName = user.DefaultAccountName,
                CreatedFullName = "Course Materials Web Portal",
                TypeID = INTERNATIONAL_FLAT_RATE_TYPE,
                TypeName = "International Flat Rate",
                StatusID = NEW_STATUS,
                Attributes = attributes,
            };
            // The one-argument CreateTicket posts this under application 40.
            var createdTicket = await ellaBexHelper.CreateTicket(ticket);
            if (createdTicket != null)
            {
                AddTicketStateToStudent(inumber, createdTicket);
            }
            // A failed creation gives null, so the ID falls back to 0 and no state has been
            // recorded.
            return createdTicket?.ID ?? 0;
        }

        /// <summary>
        /// Builds a Tickets state holding two events: the ticket ID as text and the ticket URI. It
        /// is attached only when a subsidized student exists for the I-number. Otherwise nothing is
        /// stored and no error is raised.
        /// </summary>
        public void AddTicketStateToStudent(string inumber, Ticket ticket)
        {
            var events = new List<Model.StudentStateEvent>();
            var evt = new Model.StudentStateEvent()
            {
                EventName = Model.StudentStateEventName.TicketCreated,
                DateOfEvent = DateTime.Now,
                Detail = ticket.ID + "",
                TypeOfEvent = "ticket",
            };
            // DateTime.Now is read separately for each event, so the two timestamps can differ
            // slightly.
            var eventUri = new Model.StudentStateEvent()
            {
                EventName = Model.StudentStateEventName.TicketUriCreated,
                DateOfEvent = DateTime.Now,
                Detail = ticket.Uri,
                TypeOfEvent = "ticket",
            };
            events.Add(evt);
            events.Add(eventUri);
            var studentState = new Model.StudentState()
            {
                Name = StudentStateName.Tickets,
                Value = "International Flat Rate Ticket",
                Events = events,
            };

            var courseMaterialsPortalBusiness = new CourseMaterialsPortalBusiness();
            var subsidizedStudent = courseMaterialsPortalBusiness.GetSubsidizedStudent(inumber);

            if (subsidizedStudent != null)
            {
                courseMaterialsPortalBusiness.AddStudentStateToSubsidizedStudent(subsidizedStudent.SubsidizedStudentId, studentState);
            }
        }
    }
}
