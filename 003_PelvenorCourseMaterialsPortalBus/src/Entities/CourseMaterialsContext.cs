/*
 * Defines the Entity Framework Core context for the portal's tables. It exposes one set per entity
 * and turns on lazy-loading proxies, so virtual navigation properties load on first access. Its
 * model setup links each SubsidizedStudent to its Enrollments through StudentId and stores the
 * student's state collection as text in a States column. It also maps the shipment and address
 * string columns as non-Unicode, mirroring the mappings of the Entity Framework 6
 * CourseMaterialsModel over the same entity types.
 */
using Microsoft.EntityFrameworkCore;
using Microsoft.EntityFrameworkCore.ChangeTracking;
using Pelvenor.CourseMaterialsPortal.Business.Model;


namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    public class CourseMaterialsContext : DbContext
    {

        public CourseMaterialsContext(DbContextOptions<CourseMaterialsContext> options)
            : base(options)
        {
        }


        protected override void OnConfiguring(DbContextOptionsBuilder optionsBuilder) {

            // Proxies only intercept virtual navigations, which is why
            // SubsidizedStudent.Enrollments and Enrollment.SubsidizedStudent are declared virtual.
            optionsBuilder.UseLazyLoadingProxies(true);
            base.OnConfiguring(optionsBuilder);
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


        
        protected override void OnModelCreating(ModelBuilder modelBuilder) {

            modelBuilder.Entity<SubsidizedStudent>().HasKey(c => c.SubsidizedStudentId);
            // The one-to-many link is declared from both ends with the same foreign key, so a
            // change to the key or navigation names has to be made in both calls.
            modelBuilder.Entity<SubsidizedStudent>().HasMany(c => c.Enrollments).WithOne(s => s.SubsidizedStudent)
                .IsRequired().HasForeignKey(fk => fk.StudentId);

            modelBuilder.Entity<Enrollment>().HasOne(c => c.SubsidizedStudent).WithMany(s => s.Enrollments).IsRequired()
                .HasForeignKey(fk => fk.StudentId);
                
            // The states are kept as their JSON text in the States column, as in CourseMaterialsModel.
            modelBuilder.Entity<SubsidizedStudent>().Property(s => s.States).HasColumnName("States")
                .HasConversion(v => v.Serialized, v => new StudentStateCollection { Serialized = v },
                    new ValueComparer<StudentStateCollection>((a, b) => a.Serialized == b.Serialized, v => v.Serialized.GetHashCode(), v => new StudentStateCollection { Serialized = v.Serialized }));


            modelBuilder.Entity<Shipment>(entity => {
                // These columns are non-Unicode strings, matching the settings in
                // CourseMaterialsModel.
                entity.Property(e => e.Inumber).IsUnicode(false);

                entity.Property(e => e.TrackingNumber).IsUnicode(false);
                entity.Property(e => e.FedExCustomsData).IsUnicode(false);
                entity.Property(e => e.FedExResponse).IsUnicode(false);

            });

            modelBuilder.Entity<ShippingAddress>(entity =>
            {
                entity.Property(e => e.Inumber).IsUnicode(false);

                entity.Property(e => e.Term).IsUnicode(false);

                entity.Property(e => e.ShipName).IsUnicode(false);

                entity.Property(e => e.Street1).IsUnicode(false);

                entity.Property(e => e.Street2).IsUnicode(false);

                entity.Property(e => e.Street3).IsUnicode(false);

                entity.Property(e => e.City).IsUnicode(false);

                entity.Property(e => e.StateProvince).IsUnicode(false);

                entity.Property(e => e.PostalCode).IsUnicode(false);

                entity.Property(e => e.CountryCode).IsUnicode(false);

                entity.Property(e => e.Country).IsUnicode(false);

                entity.Property(e => e.PhoneNumber).IsUnicode(false);

            });

        }
    }
}
