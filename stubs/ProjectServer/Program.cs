// STAND-IN, not the real server: a plain HTTP endpoint on 127.0.0.1 that answers, as SOAP 1.1,
// the few web-service calls the example and the tests make through the proxies in the test
// assembly (queueWS.QueueSystem and wsProject.Project). It keeps in memory the projects that
// QueueCreateProject sends (the ProjectDataSet XML as sent) and the job each was queued under,
// reports that job's state through GetJobCompletionState, and returns the kept projects from
// ReadProjectList and one of them from ReadProject. Any other call gets a SOAP fault.
// Usage: ProjectServer <port>
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Xml.Linq;

static class Program
{
    static readonly XNamespace Soap = "http://schemas.xmlsoap.org/soap/envelope/";
    static readonly XNamespace Diffgram = "urn:schemas-microsoft-com:xml-diffgram-v1";

    // The project as sent: the children of its <dataset> element (schema and diffgram), by PROJ_UID.
    static readonly Dictionary<Guid, List<XElement>> Projects = new Dictionary<Guid, List<XElement>>();
    static readonly Dictionary<Guid, string> Jobs = new Dictionary<Guid, string>();

    static void Main(string[] args)
    {
        int port = args.Length > 0 ? int.Parse(args[0]) : 8088;
        var listener = new HttpListener();
        listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
        listener.Start();
        Console.WriteLine("Project server stand-in listening on http://127.0.0.1:" + port + "/");
        while (true)
        {
            var context = listener.GetContext();
            try { Handle(context); }
            catch (Exception e) { Console.Error.WriteLine(e); }
            finally { context.Response.Close(); }
        }
    }

    static void Handle(HttpListenerContext context)
    {
        if (context.Request.HttpMethod != "POST")
        {
            Write(context.Response, 200, "text/plain", "project server stand-in");
            return;
        }
        string text;
        using (var reader = new StreamReader(context.Request.InputStream, Encoding.UTF8)) text = reader.ReadToEnd();
        XElement call = XDocument.Parse(text).Root.Element(Soap + "Body").Elements().First();
        XNamespace ns = call.Name.Namespace;
        string name = call.Name.LocalName;
        var results = new List<XElement>();
        lock (Projects)
        {
            switch (name)
            {
                case "QueueCreateProject":
                    List<XElement> dataset = call.Element(ns + "dataset").Elements().Select(e => new XElement(e)).ToList();
                    Guid projectUid = Guid.Parse(dataset.Descendants().First(e => e.Name.LocalName == "PROJ_UID").Value);
                    Projects[projectUid] = dataset;
                    Jobs[Guid.Parse(call.Element(ns + "jobUid").Value)] = "Success";
                    break;
                case "GetJobCompletionState":
                    string state;
                    Jobs.TryGetValue(Guid.Parse(call.Element(ns + "jobUID").Value), out state);
                    results.Add(new XElement(ns + "GetJobCompletionStateResult", state ?? "Unknown"));
                    results.Add(new XElement(ns + "errorString", ""));
                    break;
                case "ReadProjectList":
                    results.Add(new XElement(ns + "ReadProjectListResult", ProjectList()));
                    break;
                case "ReadProject":
                    List<XElement> kept;
                    if (!Projects.TryGetValue(Guid.Parse(call.Element(ns + "projectUid").Value), out kept))
                    {
                        Fault(context.Response, "No project with that PROJ_UID.");
                        return;
                    }
                    results.Add(new XElement(ns + "ReadProjectResult", kept.Select(e => new XElement(e))));
                    break;
                default:
                    Fault(context.Response, "The stand-in does not answer " + name + ".");
                    return;
            }
        }
        var envelope = new XElement(Soap + "Envelope", new XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName),
            new XElement(Soap + "Body", new XElement(ns + (name + "Response"), results)));
        Write(context.Response, 200, "text/xml; charset=utf-8", "<?xml version=\"1.0\" encoding=\"utf-8\"?>" + envelope.ToString(SaveOptions.DisableFormatting));
    }

    // The schema of the first kept project and one diffgram holding the Project rows of all of them.
    static IEnumerable<XElement> ProjectList()
    {
        if (Projects.Count == 0) yield break;
        List<XElement> first = Projects.Values.First();
        XElement schema = first.FirstOrDefault(e => e.Name.LocalName == "schema");
        if (schema != null) yield return new XElement(schema);
        XElement dataSet = first.First(e => e.Name == Diffgram + "diffgram").Elements().First();
        var rows = Projects.Values.SelectMany(p => p.First(e => e.Name == Diffgram + "diffgram").Elements().First()
            .Elements().Where(e => e.Name.LocalName == "Project")).Select(e => new XElement(e));
        yield return new XElement(Diffgram + "diffgram", new XAttribute(XNamespace.Xmlns + "diffgr", Diffgram.NamespaceName),
            new XElement(dataSet.Name, dataSet.Attributes().Where(a => a.IsNamespaceDeclaration), rows));
    }

    static void Fault(HttpListenerResponse response, string message)
    {
        var envelope = new XElement(Soap + "Envelope", new XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName),
            new XElement(Soap + "Body", new XElement(Soap + "Fault",
                new XElement("faultcode", "soap:Server"), new XElement("faultstring", message))));
        Write(response, 500, "text/xml; charset=utf-8", "<?xml version=\"1.0\" encoding=\"utf-8\"?>" + envelope.ToString(SaveOptions.DisableFormatting));
    }

    static void Write(HttpListenerResponse response, int status, string contentType, string body)
    {
        byte[] bytes = Encoding.UTF8.GetBytes(body);
        response.StatusCode = status;
        response.ContentType = contentType;
        response.ContentLength64 = bytes.Length;
        response.OutputStream.Write(bytes, 0, bytes.Length);
    }
}
