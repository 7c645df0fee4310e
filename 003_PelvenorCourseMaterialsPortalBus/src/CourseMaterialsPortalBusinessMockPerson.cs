/*
 * Overrides two CourseMaterialsPortalBusiness lookups so they return fixed objects built in
 * memory, with no service call. Every username gets the same PortalPerson, which has its security
 * flag set, and the next session is always Fall of 2016. Only LastUpdated varies, because it takes
 * the current time on each call.
 */
using System;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using AcademicSession = Pelvenor.CourseMaterialsPortal.Business.PersonService.AcademicSession;
using Session = Pelvenor.CourseMaterialsPortal.Business.PersonService.Session;

namespace Pelvenor.CourseMaterialsPortal.Business
{
    public class CourseMaterialsPortalBusinessMockPerson : CourseMaterialsPortalBusiness
    {
        /// <summary>
        /// The username argument is ignored.
        /// </summary>
        public override PortalPerson GetPersonByUsername(string username)
        {
            return new PortalPerson()
            {
                BillType = "PTHGHAN",
                INumber = "123456789",
                Email = "jdoe@university.example",
                hasSecurityFlag = true,
                LastUpdated = DateTime.Now,
                PhysicalBooks = 3,
                RestOfName = "Jane",
                SecurityFlag = "None",
                Surname = "Doe",
                TuitionAmount = 40m,
            };
        }

        public override AcademicSession GetNextSession()
        {
            return new AcademicSession()
            {
                Session = Session.Fall,
                Year = 2016,
            };
        }
    }
}
