using System.Collections.Generic;
using System.Threading.Tasks;
using EllaBex.Api.Tickets;
using EllaBex.Api.Users;

namespace Pelvenor.CourseMaterialsPortal.Business.EllaBex
{
    /// <summary>
    /// These values are passed as the int applicationId below, so they must match the application
    /// IDs in EllaBex.
    /// </summary>
    public enum EllaBexApplicationId
    {
        ItTickets = 33,
        PelvenorTickets = 40,
    }

    public interface IEllaBexHelper
    {
        Task<Ticket> GetTicketById(int ticketId);
        Task<Ticket> CreateTicket(Ticket ticket);
        Task<Ticket> CreateItTicket(Ticket ticket);
        Task<Ticket> CreateTicket(Ticket ticket, int applicationId);
        Task<List<User>> GetUsersBySearchTerm(string searchTerm, int maxResults = 20);
    }
}
