// Stand-in for the transaction-data upload server that BDPAgent's ExportAgent posts to.
// The real server can't be had; this one listens on loopback and keeps what it receives.
// Routes, written from the agent's calls: POST {base}/authenticate answers {"TransId":n} with the
// number of transactions already received for that store; POST {base}/transaction stores a batch;
// GET {base}/help answers 200.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Text;
using System.Threading;
using System.Web.Script.Serialization;

namespace BDPExportServer
{
    public class ExportServer : IDisposable
    {
        private readonly HttpListener _listener = new HttpListener();
        private readonly Thread _thread;
        private readonly object _lock = new object();
        private readonly Dictionary<string, List<object>> _received = new Dictionary<string, List<object>>();

        /// <param name="baseUrl">the agent's export address, e.g. http://127.0.0.1:18731/ImportFrameworkWeb/transdata</param>
        public ExportServer(string baseUrl)
        {
            _listener.Prefixes.Add(baseUrl.TrimEnd('/') + "/");
            _listener.Start();
            _thread = new Thread(Serve) { IsBackground = true };
            _thread.Start();
        }

        /// <summary>Transactions received for a store, in order, as the agent sent them (deserialized JSON).</summary>
        public List<object> Received(string storeId)
        {
            lock (_lock)
            {
                List<object> list;
                return _received.TryGetValue(storeId ?? "", out list) ? new List<object>(list) : new List<object>();
            }
        }

        private void Serve()
        {
            while (_listener.IsListening)
            {
                HttpListenerContext ctx;
                try { ctx = _listener.GetContext(); }
                catch (Exception) { return; }
                try { Handle(ctx); }
                catch (Exception ex) { Reply(ctx, 500, ex.Message); }
            }
        }

        private void Handle(HttpListenerContext ctx)
        {
            var path = ctx.Request.Url.AbsolutePath.TrimEnd('/');
            var route = path.Substring(path.LastIndexOf('/') + 1);
            string body;
            using (var reader = new StreamReader(ctx.Request.InputStream, Encoding.UTF8))
                body = reader.ReadToEnd();
            var json = new JavaScriptSerializer();

            if (route == "help" && ctx.Request.HttpMethod == "GET")
            {
                Reply(ctx, 200, "POST authenticate, POST transaction");
            }
            else if (route == "authenticate" && ctx.Request.HttpMethod == "POST")
            {
                var auth = json.Deserialize<Dictionary<string, object>>(body);
                var storeId = auth.ContainsKey("StoreId") ? Convert.ToString(auth["StoreId"]) : "";
                Reply(ctx, 200, "{\"TransId\":" + Received(storeId).Count + "}");
            }
            else if (route == "transaction" && ctx.Request.HttpMethod == "POST")
            {
                var batch = json.Deserialize<Dictionary<string, object>>(body);
                var storeId = batch.ContainsKey("StoreId") ? Convert.ToString(batch["StoreId"]) : "";
                var transactions = json.DeserializeObject(Convert.ToString(batch["Transactions"])) as object[];
                if (transactions == null)
                {
                    Reply(ctx, 400, "Transactions is not a JSON array");
                    return;
                }
                lock (_lock)
                {
                    List<object> list;
                    if (!_received.TryGetValue(storeId, out list))
                        _received[storeId] = list = new List<object>();
                    list.AddRange(transactions);
                }
                Reply(ctx, 200, "{\"Received\":" + transactions.Length + "}");
            }
            else
            {
                Reply(ctx, 404, "no route " + ctx.Request.HttpMethod + " " + path);
            }
        }

        private static void Reply(HttpListenerContext ctx, int code, string text)
        {
            var bytes = Encoding.UTF8.GetBytes(text);
            ctx.Response.StatusCode = code;
            ctx.Response.ContentType = "application/json";
            ctx.Response.ContentLength64 = bytes.Length;
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
            ctx.Response.Close();
        }

        public void Dispose()
        {
            _listener.Close();
        }
    }
}
