/*
 * Registers the SQLite ADO.NET factory, EF6 provider services and default connection factory under
 * the invariant name "System.Data.SQLite". Register installs this configuration for the process on
 * its first call only.
 */
using System.Data.Entity;
using System.Data.Entity.Core.Common;
using System.Data.Entity.Infrastructure;
using System.Data.SQLite;
using System.Data.SQLite.EF6;

namespace Pelvenor.CourseMaterialsPortal.ChargeService
{
    /// <summary>
    /// The host's part of EF6 on SQLite: the provider, registered once in the host's own assembly.
    /// </summary>
    public class SqliteConfiguration : DbConfiguration
    {
        /// <summary>
        /// Set after the first install, so later Register calls do nothing.
        /// </summary>
        private static bool _registered;

        public SqliteConfiguration()
        {
            SetProviderFactory("System.Data.SQLite", SQLiteFactory.Instance);
            // The EF6 provider services are taken from the SQLite provider factory's service
            // lookup.
            SetProviderServices("System.Data.SQLite", (DbProviderServices)SQLiteProviderFactory.Instance.GetService(typeof(DbProviderServices)));
            SetDefaultConnectionFactory(new SqlCeConnectionFactory("System.Data.SQLite"));
        }

        public static void Register()
        {
            if (!_registered)
            {
                SetConfiguration(new SqliteConfiguration());
                _registered = true;
            }
        }
    }
}
