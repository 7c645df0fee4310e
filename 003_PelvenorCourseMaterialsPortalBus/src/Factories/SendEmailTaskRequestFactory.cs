using Pelvenor.CourseMaterialsPortal.Business.Tasks.SendEmail;

namespace Pelvenor.CourseMaterialsPortal.Business.Factories
{
    public class SendEmailTaskRequestFactory
    {
        /// <summary>
        /// Creates a <see cref="SendEmailTaskRequest"/> using "International" for exchange and "international.email.send" for the send queue
        /// </summary>
        /// <returns>a <see cref="SendEmailTaskRequest"/></returns>
        public SendEmailTaskRequest Create()
        {
            // Each call returns a new request with the same fixed names. They must match the
            // exchange and queues declared on the broker, including the exception queue.
            return new SendEmailTaskRequest()
            {
                SendQueue = "international.email.send",
                Exchange = "International",
                ExceptionRoutingQueue = "email.send.exception"
            };
        }
    }
}
