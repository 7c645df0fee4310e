/*
 * Refit client for the auto-access e-book service: it looks up e-books by term and identifiers,
 * reads a student's status for a term, records opt-ins and checks which ISBNs have e-books.
 */
using System.Collections.Generic;
using System.Threading.Tasks;
using Pelvenor.CourseMaterialsPortal.Business.Services.AutoAccess;
using Refit;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    [Headers("Authorization: Bearer")]
    public interface IAutoAccessService
    {
        [Get("/byuistore/autoaccess/v1/ebook?term={term}&provider={provider}&isbn={isbn}&eisbn={eisbn}")]
        Task<List<Ebook>> GetEbook(string term, string provider, string isbn, string eisbn);

        [Get("/byuistore/autoaccess/v1/ebook/term/{term}/provider/{id}")]
        Task<object> GetEbookByProvider(string term, string id);

        [Get("/byuistore/autoaccess/v1/students/{inumber}/{term}")]
        Task<IList<StudentStatus>> GetStudentStatus(string inumber, string term);

        [Post("/byuistore/autoaccess/v1/students/optin")]
        Task OptIn([Body] OptInRequest request);

        /// <summary>
        /// The ISBNs travel as the request body rather than in the URL, so many can be checked in
        /// one call.
        /// </summary>
        [Post("/byuistore/autoaccess/v1/ebook/availability/{term}")]
        Task<IList<Ebook>> GetAvailableBooks(string term, [Body] IEnumerable<string> isbns);
    }
}
