/*
 * Builds the AutoMapper map from an Enrollment to a StudentToCharge, taking identity and contact
 * fields from the enrollment's SubsidizedStudent and deriving the amounts to bill from the
 * enrollment total and credits.
 */
using AutoMapper;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Model;

namespace Pelvenor.CourseMaterialsPortal.Business.AutoMapper
{
    public class StudentToChargeConfiguration : Profile
    {
        public StudentToChargeConfiguration()
        {
            // The per-credit amount is the total divided by the credits as decimals: a total of
            // 900 over 3 credits gives 300. Zero credits makes that division throw.
            CreateMap<Enrollment, StudentToCharge>()
                .ForMember(d => d.Inumber, s => s.MapFrom(x => x.SubsidizedStudent.Inumber))
                .ForMember(d => d.BillType, s => s.MapFrom(x => x.BillType))
                .ForMember(d => d.Name, s => s.MapFrom(x => x.SubsidizedStudent.Name))
                .ForMember(d => d.Email, s => s.MapFrom(x => x.SubsidizedStudent.EmailAddress))
                .ForMember(d => d.PerCreditTuitionAmount, s => s.MapFrom(x => x.Total / (decimal)x.NumberOfCredits))
                .ForMember(d => d.TotalCredits, s => s.MapFrom(x => x.NumberOfCredits))
                .ForMember(d => d.AmountToCharge, s => s.MapFrom(x => x.Total))
                .ForMember(d => d.Crf, s => s.MapFrom(x => x.Crf))
                ;
        }
    }

}
