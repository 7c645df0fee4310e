/*
 * Input for SendEmailTask: the emails to publish, the exchange, and the routing keys for sends and
 * for failure reports.
 */
using Pelvenor.CourseMaterialsPortal.Business.Model;
using System.Collections.Generic;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.SendEmail
{
    public class SendEmailTaskRequest
    {
        public List<SendEmailRequest> EmailRequests { get; set; }
        public string Exchange { get; set; }
        public string SendQueue { get; set; }
        public string ExceptionRoutingQueue { get; set; }
    }
}
