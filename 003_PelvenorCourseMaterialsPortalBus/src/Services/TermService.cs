using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.PersonService;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    /// <summary>
    /// Turns term codes such as "243" into registration sessions and names.
    /// </summary>
    public class TermService
    {
        private readonly IRegistrationService _registrationService;

        public TermService(IRegistrationService registrationService)
        {
            _registrationService = registrationService;
        }

        public AcademicSession GetRegistrationAcademicSessionFromTerm(string term)
        {
            return new CourseMaterialsPortalBusiness().GetSessionFromTerm(term, _registrationService);
        }

        /// <summary>
        /// "243" gives "Fall 2024", as SemesterConfig.Name does; no term gives null.
        /// </summary>
        public static string GetTermNameFromTerm(string term)
        {
            return term == null ? null : new SemesterConfig { TermToUse = term }.Name;
        }
    }
}
