// Stand-in for Chilkat's Http, HttpRequest and HttpResponse classes (HTTP client), which can't be
// had here. Only the members LansaRix's Norvator.HttpComponent sets and calls, and the response members
// its error report shows; the work is handed on to System.Net's HttpWebRequest.
using System;
using System.IO;
using System.Net;
using System.Text;

namespace Chilkat {

    public class Http {
        private CookieContainer Cookies = new CookieContainer();

        public string Login { get; set; } = "";
        public string Password { get; set; } = "";
        /// <summary>Answer NTLM challenges with Login/Password as well as Basic ones.</summary>
        public bool NtlmAuth { get; set; }
        /// <summary>No events are raised by this stand-in.</summary>
        public bool EnableEvents { get; set; }
        /// <summary>Use the system's proxy setting (the http_proxy variables under Mono).</summary>
        public bool UseIEProxy { get; set; }
        public string ProxyDomain { get; set; } = "";
        public int ProxyPort { get; set; }
        public string ProxyLogin { get; set; } = "";
        public string ProxyPassword { get; set; } = "";
        /// <summary>Cookies are kept in this object's memory whatever the folder says.</summary>
        public string CookieDir { get; set; } = "";
        public bool SendCookies { get; set; }
        public bool SaveCookies { get; set; }
        /// <summary>Seconds; 0 keeps HttpWebRequest's own timeouts.</summary>
        public int ReadTimeout { get; set; }
        public string UserAgent { get; set; } = "";
        public string LastErrorText { get; private set; } = "";

        /// <summary>This stand-in has nothing to unlock.</summary>
        public bool UnlockComponent(string unlockCode) => true;

        /// <summary>
        /// Sends the request to host:port (over TLS when ssl is set). Any answer from the server,
        /// error statuses included, comes back as a response; null when none came.
        /// </summary>
        public HttpResponse SynchronousRequest(string domain, int port, bool ssl, HttpRequest request) {
            LastErrorText = "";
            try {
                var url = new UriBuilder(ssl ? "https" : "http", domain, port).Uri + request.Path.TrimStart('/');
                var web = (HttpWebRequest)WebRequest.Create(url);
                web.Method = request.Verb;
                web.UserAgent = UserAgent;
                if (ReadTimeout > 0) web.Timeout = web.ReadWriteTimeout = ReadTimeout * 1000;
                if (SendCookies || SaveCookies) web.CookieContainer = SendCookies ? Cookies : new CookieContainer();
                if (!string.IsNullOrEmpty(Login)) {
                    var credentials = new CredentialCache();
                    credentials.Add(web.RequestUri, "Basic", new NetworkCredential(Login, Password));
                    if (NtlmAuth) credentials.Add(web.RequestUri, "NTLM", new NetworkCredential(Login, Password));
                    web.Credentials = credentials;
                }
                if (UseIEProxy) web.Proxy = WebRequest.GetSystemWebProxy();
                else if (!string.IsNullOrEmpty(ProxyDomain)) {
                    web.Proxy = new WebProxy(ProxyDomain, ProxyPort);
                    if (!string.IsNullOrEmpty(ProxyLogin)) web.Proxy.Credentials = new NetworkCredential(ProxyLogin, ProxyPassword);
                } else web.Proxy = null;
                if (request.ContentType != null) {
                    web.ContentType = request.ContentType;
                    using (var body = web.GetRequestStream()) body.Write(request.Body, 0, request.Body.Length);
                }
                HttpWebResponse answer;
                try {
                    answer = (HttpWebResponse)web.GetResponse();
                } catch (WebException ex) when (ex.Response is HttpWebResponse) {
                    answer = (HttpWebResponse)ex.Response;
                }
                using (answer) {
                    if (SaveCookies && !SendCookies) Cookies.Add(answer.Cookies);
                    return new HttpResponse(answer);
                }
            } catch (Exception ex) {
                LastErrorText = ex.GetType().Name + ": " + ex.Message + (ex.GetBaseException() == ex ? "" : Environment.NewLine + ex.GetBaseException().Message);
                return null;
            }
        }

        /// <summary>Forgets the session's cookies.</summary>
        public void Dispose() { Cookies = new CookieContainer(); }
    }

    /// <summary>The path, method and body of one request; the server comes with SynchronousRequest.</summary>
    public class HttpRequest {
        internal string Path = "/";
        internal string Verb = "GET";
        internal string ContentType;
        internal byte[] Body = new byte[0];

        /// <summary>Takes the path and query of the URL.</summary>
        public void SetFromUrl(string url) { Path = new Uri(url).PathAndQuery; }

        public void UseGet() => Use("GET", null, "");
        public void UseHead() => Use("HEAD", null, "");
        public void UsePost() => Use("POST", "application/x-www-form-urlencoded", "");
        public void UsePut() => Use("PUT", "application/x-www-form-urlencoded", "");
        /// <summary>A multipart/form-data POST with no parts.</summary>
        public void UsePostMultipartForm() => Use("POST", "multipart/form-data; boundary=" + Boundary, "--" + Boundary + "--\r\n");
        /// <summary>An upload is sent as a multipart/form-data POST; this one carries no files.</summary>
        public void UseUpload() => UsePostMultipartForm();

        private const string Boundary = "------------------------BackEndFormBoundary";

        private void Use(string verb, string contentType, string body) {
            Verb = verb;
            ContentType = contentType;
            Body = Encoding.ASCII.GetBytes(body);
        }
    }

    public class HttpResponse {
        internal HttpResponse(HttpWebResponse answer) {
            StatusCode = (int)answer.StatusCode;
            StatusLine = "HTTP/" + answer.ProtocolVersion + " " + StatusCode + " " + answer.StatusDescription;
            var encoding = Encoding.UTF8;
            try { if (!string.IsNullOrEmpty(answer.CharacterSet)) encoding = Encoding.GetEncoding(answer.CharacterSet); } catch (ArgumentException) { }
            using (var reader = new StreamReader(answer.GetResponseStream(), encoding)) BodyStr = reader.ReadToEnd();
        }

        public int StatusCode { get; }
        public string StatusLine { get; }
        public string BodyStr { get; }
    }
}
