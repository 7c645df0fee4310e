namespace Pelvenor.UniverseLib.Model.Core
{
    /// <summary>
    /// Lower numbers are more severe, so a filter like level &lt;= Warning keeps warnings and
    /// worse.
    /// </summary>
    public enum LogServiceType
    {
        // The system is completely non-functional.
        Emergency = 0,

        // Major party of the system is down.
        Critical = 1,

        // Takes immediate action.
        Alert = 2,

        // General errors with processes.
        Error = 3,

        // Possible issues pending and error.
        Warning = 4,

        // Normal condition not unusual to notice.
        Notice = 5,

        // Information to keep track of.
        Informational = 6,

        // Help debug applications.
        Debug = 7
    }

    public interface ILogService
    {
        /// <summary>
        /// The system argument names the reporting component.
        /// </summary>
        void LogMessage(LogServiceType type, string system, string message);
    }
}
