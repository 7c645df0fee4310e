/*
 * Sends one personalised HTML mail to each student who is to be charged, all through a single
 * SendEmailTask run. Students come from request.StudentResponse when it is set. Otherwise
 * GetStudentsToCharge first reads the subsidized cut-off rate and then runs
 * GetStudentsToChargeTask for the request's semester and blocks. The template is read from
 * SubsidizedChargeEmail.html, resolved against the working directory, and gets the term name once
 * and each student's name and charge row per mail. Only the Valid list is mailed.
 */
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Factories;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.GetStudentsToCharge;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.GetSubsidizedCutOffRate;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.SendEmail;
using System;
using System.Collections.Generic;
using System.IO;
using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.EmailChargedStudentsForSemester
{
    public class EmailChargedStudentsForSemesterTask : ITaskAsync<EmailChargedStudentsForSemesterTaskRequest, EmailChargedStudentsForSemesterTaskResponse>
    {
        Fixture _fixture;
        public EmailChargedStudentsForSemesterTask(Fixture fixture)
        {
            this._fixture = fixture;
        }

        public async Task<EmailChargedStudentsForSemesterTaskResponse> RunAsync(EmailChargedStudentsForSemesterTaskRequest request)
        {
            // Semester must be set even when StudentResponse is supplied, because the term name
            // below is read from it; Blocks is only used when the lookup runs.
            var studentsToCharge = request?.StudentResponse ?? await GetStudentsToCharge(request.Semester, request.Blocks);

            var body = GetEmailBody();
            // The term name is filled in once for all mails, and a null name becomes empty. #Name#
            // and #CHARGE_TABLE# are replaced per student below.
            body = body.Replace("#TERM#", TermService.GetTermNameFromTerm(request.Semester.TermToUse) ?? "");
            var emailRequestList = new List<SendEmailRequest>();
            // Students in Invalid get no mail.
            foreach(var charge in studentsToCharge.Valid)
            {
                // Each mail goes to one address and holds a single table row, with the amount
                // formatted "0.##", so 120.00 shows as "120" and 36.50 as "36.5".
                var emailRequest = new SendEmailRequest()
                {
                    Body = body.Replace("#Name#", charge.Name)
                        .Replace("#CHARGE_TABLE#", $"<TR><TD>{charge.AmountToCharge.ToString("0.##")}</TD><TD>Ten Percent Materials Charge</TD></TR>\n"),
                    EmailList = new string[] { charge.Email },
                    SendingName = "books@university.example",
                    Subject = "Ten Percent Materials Charge"
                };
                emailRequestList.Add(emailRequest);
            }

            // Every mail is published in one call to the "International" exchange on queue
            // "email.send", with exceptions routed to "email.send.exception".
            var emailTask = new SendEmailTask(new RabbitFactory());
            var emailResponse = await emailTask.RunAsync(new SendEmailTaskRequest()
            {
                EmailRequests = emailRequestList,
                ExceptionRoutingQueue = "email.send.exception",
                Exchange = "International",
                SendQueue = "email.send",
            });

            return new EmailChargedStudentsForSemesterTaskResponse()
            {
                Results = emailResponse
            };
        }

        /// <summary>
        /// The cut-off rate is fetched first because GetStudentsToChargeTask takes it as a
        /// constructor argument, and every service comes from the shared fixture.
        /// </summary>
        private async Task<GetStudentsToChargeResponse> GetStudentsToCharge(Semester semester, Block[] blocks)
        {
            var getCutOffRateTask = new GetSubsidizedCutOffRateTask(_fixture.InternationalService);
            var getCutOffRateResponse = await getCutOffRateTask.RunAsync(new GetSubsidizedCutOffRateTaskRequest());

            var task = new GetStudentsToChargeTask(_fixture.Model, _fixture.Business, _fixture.AccountingService, _fixture.RegistrationService, getCutOffRateResponse.Rate);
            return await task.RunAsync(new GetStudentsToChargeRequest()
            {
                Blocks = blocks,
                Semester = semester,                
            });
        }

        /// <summary>
        /// The template is read again on each run; a missing file throws FileNotFoundException
        /// before any mail is built.
        /// </summary>
        private string GetEmailBody()
        {
            return File.ReadAllText("SubsidizedChargeEmail.html");
        }
    }
}
