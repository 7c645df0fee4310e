/*
 * Rebuilds the development SQLite database by deleting the file named in BusinessHelper's
 * connection string and running the two schema scripts copied under the output's Database folder.
 * Reset holds a lock, and the Database collection disables parallel runs, so no test opens the
 * file while it is rebuilt. NewContext opens an EF Core context on the same file.
 */
using System.Data.SQLite;
using Microsoft.EntityFrameworkCore;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Helpers;
using Pelvenor.CourseMaterialsPortal.ChargeService;

namespace Backend.Tests.Host;

// A fresh database file made from 003's shipped schema, with EF6 on SQLite registered as the
// charge service registers it.
public static class TestDatabase
{
    static readonly object Gate = new();

    public static void Reset()
    {
        lock (Gate)
        {
            SqliteConfiguration.Register();
            // Both SQLite providers' pools are cleared so that no pooled connection keeps the old
            // file open when it is deleted.
            SQLiteConnection.ClearAllPools();
            Microsoft.Data.Sqlite.SqliteConnection.ClearAllPools();
            var connectionString = BusinessHelper.DevelopmentConnectionString;
            File.Delete(new SQLiteConnectionStringBuilder(connectionString).DataSource);
            using var connection = new SQLiteConnection(connectionString);
            connection.Open();
            // The scripts run in this order on one open connection, each as a single command.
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
