using System.Data.Entity;
using System.Data.Entity.Core.Common;
using System.Data.Entity.Infrastructure;
using System.Data.SQLite;
using System.Data.SQLite.EF6;
using Microsoft.EntityFrameworkCore;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Helpers;

namespace Backend.Tests.Host;

// The host's part: EF6 on SQLite, registered once in the host's own assembly.
public class SqliteConfiguration : DbConfiguration
{
    public SqliteConfiguration()
    {
        SetProviderFactory("System.Data.SQLite", SQLiteFactory.Instance);
        SetProviderServices("System.Data.SQLite", (DbProviderServices)SQLiteProviderFactory.Instance.GetService(typeof(DbProviderServices)));
        SetDefaultConnectionFactory(new SqlCeConnectionFactory("System.Data.SQLite"));
    }
}

// A fresh database file made from 003's shipped schema.
public static class TestDatabase
{
    static readonly object Gate = new();
    static bool _configured;

    public static void Reset()
    {
        lock (Gate)
        {
            if (!_configured)
            {
                DbConfiguration.SetConfiguration(new SqliteConfiguration());
                _configured = true;
            }
            SQLiteConnection.ClearAllPools();
            var connectionString = BusinessHelper.DevelopmentConnectionString;
            File.Delete(new SQLiteConnectionStringBuilder(connectionString).DataSource);
            using var connection = new SQLiteConnection(connectionString);
            connection.Open();
            foreach (var script in new[] { "CourseMaterials.sql", "CourseStats.sql" })
            {
                using var command = connection.CreateCommand();
                command.CommandText = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Database", script));
                command.ExecuteNonQuery();
            }
        }
    }

    public static CourseMaterialsContext NewContext() =>
        new(new DbContextOptionsBuilder<CourseMaterialsContext>().UseSqlite(BusinessHelper.DevelopmentConnectionString).Options);
}

[CollectionDefinition("Database", DisableParallelization = true)]
public class DatabaseCollection { }
