/*
 * Entity Framework 6 context for course statistics, book counts and provided materials, reading an
 * existing database selected by environment.
 */
using System.Data.Entity;
using Pelvenor.CourseMaterialsPortal.Business.Helpers;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
	public class CourseStatsModel : DbContext
	{
		public CourseStatsModel()
					: base(GetConnectionString())
		{
			Database.SetInitializer<CourseStatsModel>(null);

		}
		public static string GetConnectionString()
		{
			// Both branches pass the fixed name CourseMaterials to the helper that builds the
			// connection string.
			if (BusinessHelper.IsProduction)
			{
				return BusinessHelper.ProductionConnectionStringWithName("CourseMaterials");
			}
			else
			{
				return BusinessHelper.DevelopmentConnectionStringWithName("CourseMaterials");
			}
		}
		public virtual DbSet<StudentBookCount> StudentBookCounts { get; set; }
		public virtual DbSet<StatsCourseSectionISBN> StatsCourseSectionISBNs { get; set; }
		public virtual DbSet<ProvidedMaterials> ProvidedMaterials { get; set; }
		
		/// <summary>
		/// Left empty, so mapping comes only from attributes and conventions.
		/// </summary>
		protected override void OnModelCreating(DbModelBuilder modelBuilder)
		{
		}

	}
}
