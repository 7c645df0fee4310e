/*
 * Publishes email requests to RabbitMQ as JSON messages. RunAsync opens one connection and one
 * channel using the configured host, virtual host and credentials. It publishes each request to
 * the given exchange with the send queue as routing key. Any publish that fails is reported as an
 * EmailProducerException message on the exception routing key. The returned response carries no
 * data.
 */
using Pelvenor.CourseMaterialsPortal.Business.Factories;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Newtonsoft.Json;
using RabbitMQ.Client;
using System.Configuration;
using System.Text;
using System.Threading.Tasks;
using System;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.SendEmail
{
    public class SendEmailTask: ITaskAsync<SendEmailTaskRequest, SendEmailTaskResponse>
    {
        private IRabbitFactory _rabbitFactory;
        /// <summary>
        /// Each setting is read once from app settings, falling back to the literal after ??.
        /// </summary>
        static readonly string RABBIT_SERVER = ConfigurationManager.AppSettings["RabbitHost"] ?? @"10.9.163.98";
        static readonly string VHOST = ConfigurationManager.AppSettings["RabbitVirtualHost"] ?? "CourseMaterial";
        static readonly string NAME = ConfigurationManager.AppSettings["RabbitUser"] ?? "CourseMaterials";
        static readonly string PASSWORD = ConfigurationManager.AppSettings["RabbitPassword"] ?? "YOUR-RABBITMQ-PASSWORD";
        public SendEmailTask(IRabbitFactory rabbitFactory)
        {
            _rabbitFactory = rabbitFactory;
        }

        public async Task<SendEmailTaskResponse> RunAsync(SendEmailTaskRequest request)
        {
            // One connection and one channel serve the whole batch and are disposed when the loop
            // ends. A failure to connect is not caught and escapes RunAsync. EmailRequests must
            // not be null.
            using (IConnection connection = _rabbitFactory.CreateRabbitFactory(RABBIT_SERVER, VHOST, NAME, PASSWORD).CreateConnection())
            using (IModel channel = connection.CreateModel())
            {
                foreach (var sendEmailRequest in request.EmailRequests)
                {
                    try
                    {
                        // A failure on one request is reported, and the loop moves on to the next
                        // request.
                        SendRabbitMessage(channel, JsonConvert.SerializeObject(sendEmailRequest), request.SendQueue, request.Exchange);
                    }
                    catch (Exception e)
                    {
                        WriteExceptionToRabbit(e, JsonConvert.SerializeObject(sendEmailRequest), "Failed to send email", connection, request.ExceptionRoutingQueue, request.Exchange);
                    }
                }
            }
            var result = new SendEmailTaskResponse();
            return result;
        }

        /// <summary>
        /// Encodes the message as UTF-8 and publishes it with no basic properties.
        /// </summary>
        public static void SendRabbitMessage(IModel channel, string message, string routing_key, string exchange)
        {
            var body = Encoding.UTF8.GetBytes(message);
            channel.BasicPublish(
                exchange: exchange, 
                routingKey: routing_key,
                basicProperties: null,
                body: body);
        }

        /// <summary>
        /// Opens its own channel on the connection and swallows any publish failure, so reporting
        /// an error never throws back into the send loop.
        /// </summary>
        public static void WriteExceptionToRabbit(Exception exception, string originalData, string comment, IConnection connection, string routingKey, string exchange)
        {
            var producerException = new EmailProducerException
            {
                OriginalContent = originalData,
                Comment = comment,
                ExceptionReceived = exception,
            };
            using (IModel channel = connection.CreateModel())
            {
                try
                {
                    SendRabbitMessage(channel, JsonConvert.SerializeObject(producerException), routingKey, exchange);
                }
                catch
                {
                }
            }
        }

    }
}
