// Stand-in for the vendor's web services, for running LordeTra where they can't be reached.
// It stands in for the e-mail service (EmailService.SendEmail), for the subscription service
// (Subscriptions.GetDaysLeft and StartFreePremTrial) and for the web site that the internet
// connectivity check asks. The subscription part stands in for a licence server and always
// refuses: no days left, no state subscription, no trial.
//
// Run: dotnet run --file stubs/server/server.cs -- PORT OUTBOXDIR
// and start the program with http_proxy=http://127.0.0.1:PORT, so that every request reaches
// this server with its full address. It prints "listening on 127.0.0.1:PORT" when ready (PORT 0
// takes a free port and prints it). Any GET answers 200; each mail is written as a file in
// OUTBOXDIR. Speaks SOAP 1.1 in the namespaces of com/belvirio/*/Reference.vb.
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Xml;

const string EmailNs = "http://www.belvirio.com/belvirio/jigarosoftware/";
const string SubscriptionsNs = "http://www.belvirio.com/belvirio/jigarosoftware/LordeTraPrem/";
const string SoapNs = "http://schemas.xmlsoap.org/soap/envelope/";

if (args.Length < 2 || !int.TryParse(args[0], out int port))
{
    Console.Error.WriteLine("usage: server PORT OUTBOXDIR");
    return 2;
}
string outbox = Path.GetFullPath(args[1]);
Directory.CreateDirectory(outbox);
int mailCount = 0;

var listener = new TcpListener(IPAddress.Loopback, port);
listener.Start();
Console.WriteLine($"listening on 127.0.0.1:{((IPEndPoint)listener.LocalEndpoint).Port}");

while (true)
{
    TcpClient client = await listener.AcceptTcpClientAsync();
    _ = Task.Run(() => Serve(client));
}

