/*
 * Declares the durable International topic exchange and binds a new server-named queue to it with
 * the given routing key. A test can then drain the messages published under a matching key after
 * construction. Earlier messages are not seen.
 */
using System.Configuration;
using System.Text;
using RabbitMQ.Client;

namespace Backend.Tests.Host;

// A queue of the test's own, bound to the International exchange, to read back what a run published.
public sealed class RabbitQueue : IDisposable
{
    readonly IConnection _connection;
    readonly IModel _channel;
    readonly string _queue;

    public RabbitQueue(string routingKey)
    {
        var settings = ConfigurationManager.AppSettings;
        _connection = new ConnectionFactory { HostName = settings["RabbitHost"], VirtualHost = settings["RabbitVirtualHost"], UserName = settings["RabbitUser"], Password = settings["RabbitPassword"] }.CreateConnection();
        _channel = _connection.CreateModel();
        _channel.ExchangeDeclare("International", ExchangeType.Topic, durable: true);
        // QueueDeclare with no arguments makes an exclusive, auto-deleted queue, so it goes away
        // when the connection closes.
        _queue = _channel.QueueDeclare().QueueName;
        _channel.QueueBind(_queue, "International", routingKey);
    }

    public List<string> ReadAll()
    {
        var messages = new List<string>();
        // BasicGet returns null once the queue is empty, which ends the loop. autoAck removes each
        // message as it is read, so a later call returns only newer ones.
        while (_channel.BasicGet(_queue, autoAck: true) is { } message)
            messages.Add(Encoding.UTF8.GetString(message.Body.Span));
        return messages;
    }

    public void Dispose()
    {
        _channel.Dispose();
        _connection.Dispose();
    }
}
