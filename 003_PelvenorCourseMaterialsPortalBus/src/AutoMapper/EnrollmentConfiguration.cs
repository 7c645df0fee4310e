/*
 * Builds the AutoMapper map that turns an EnrollmentModel into an Enrollment entity, joining the
 * term, department, course and section into one dotted code and marking each mapped enrollment as
 * enrolled.
 */
using AutoMapper;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Model;

namespace Pelvenor.CourseMaterialsPortal.Business.AutoMapper
{
    public class EnrollmentConfiguration : Profile
    {
        public EnrollmentConfiguration() {

            // The section is left-padded to two digits, so Term "243", Department "ACCT", Course
            // "201" and Section "1" give Crf "243.ACCT.201.01"; a section of "12" or longer stays
            // as it is.
            CreateMap<EnrollmentModel, Enrollment>()
                .ForMember(d => d.Crf, s => s.MapFrom(x => $"{x.Term}.{x.Department}.{x.Course}.{x.Section.PadLeft(2, '0')}"))
                .ForMember(d => d.Status, s => s.MapFrom(x => (int)EnrollmentModel.EEnrollmentStatus.Enrolled))
                .ForMember(d => d.NumberOfCredits, s => s.MapFrom(x => x.Credits))
                .ForMember(d => d.Block, s => s.MapFrom(x => x.Block));
        }
    }
}
