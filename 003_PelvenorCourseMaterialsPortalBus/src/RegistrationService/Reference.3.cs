namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService {
}