async Task Serve(TcpClient client)
{
    using (client)
    {
        try
        {
            NetworkStream stream = client.GetStream();
            while (true)
            {
                string? requestLine = await ReadLine(stream);
                if (string.IsNullOrEmpty(requestLine)) return;
                var headers = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
                string? line;
                while (!string.IsNullOrEmpty(line = await ReadLine(stream)))
                {
                    int colon = line.IndexOf(':');
                    if (colon > 0) headers[line[..colon].Trim()] = line[(colon + 1)..].Trim();
                }
                string[] parts = requestLine.Split(' ');
                string method = parts[0];

                if (headers.TryGetValue("Expect", out string? expect) && expect.Equals("100-continue", StringComparison.OrdinalIgnoreCase))
                    await stream.WriteAsync(Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue\r\n\r\n"));
                byte[] body = await ReadBody(stream, headers);

                int status;
                string contentType;
                string answer;
                if (method == "POST")
                {
                    (status, answer) = Soap(body);
                    contentType = "text/xml; charset=utf-8";
                }
                else
                {
                    status = 200;
                    contentType = "text/html; charset=utf-8";
                    answer = "<html><body>OK</body></html>";
                }
                byte[] payload = Encoding.UTF8.GetBytes(answer);
                bool close = headers.TryGetValue("Connection", out string? conn) && conn.Equals("close", StringComparison.OrdinalIgnoreCase)
                    || headers.TryGetValue("Proxy-Connection", out string? pconn) && pconn.Equals("close", StringComparison.OrdinalIgnoreCase);
                string head = $"HTTP/1.1 {status} {(status == 200 ? "OK" : "Internal Server Error")}\r\n" +
                              $"Content-Type: {contentType}\r\nContent-Length: {(method == "HEAD" ? 0 : payload.Length)}\r\n" +
                              $"Connection: {(close ? "close" : "keep-alive")}\r\n\r\n";
                await stream.WriteAsync(Encoding.ASCII.GetBytes(head));
                if (method != "HEAD") await stream.WriteAsync(payload);
                await stream.FlushAsync();
                if (close) return;
            }
        }
        catch (IOException) { }
        catch (Exception ex) { Console.Error.WriteLine(ex.Message); }
    }
}

(int, string) Soap(byte[] body)
{
    XmlElement? op;
    try
    {
        var doc = new XmlDocument();
        doc.LoadXml(Encoding.UTF8.GetString(body));
        var ns = new XmlNamespaceManager(doc.NameTable);
        ns.AddNamespace("soap", SoapNs);
        op = doc.SelectSingleNode("/soap:Envelope/soap:Body/*", ns) as XmlElement;
    }
    catch (XmlException ex)
    {
        return (500, Fault("soap:Client", ex.Message));
    }
    if (op == null) return (500, Fault("soap:Client", "No operation in the SOAP body"));

    switch (op.NamespaceURI, op.LocalName)
    {
        case (EmailNs, "SendEmail"):
        {
            XmlElement? info = Child(op, "Info");
            string subject = Text(info, "Subject");
            var mail = new StringBuilder();
            mail.Append("Subject: ").Append(subject).Append('\n');
            mail.Append("Sender: ").Append(Text(info, "Sender")).Append('\n');
            mail.Append("Recipient: ").Append(Text(info, "Recipient")).Append('\n');
            mail.Append("Reply-To: ").Append(Text(info, "ReplyTo")).Append('\n');
            mail.Append('\n').Append(Text(info, "Body")).Append('\n');
            int n = Interlocked.Increment(ref mailCount);
            string file = Path.Combine(outbox, $"{DateTime.Now:yyyyMMdd-HHmmss}-{Environment.ProcessId}-{n:D3}.txt");
            File.WriteAllText(file, mail.ToString());
            string result = subject.StartsWith("Error report", StringComparison.Ordinal)
                ? "Error report has been sent"
                : "Your Email has been sent";
            return (200, Envelope($"<SendEmailResponse xmlns=\"{EmailNs}\"><SendEmailResult>{Esc(result)}</SendEmailResult></SendEmailResponse>"));
        }
        case (SubscriptionsNs, "GetDaysLeft"):
            return (200, Refusal("GetDaysLeft", Child(op, "PremiumUser"), "Refresh Failed"));
        case (SubscriptionsNs, "StartFreePremTrial"):
            return (200, Refusal("StartFreePremTrial", Child(op, "PremiumUser"), "Invalid Login Information"));
        default:
            return (500, Fault("soap:Client", $"Unknown operation {op.NamespaceURI}{op.LocalName}"));
    }
}

// The client copies the returned PremiumUser over the one it passed (a ByRef parameter), so the
// answer carries the user back with no days left, no state subscription and the refusal.
string Refusal(string operation, XmlElement? user, string msg) =>
    Envelope($"<{operation}Response xmlns=\"{SubscriptionsNs}\"><PremiumUser>" +
             $"<HDSN>{Esc(Text(user, "HDSN"))}</HDSN><UserName>{Esc(Text(user, "UserName"))}</UserName>" +
             $"<DaysLeft>0</DaysLeft><StateMessage>None</StateMessage><Msg>{Esc(msg)}</Msg>" +
             $"</PremiumUser></{operation}Response>");

string Envelope(string content) =>
    "<?xml version=\"1.0\" encoding=\"utf-8\"?>" +
    $"<soap:Envelope xmlns:soap=\"{SoapNs}\" xmlns:xsi=\"http://www.w3.org/2001/XMLSchema-instance\" xmlns:xsd=\"http://www.w3.org/2001/XMLSchema\">" +
    $"<soap:Body>{content}</soap:Body></soap:Envelope>";

string Fault(string code, string message) =>
    Envelope($"<soap:Fault><faultcode>{code}</faultcode><faultstring>{Esc(message)}</faultstring></soap:Fault>");

static XmlElement? Child(XmlElement? parent, string name) =>
    parent?.ChildNodes.OfType<XmlElement>().FirstOrDefault(e => e.LocalName == name);

static string Text(XmlElement? parent, string name) => Child(parent, name)?.InnerText ?? "";

static string Esc(string s) => System.Security.SecurityElement.Escape(s) ?? "";

static async Task<string?> ReadLine(Stream stream)
{
    var bytes = new List<byte>();
    var one = new byte[1];
    while (true)
    {
        int n = await stream.ReadAsync(one);
        if (n == 0) return bytes.Count == 0 ? null : Encoding.ASCII.GetString(bytes.ToArray());
        if (one[0] == '\n') break;
        if (one[0] != '\r') bytes.Add(one[0]);
    }
    return Encoding.ASCII.GetString(bytes.ToArray());
}

static async Task<byte[]> ReadBody(Stream stream, Dictionary<string, string> headers)
{
    var body = new MemoryStream();
    if (headers.TryGetValue("Transfer-Encoding", out string? te) && te.Contains("chunked", StringComparison.OrdinalIgnoreCase))
    {
        while (true)
        {
            string sizeLine = await ReadLine(stream) ?? "0";
            int size = Convert.ToInt32(sizeLine.Split(';')[0].Trim(), 16);
            if (size == 0)
            {
                while (!string.IsNullOrEmpty(await ReadLine(stream))) { }
                break;
            }
            await CopyExactly(stream, body, size);
            await ReadLine(stream);
        }
    }
    else if (headers.TryGetValue("Content-Length", out string? cl) && int.TryParse(cl, out int length))
    {
        await CopyExactly(stream, body, length);
    }
    return body.ToArray();
}

static async Task CopyExactly(Stream from, Stream to, int count)
{
    var buffer = new byte[8192];
    while (count > 0)
    {
        int n = await from.ReadAsync(buffer.AsMemory(0, Math.Min(buffer.Length, count)));
        if (n == 0) throw new IOException("connection closed");
        await to.WriteAsync(buffer.AsMemory(0, n));
        count -= n;
    }
}
