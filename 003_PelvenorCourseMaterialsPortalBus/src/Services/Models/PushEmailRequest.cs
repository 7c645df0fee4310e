/*
 * Plain data for store e-mail and returns: an e-mail push request, a recipient address with its
 * name, a return request by transaction id, and a return's success flag. The constructors only
 * copy their arguments without checking them, and every property stays settable afterwards.
 */
namespace Pelvenor.CourseMaterialsPortal.Business.Services.Models
{
    public class PushEmailRequest
    {
        public PushEmailRequest(string[] to, string from, string subject, string body)
        {
            To = to;
            From = from;
            Subject = subject;
            Body = body;
        }

        public string[] To { get; set; }
        public string From { get; set; }
        public string Subject { get; set; }
        public string Body { get; set; }
    }

    public class EmailAddress
    {
        public string Email { get; set; }
        public string Name { get; set; }
    }

    public class ReturnRequest
    {
        public ReturnRequest(string transactionId)
        {
            TransactionId = transactionId;
        }

        public string TransactionId { get; set; }
    }

    public class TransactionReturn
    {
        public bool ReturnSuccess { get; set; }
    }
}
