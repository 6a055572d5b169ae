// Stand-in for the Global Payments payment app's local JSON API, the app that drives the card reader
// beside the till; the app and its reader can't be had here. It listens on 127.0.0.1 and answers what
// CapaDatosProcesos's GlobalPaymentsGateway sends (its address is the gateway row's Servidor, "host:port"):
//   GET  /v1/getVersion          the app's version
//   GET  /v1/createTransaction   a new transaction id, pending until a payment or refund uses it
//   POST /v1/payment             {amount (cents), transactionId, currencyCode, ...}: the card presented
//                                approves it; the answer carries result 100, the transaction number
//                                (yyMMdd and a counter) and the card data of the transaction
//   POST /v1/refund              {amount, transactionId, transactionNumber}: refunds up to what is left of
//                                the sale with that number; otherwise result 105 (declined)
//   POST /v1/cancelTransaction   {transactionId}: cancels a pending transaction
// A request with an unknown or used transaction id, or an amount that is not positive, is answered
// 400 with {errCode, errDescription}. Written from the gateway's client code and PasarelasModel's models.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Net;
using System.Text;
using System.Threading;
using Newtonsoft.Json.Linq;

namespace GlobalPaymentsAppStandIn
{
    public sealed class GlobalPaymentsApp : IDisposable
    {
        public const string Version = "GlobalPaymentsApp stand-in 1.0";
        const string Terminal = "STANDIN1";
        const string CardMasked = "************0019";

        sealed class Sale { public int Amount; public int Refunded; }

        readonly HttpListener listener = new HttpListener();
        readonly Thread worker;
        readonly HashSet<string> pending = new HashSet<string>();
        readonly Dictionary<string, Sale> sales = new Dictionary<string, Sale>();
        int counter;

        /// <summary>Address to give the gateway ("host:port", its Servidor).</summary>
        public string Server { get; }

        /// <summary>Bodies of the requests received, in order ("METHOD path body").</summary>
        public List<string> Requests { get; } = new List<string>();

        public GlobalPaymentsApp(int port)
        {
            Server = "127.0.0.1:" + port;
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
            listener.Start();
            worker = new Thread(Serve) { IsBackground = true };
            worker.Start();
        }

        void Serve()
        {
            while (listener.IsListening)
            {
                HttpListenerContext ctx;
                try { ctx = listener.GetContext(); }
                catch (HttpListenerException) { return; }
                catch (ObjectDisposedException) { return; }
                int status = 200;
                JObject answer;
                try
                {
                    string body;
                    using (var r = new StreamReader(ctx.Request.InputStream, Encoding.UTF8)) body = r.ReadToEnd();
                    lock (sales)
                    {
                        Requests.Add(ctx.Request.HttpMethod + " " + ctx.Request.Url.AbsolutePath + " " + body);
                        answer = Answer(ctx.Request.HttpMethod, ctx.Request.Url.AbsolutePath, body, ref status);
                    }
                }
                catch (Exception ex)
                {
                    status = 500;
                    answer = Error(99, ex.Message);
                }
                var bytes = Encoding.UTF8.GetBytes(answer.ToString());
                ctx.Response.StatusCode = status;
                ctx.Response.ContentType = "application/json; charset=utf-8";
                ctx.Response.ContentLength64 = bytes.Length;
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
                ctx.Response.Close();
            }
        }

        static JObject Error(int code, string text) => new JObject { ["errCode"] = code, ["errDescription"] = text };

        JObject Answer(string method, string path, string body, ref int status)
        {
            JObject request = string.IsNullOrWhiteSpace(body) ? new JObject() : JObject.Parse(body);
            switch (method + " " + path)
            {
                case "GET /v1/getVersion":
                    return new JObject { ["version"] = Version };
                case "GET /v1/createTransaction":
                    {
                        string id = Guid.NewGuid().ToString("N");
                        pending.Add(id);
                        return new JObject { ["transactionId"] = id };
                    }
                case "POST /v1/cancelTransaction":
                    {
                        string id = (string)request["transactionId"] ?? "";
                        if (!pending.Remove(id)) { status = 400; return Error(2, "Transacción desconocida: " + id); }
                        return new JObject { ["transactionId"] = id, ["state"] = "CANCELLED" };
                    }
                case "POST /v1/payment":
                case "POST /v1/refund":
                    {
                        string id = (string)request["transactionId"] ?? "";
                        int amount = (int?)request["amount"] ?? 0;
                        if (!pending.Contains(id)) { status = 400; return Error(2, "Transacción desconocida o ya usada: " + id); }
                        if (amount <= 0) { status = 400; return Error(3, "Importe no válido: " + amount); }
                        pending.Remove(id);
                        bool refund = path == "/v1/refund";
                        if (refund)
                        {
                            string original = (string)request["transactionNumber"] ?? "";
                            if (!sales.TryGetValue(original, out Sale sale) || sale.Amount - sale.Refunded < amount)
                                return Result(id, amount, "REFUND", (string)request["currencyCode"], 105, null);
                            sale.Refunded += amount;
                        }
                        counter++;
                        string number = DateTime.Now.ToString("yyMMdd", CultureInfo.InvariantCulture) + counter.ToString("D6", CultureInfo.InvariantCulture);
                        if (!refund) sales[number] = new Sale { Amount = amount };
                        return Result(id, amount, refund ? "REFUND" : "SALE", (string)request["currencyCode"], 100, number);
                    }
                default:
                    status = 404;
                    return Error(1, "Ruta desconocida: " + method + " " + path);
            }
        }

        JObject Result(string id, int amount, string type, string currency, int result, string number)
        {
            bool approved = result == 100;
            return new JObject
            {
                ["amount"] = amount,
                ["transactionId"] = id,
                ["transactionType"] = type,
                ["result"] = result,
                ["status"] = approved ? 0 : result,
                ["currencyCode"] = currency ?? "EUR",
                ["transactionNumber"] = number ?? "",
                ["paymentApp"] = "comercia",
                ["additionalData"] = new JObject
                {
                    ["transactionData"] = new JObject
                    {
                        ["type"] = type,
                        ["card"] = CardMasked,
                        ["terminal"] = Terminal,
                        ["transactionDate"] = DateTime.Now.ToString("s", CultureInfo.InvariantCulture),
                        ["state"] = approved ? "APPROVED" : "DECLINED",
                        ["result"] = approved ? "APROBADA" : "DENEGADA",
                        ["responseCode"] = approved ? "00" : "05",
                        ["authorizationNumber"] = approved ? (counter % 1000000).ToString("D6", CultureInfo.InvariantCulture) : "",
                        ["cardType"] = "DEBIT",
                        ["appId"] = "A0000000031010",
                        ["appLabel"] = "VISA DEBIT",
                        ["isContactless"] = true,
                        ["isPinAuthenticated"] = false,
                        ["capturedMode"] = 7
                    }
                }
            };
        }

        public void Dispose()
        {
            listener.Close();
        }
    }
}
