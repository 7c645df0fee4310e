/*
 * Builds the AutoMapper map from a registration service PersonRegistration to an EnrollmentModel,
 * plus the reverse map. It reads every value from the nested ClassSection and PersonClass. The two
 * helpers turn the service's sub-session into a Block and its year and session into a short term
 * code.
 */
using AutoMapper;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using Session = Pelvenor.CourseMaterialsPortal.Business.PersonService.Session;
using SubSession = Pelvenor.CourseMaterialsPortal.Business.PersonService.SubSession;

namespace Pelvenor.CourseMaterialsPortal.Business.AutoMapper
{
    public class EnrollmentModelConfiguration : Profile
    {
        public EnrollmentModelConfiguration()
        {
            // The course number is split at a fixed position: "ACCT 201" gives Department "ACCT"
            // after trimming and Course "201". A course number shorter than five characters makes
            // Substring throw.
            CreateMap<PersonRegistration, EnrollmentModel>().
                ForMember(d => d.Department, o => o.MapFrom(c => c.PersonClass.ClassSection.Course.CourseNumber.Substring(0, 5).Trim()))
                .ForMember(d => d.Course, o => o.MapFrom(c => c.PersonClass.ClassSection.Course.CourseNumber.Substring(5)))
                .ForMember(d => d.Inumber, o => o.MapFrom(c => c.PersonClass.INumber))
                .ForMember(d => d.Section, o => o.MapFrom(c => c.PersonClass.ClassSection.SectionNumber))
                .ForMember(d => d.Credits, o => o.MapFrom(c => c.PersonClass.Credit))
                .ForMember(d => d.Term, o => o.MapFrom(c => GetTermFromSession( c.PersonClass.ClassSection.Year, c.PersonClass.ClassSection.Session)))
                .ForMember(d => d.Block, o => o.MapFrom(c => BlockFromSubSession(c.PersonClass.ClassSection.SubSession)))
                .ReverseMap(); ;

        }

        /// <summary>
        /// Both SubSession.None and any value not listed map to a full block, so only the two
        /// explicit blocks are told apart.
        /// </summary>
        private Block BlockFromSubSession(SubSession subsession) {
            switch (subsession)
            {
                case SubSession.None:
                    return Block.FullBlock;
                case SubSession.FirstBlock:
                    return Block.FirstBlock;
                case SubSession.SecondBlock:
                    return Block.SecondBlock;
                default:
                    return Block.FullBlock;
            }

        }

        /// <summary>
        /// The term is the year minus 2000 followed by a semester digit, so 2024 with Fall gives
        /// "24" + "3" = "243". The year is not zero-padded: 2005 with Winter gives "51".
        /// </summary>
        public string GetTermFromSession(int year, Session session)
        {
            var yearString = (year - 2000).ToString();
            var semester = "";
            // A session not listed leaves the semester empty, so the term is just the year digits,
            // for example "24".
            switch (session)
            {
                case Session.Winter:
                    semester = "1";
                    break;
                case Session.Spring:
                    semester = "2";
                    break;
                case Session.Fall:
                    semester = "3";
                    break;
                case Session.Summer:
                    semester = "4";
                    break;
            }

            return yearString + semester;
        }
    }
}
