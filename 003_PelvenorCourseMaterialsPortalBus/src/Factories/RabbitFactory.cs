/*
 * Builds a RabbitMQ ConnectionFactory from host, virtual host, user name and password; it opens no
 * connection, so callers create connections from the returned factory.
 */
using RabbitMQ.Client;

namespace Pelvenor.CourseMaterialsPortal.Business.Factories
{
    public class RabbitFactory : IRabbitFactory
    {
        public ConnectionFactory CreateRabbitFactory(string host, string vhost, string username, string password)
        {
            var connectionFactory = new ConnectionFactory()
            {
                HostName = host,
                VirtualHost = vhost,
                UserName = username,
                Password = password
            };
            return connectionFactory;
        }
    }
}
