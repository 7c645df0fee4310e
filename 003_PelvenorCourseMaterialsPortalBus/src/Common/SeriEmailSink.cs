/*
 * Serilog sink that gathers each rendered log line into an in-memory buffer and can also echo it
 * to the console. When it is disposed, it puts the elapsed run time in front of the buffer and
 * emails the whole log. Events marked as headers are uppercased and written without a timestamp.
 * Emit must not be called after Dispose, because the buffer is set to null then.
 */
using Pelvenor.CourseMaterialsPortal.Business.Services;
using Pelvenor.CourseMaterialsPortal.Business.Services.Models;
using Serilog.Core;
using Serilog.Events;
using System;
using System.Diagnostics;
using System.Text;

namespace Pelvenor.CourseMaterialsPortal.Business.Common
{
    public class SeriEmailSink : ILogEventSink, IDisposable
    {
        public StringBuilder LogData { get; private set; }

        /// <summary>
        /// Started in the constructor, so the time reported on disposal covers the sink's whole
        /// lifetime.
        /// </summary>
        private Stopwatch _stopWatch;
        private readonly IEmailLogService _emailService;
        private bool _writeToConsole = true;
        private bool _disposed = false;

        public SeriEmailSink(IEmailLogService emailService)
        {
            LogData = new StringBuilder();
            _stopWatch = new Stopwatch();
            _stopWatch.Start();
            _emailService = emailService;
        }

        /// <summary>
        /// Only stops the console echo; the buffer still records every line.
        /// </summary>
        public void StopWritingToConsole()
        {
            _writeToConsole = false;
        }

        public void Emit(LogEvent logEvent)
        {
            // check if the log event is for writing a header
            if (logEvent.Properties.ContainsKey("IsHeader"))
            {
                LogHeader(logEvent.RenderMessage()); // render the messages
                return; // return with out doing a regular write 
            }

            Log(logEvent.RenderMessage()); //render the message and write it out
        }

        private void Log(string data)
        {
            // The newline goes in only for a non-empty message, so an empty message is added to
            // the end of the previous line, with its timestamp.
            if (data.Length > 0)
            {
                LogData.Append("\n");
            }

            data = "\t" + DateTime.Now.ToShortTimeString() + "     " + data;
            LogData.Append(data);
            if (_writeToConsole)
            {
                Console.WriteLine(data);
            }
        }

        private void LogHeader(string header)
        {
            if (header.Length > 0)
            {
                LogData.Append("\n");
            }
            header = header.ToUpper() ?? "";
            LogData.Append(header);

            if (_writeToConsole)
            {
                Console.WriteLine(header);
            }
        }

        public override string ToString()
        {
            return LogData.ToString();
        }

        public void Dispose()
        {
            Dispose(true);
            GC.SuppressFinalize(this);
        }

        protected virtual void Dispose(bool disposing)
        {
            if (_disposed)
                return;

            if (disposing && LogData != null && LogData.Length > 1)
            {
                _stopWatch.Stop();

                // The cast truncates the minutes, so a 90-second run reports "Took 1 minutes".
                string time = ("\nTook " + ((int)_stopWatch.Elapsed.TotalMinutes).ToString() + " minutes\n");
                LogData.Insert(0, time);

                // Sent only when the buffer holds more than one character, to the single recipient
                // fixed in the code.
                _emailService.SendEmail("Subsidized student Charge Service Log", LogData.ToString(), new[] { new EmailAddress() { Email = "charge-log@mail.example", Name = "Pat Rivers" } });

            }

            // Runs whether or not an email went out; later Dispose calls return at once.
            LogData = null;
            _disposed = true;
        }

    }
}
