// Stand-in server (see Program.cs): a SOAP 1.1 endpoint for a WCF service contract. The operation
// comes from the SOAPAction header; its wrapped parameters are read with the contract's data
// contracts and passed to the stand-in object's method of the same name, whose result or
// FaultException<T> is written back as the WCF client expects it.
using System.Reflection;
using System.Runtime.Serialization;
using System.ServiceModel;
using System.Text;
using System.Xml;
using System.Xml.Linq;

namespace StandIn;

public static class Soap
{
    const string Envelope = "http://schemas.xmlsoap.org/soap/envelope/";

    public static void Map<TContract>(WebApplication app, string path, object implementation)
    {
        var serviceNamespace = typeof(TContract).GetCustomAttribute<ServiceContractAttribute>().Namespace;
        var operations = typeof(TContract).GetMethods()
            .Where(m => !typeof(Task).IsAssignableFrom(m.ReturnType))
            .ToDictionary(m => m.GetCustomAttribute<OperationContractAttribute>().Action);

        app.MapPost(path, async context =>
        {
            var action = context.Request.Headers["SOAPAction"].ToString().Trim('"');
            var request = XDocument.Parse(await new StreamReader(context.Request.Body).ReadToEndAsync());
            var body = request.Root.Element(XName.Get("Body", Envelope)).Elements().First();
            if (!operations.TryGetValue(action, out var operation))
            {
                await WriteFault(context, "Unknown action " + action, null, null);
                return;
            }
            var parameters = operation.GetParameters();
            var target = implementation.GetType().GetMethod(operation.Name, parameters.Select(p => p.ParameterType).ToArray());
            if (target == null)
            {
                await WriteFault(context, operation.Name + " is not answered by the stand-in", null, null);
                return;
            }
            var arguments = parameters.Select(p => Read(body.Element(XName.Get(p.Name, serviceNamespace)), p, serviceNamespace)).ToArray();
            object result;
            try
            {
                result = target.Invoke(implementation, arguments);
            }
            catch (TargetInvocationException e) when (e.InnerException is FaultException fault)
            {
                var detailType = fault.GetType().IsGenericType ? fault.GetType().GetGenericArguments()[0] : null;
                var contract = operation.GetCustomAttributes<FaultContractAttribute>().FirstOrDefault(f => f.DetailType == detailType);
                await WriteFault(context, fault.Message, contract, contract == null ? null : fault.GetType().GetProperty("Detail").GetValue(fault));
                return;
            }
            await Write(context, 200, writer =>
            {
                writer.WriteStartElement(operation.Name + "Response", serviceNamespace);
                if (operation.ReturnType != typeof(void))
                    new DataContractSerializer(operation.ReturnType, operation.Name + "Result", serviceNamespace).WriteObject(writer, result);
                writer.WriteEndElement();
            });
        });
    }

    static object Read(XElement element, ParameterInfo parameter, string serviceNamespace)
    {
        if (element == null)
            return parameter.ParameterType.IsValueType ? Activator.CreateInstance(parameter.ParameterType) : null;
        using var reader = element.CreateReader();
        return new DataContractSerializer(parameter.ParameterType, parameter.Name, serviceNamespace).ReadObject(reader);
    }

    static Task WriteFault(HttpContext context, string message, FaultContractAttribute contract, object detail) =>
        Write(context, 500, writer =>
        {
            writer.WriteStartElement("s", "Fault", Envelope);
            writer.WriteElementString("faultcode", "s:Client");
            writer.WriteElementString("faultstring", message);
            if (contract != null)
            {
                writer.WriteStartElement("detail");
                new DataContractSerializer(contract.DetailType, contract.Name, contract.Namespace).WriteObject(writer, detail);
                writer.WriteEndElement();
            }
            writer.WriteEndElement();
        });

    static async Task Write(HttpContext context, int status, Action<XmlWriter> writeBody)
    {
        var output = new StringBuilder();
        using (var writer = XmlWriter.Create(output, new XmlWriterSettings { OmitXmlDeclaration = true }))
        {
            writer.WriteStartElement("s", "Envelope", Envelope);
            writer.WriteStartElement("s", "Body", Envelope);
            writeBody(writer);
            writer.WriteEndElement();
            writer.WriteEndElement();
        }
        context.Response.StatusCode = status;
        context.Response.ContentType = "text/xml; charset=utf-8";
        await context.Response.WriteAsync(output.ToString());
    }
}
