/*
 * Declares a factory that builds a RabbitMQ ConnectionFactory from host, virtual host and
 * credentials.
 */
using RabbitMQ.Client;

namespace Pelvenor.CourseMaterialsPortal.Business.Factories
{
    public interface IRabbitFactory
    {
        ConnectionFactory CreateRabbitFactory(string host, string vhost, string username, string password);
    }
}
