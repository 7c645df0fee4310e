/*
 * Passes registration queries to RegistrationServiceClient and the next-session lookup to
 * TermService. Sequence results are copied into lists where the client does not already return a
 * List.
 */
using System.Linq;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using AcademicSession = Pelvenor.CourseMaterialsPortal.Business.PersonService.AcademicSession;
using PersonClass = Pelvenor.CourseMaterialsPortal.Business.PersonService.PersonClass;
using System.Collections.Generic;
using Pelvenor.CourseMaterialsPortal.Business.Services;

namespace Pelvenor.CourseMaterialsPortal.Business
{
    public class RegistrationServiceBusiness
    {
        private readonly RegistrationServiceClient _registrationService;
        private readonly TermService _termService;

        public RegistrationServiceBusiness(RegistrationServiceClient registrationService, TermService termService)
        {
            _registrationService = registrationService;
            _termService = termService;
        }

        /// <summary>
        /// Virtual, so a subclass can override it. The session comes from TermService for the given
        /// term string, not from the registration client.
        /// </summary>
        public virtual AcademicSession GetNextSession(string term)
        {
            return _termService.GetRegistrationAcademicSessionFromTerm(term);
        }

        public List<string> GetAllEnrolledStudents(AcademicSession term)
        {
            // ToList copies the result into a new List, so callers can change it without touching
            // the client's data.
            return _registrationService.GetEnrolledPersons(term).ToList();
        }

        public List<Code> GetBillTypes()
        {
            return _registrationService.GetValidBillingTypes();
        }

        public List<PersonClass> GetCurrentClassesForStudent(string inumber)
        {
            return _registrationService.GetPersonCurrentClasses(inumber).ToList();
        }

        public List<AcademicSummary> GetAcademicSummariesForCurrentSession(List<string> students)
        {
            return _registrationService.GetPersonsAcademicSummaries(students).ToList();
        }
    }
}
