/*
 * Defines the Entity Framework 6 context over the same portal tables as CourseMaterialsContext,
 * choosing its database from the production or development connection setting. Construction
 * switches off database initialization, so the context works against an existing schema. The model
 * links enrollments to students through StudentId and maps the student state collection as a
 * complex type onto a States column. It also marks shipment and address strings as non-Unicode.
 */
using System.Data.Entity;
using Pelvenor.CourseMaterialsPortal.Business.Helpers;
using Pelvenor.CourseMaterialsPortal.Business.Model;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    public class CourseMaterialsModel : DbContext
    {
        public CourseMaterialsModel()
            : base(GetConnectionString())
        {
            // A null initializer stops Entity Framework from creating or checking the database
            // schema for this context type.
            Database.SetInitializer<CourseMaterialsModel>(null);

        }
        public static string GetConnectionString() {
            if (BusinessHelper.IsProduction)
            {
                return BusinessHelper.ProductionConnectionString;
            }
            else
            {
                return BusinessHelper.DevelopmentConnectionString;
            }
        }



        public virtual DbSet<SemesterConfig> SemesterConfigs { get; set; }
        public virtual DbSet<Shipment> Shipments { get; set; }
        public virtual DbSet<ShippingAddress> ShippingAddresses { get; set; }
        public virtual DbSet<Properties> Properties { get; set; }
        public virtual DbSet<SubsidizedStudent> SubsidizedStudents { get; set; }
        public virtual DbSet<Message> Messages { get; set; }
        public virtual DbSet<PortalTask> PortalTasks { get; set; }
        public virtual DbSet<CommunicationType> CommunicationType { get; set; }
        public virtual DbSet<Enrollment> Enrollments { get; set; }


        
        protected override void OnModelCreating(DbModelBuilder modelBuilder)
        {



            // Every Enrollment must have a SubsidizedStudent, and the integer StudentId column
            // holds its key.
            modelBuilder.Entity<Enrollment>()
                .HasRequired<SubsidizedStudent>(c => c.SubsidizedStudent)
                .WithMany(d => d.Enrollments)
                .HasForeignKey<int>(c => c.StudentId);



            // The complex type stores only its Serialized text, in the column named States, the
            // same column the Core context converts to.
            modelBuilder.ComplexType<StudentStateCollection>().Property(p => p.Serialized).HasColumnName("States");

            // Non-Unicode string columns here must match the settings in CourseMaterialsContext.
            modelBuilder.Entity<Shipment>().Property(e => e.Inumber).IsUnicode(false);

            modelBuilder.Entity<Shipment>().Property(e => e.TrackingNumber).IsUnicode(false);
            modelBuilder.Entity<Shipment>().Property(e => e.FedExCustomsData).IsUnicode(false);
            modelBuilder.Entity<Shipment>().Property(e => e.FedExResponse).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.Inumber).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.Term).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.ShipName).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.Street1).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.Street2).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.Street3).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.City).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.StateProvince).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.PostalCode).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.CountryCode).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.Country).IsUnicode(false);

            modelBuilder.Entity<ShippingAddress>().Property(e => e.PhoneNumber).IsUnicode(false);

        }
       
    }
}
