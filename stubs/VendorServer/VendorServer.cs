// Stands in for the maker's licence / subscription / update server, which can't be had.
// A tiny HTTP server on 127.0.0.1 that always refuses: POST .../deactivate answers
// {"Success":false,"ResultText":<reason>}; POST .../SubscriptionService.asmx answers a SOAP fault. Start: mono VendorServer.exe [port] (default 18080);
// tests start it in-process with new Server(port).Start(). Further endpoints go into Routes,
// keyed by HTTP method and the last segment of the path.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Text;
using System.Threading;
using Newtonsoft.Json;

namespace VendorServer
{
    public class Server : IDisposable
    {
        public const int DefaultPort = 18080;

        // What a handler answers: the content type and the body.
        public class Reply
        {
            public string ContentType = "application/json";
            public string Body;
            public int Status = 200;
        }

        public static readonly Dictionary<string, Func<HttpListenerRequest, Reply>> Routes =
            new Dictionary<string, Func<HttpListenerRequest, Reply>>(StringComparer.OrdinalIgnoreCase)
            {
                { "POST deactivate", Deactivate },
                { "POST SubscriptionService.asmx", GetExpiryDate },
                { "GET CheckForUpdates", LiveUpdate.Check },
            };

        private readonly HttpListener listener = new HttpListener();

        public Server(int port)
        {
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
        }

        public void Start()
        {
            listener.Start();
            new Thread(Listen) { IsBackground = true }.Start();
        }

        public void Dispose()
        {
            listener.Close();
        }

        private void Listen()
        {
            while (listener.IsListening)
            {
                HttpListenerContext context;
                try { context = listener.GetContext(); }
                catch (HttpListenerException) { return; }
                catch (ObjectDisposedException) { return; }
                catch (InvalidOperationException) { return; }
                try { Answer(context); }
                catch (ObjectDisposedException) { } // the listener has already answered a malformed request
            }
        }

        private static void Answer(HttpListenerContext context)
        {
            var request = context.Request;
            var segments = request.Url.AbsolutePath.TrimEnd('/').Split('/');
            Func<HttpListenerRequest, Reply> handler;
            var reply = Routes.TryGetValue(request.HttpMethod + " " + segments[segments.Length - 1], out handler)
                ? handler(request)
                : new Reply { Status = 404, ContentType = "text/plain", Body = "Not found: " + request.HttpMethod + " " + request.Url.AbsolutePath };
            var bytes = Encoding.UTF8.GetBytes(reply.Body);
            context.Response.StatusCode = reply.Status;
            context.Response.ContentType = reply.ContentType + "; charset=utf-8";
            context.Response.ContentLength64 = bytes.Length;
            context.Response.OutputStream.Write(bytes, 0, bytes.Length);
            context.Response.Close();
        }

        // The fields of an application/x-www-form-urlencoded body.
        public static Dictionary<string, string> ReadForm(HttpListenerRequest request)
        {
            var form = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            string body;
            using (var reader = new StreamReader(request.InputStream, request.ContentEncoding))
                body = reader.ReadToEnd();
            foreach (var pair in body.Split(new[] { '&' }, StringSplitOptions.RemoveEmptyEntries))
            {
                var parts = pair.Split(new[] { '=' }, 2);
                form[Unescape(parts[0])] = parts.Length > 1 ? Unescape(parts[1]) : "";
            }
            return form;
        }

        private static string Unescape(string text)
        {
            return Uri.UnescapeDataString(text.Replace('+', ' '));
        }

        private static Reply Deactivate(HttpListenerRequest request)
        {
            var form = ReadForm(request);
            string serial;
            form.TryGetValue("SerialNumber", out serial);
            return new Reply
            {
                Body = JsonConvert.SerializeObject(new
                {
                    Success = false,
                    ResultText = "Deactivation refused: this licence server deactivates no licence, serial number '"
                        + serial + "' stays on this machine."
                })
            };
        }

        // The subscription service's GetExpiryDate (SOAP 1.1): always a SOAP fault, so no
        // subscription date is ever given.
        private static Reply GetExpiryDate(HttpListenerRequest request)
        {
            return new Reply
            {
                Status = 500,
                ContentType = "text/xml",
                Body = "<?xml version=\"1.0\" encoding=\"utf-8\"?><soap:Envelope xmlns:soap=\"http://schemas.xmlsoap.org/soap/envelope/\">"
                    + "<soap:Body><soap:Fault><faultcode>soap:Server</faultcode><faultstring>Subscription refused: this server confirms no subscription."
                    + "</faultstring></soap:Fault></soap:Body></soap:Envelope>"
            };
        }

        public static void Main(string[] args)
        {
            var port = args.Length > 0 ? int.Parse(args[0]) : DefaultPort;
            if (args.Length > 1) LiveUpdate.NewestBuild = args[1];
            var server = new Server(port);
            server.Start();
            Console.WriteLine("VendorServer stand-in listening on http://127.0.0.1:" + port + "/");
            Thread.Sleep(Timeout.Infinite);
        }
    }
}
