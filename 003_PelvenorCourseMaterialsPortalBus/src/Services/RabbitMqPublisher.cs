/*
 * Wraps a RabbitMQ connection factory and leaves the actual publish to
 * SendEmailTask.SendRabbitMessage.
 */
using Pelvenor.CourseMaterialsPortal.Business.Tasks.SendEmail;
using RabbitMQ.Client;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    /// <summary>
    /// Publishes one message per call, on its own connection from the factory.
    /// </summary>
    public class RabbitMqPublisher
    {
        private readonly ConnectionFactory _connectionFactory;

        public RabbitMqPublisher(ConnectionFactory connectionFactory)
        {
            _connectionFactory = connectionFactory;
        }

        public void Publish(string exchange, string routingKey, string body)
        {
            // A connection and a channel are opened and disposed on every call, so each publish
            // pays the full connect cost. The channel is disposed before its connection.
            using (IConnection connection = _connectionFactory.CreateConnection())
            using (IModel channel = connection.CreateModel())
            {
                SendEmailTask.SendRabbitMessage(channel, body, routingKey, exchange);
            }
        }
    }
}
