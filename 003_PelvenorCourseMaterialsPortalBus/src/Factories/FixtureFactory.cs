/*
 * Assembles a Fixture from freshly created ServiceHelper clients plus new CourseMaterialsModel and
 * CourseMaterialsPortalBusiness instances. Each CreateFixture call builds new objects, and
 * UniverseService may be null because GetUniverseService returns null when its setup throws.
 */
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Helpers;
using Pelvenor.CourseMaterialsPortal.Business.Model;

namespace Pelvenor.CourseMaterialsPortal.Business.Factories
{
    public class FixtureFactory
    {
        public static Fixture CreateFixture()
        {
            return new Fixture
            {
                AccountingService = ServiceHelper.GetAccountingServiceClient(),
                AdoptionService = ServiceHelper.GetAdoptionService(),
                UniverseService = ServiceHelper.GetUniverseService(),
                Model = new CourseMaterialsModel(),
                RegistrationService = ServiceHelper.GetRegistrationServiceClient(),
                Business = new CourseMaterialsPortalBusiness(),
                InternationalService = ServiceHelper.GetInternationalService()
            };
        }

    }
}
