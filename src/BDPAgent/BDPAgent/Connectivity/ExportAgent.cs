/*
 * Uploads the local transaction log to the export server in batches on a five-second timer. Start
 * authenticates once and starts the timer. Each tick runs ProceedWithExport unless an export is
 * already running: it reads the lines the server has not yet accepted, posts them as one JSON
 * array, and on HTTP 200 appends the new line count to the batch-id file. All state is static and
 * shared, including the store id, the session fields and Result, which TransProcessor reads.
 */
using System;
using System.Text.RegularExpressions;
using System.Timers;
using BDPAgent.TransactionModel;
using PriraRex.BDPInterface;
using PriraRex.AgentServiceInterface;

namespace BDPAgent.Connectivity
{
    public class ExportAgent : MarshalByRefObject, IAgentManager
    {
        /// <summary>
        /// The configuration key, when present, replaces the built-in export address.
        /// </summary>
        static readonly string BaseUrl = System.Configuration.ConfigurationManager.AppSettings["BDPAgent.ExportUrl"] ?? "https://export.example/ImportFrameworkWeb/transdata";
        /// <summary>
        /// Milliseconds between export ticks.
        /// </summary>
        const int UploadInterval = 5000;
        const string Protocol = "BDP";
        const int Version = 1;

        static Timer _timer;
        /// <summary>
        /// Set while an export runs, so a tick that arrives during that export returns at once
        /// instead of sending the same lines a second time.
        /// </summary>
        static bool _busy;

        public static string StoreId { get; set; }

        /// <summary>
        /// Outcome of whichever request ran last, authentication or upload; it is null until the
        /// first request.
        /// </summary>
        public static NetworkResult Result { get; private set; }
        static string Session { get; set; }
        /// <summary>
        /// Number parsed from the authentication response and sent as TransId with every batch.
        /// </summary>
        static int StartWithBatchId { get; set; }

        public static void Start()
        {
            // The outcome of this first attempt is ignored; each tick authenticates again whenever
            // Session is null or empty.
            SendAuthenticationRequest(StoreId);

            _timer = new Timer(UploadInterval);
            _timer.Elapsed += TimerElapsed;
            _timer.Start();
        }

        public void StartProcessing()
        {
            Start();
        }

        public void StopProcessing()
        {
            // Stops further ticks only; an export that is already running finishes.
            _timer?.Stop();
        }

        public void SetStoreId(string storeId)
        {
            StoreId = storeId;
        }

        /// <summary>
        /// A null lease keeps this remoted object alive for as long as its application domain
        /// lives.
        /// </summary>
        public override object InitializeLifetimeService()
        {
            return null;
        }

        static void ProceedWithExport()
        {
            // The && calls SendAuthenticationRequest only when Session is null or empty, and the
            // pass stops only when that call fails.
            if (string.IsNullOrEmpty(Session) && !SendAuthenticationRequest(StoreId)) // rely on short-circuit eval
            {
                return;
            }

            var batchIdRecords = TransLogManager.ReadBatchIdRecords();

            int batchId = 0;

            if (batchIdRecords.Count > 0)
            {
                batchId = batchIdRecords[batchIdRecords.Count - 1];
            }

            var transactions = TransLogManager.ReadLineRange(batchId);

            if (transactions.Count == 0)
            {
                return;
            }

            // Each log line is already a JSON object, so joining the lines with commas inside
            // brackets gives a JSON array.
            var transactionsPayload = $"[{string.Join(",", transactions)}]";

            if (SendTransactions(transactionsPayload, StartWithBatchId))
            {
                // In the example this records 40 + 3 = 43. On any other code nothing is recorded,
                // and the same lines are sent again on the next tick.
                TransLogManager.AddBatchIdRecord(batchId + transactions.Count);
            }
        }

        private static void TimerElapsed(object sender, ElapsedEventArgs args)
        {
            if (_busy) return;

            _busy = true;
            try
            {
                ProceedWithExport();
            }
            finally
            {
                // Cleared in finally, so an exception thrown by one export does not block the
                // later ticks.
                _busy = false;
            }
        }

        #region Http methods

        static bool SendAuthenticationRequest(string storeId)
        {
            var url = $"{BaseUrl}/{"authenticate"}";

            var authenticationBody = new AuthenticationBody
            {
                Protocol = Protocol,
                StoreId = storeId,
                Version = Version
            };
            var json = JsonSerializer.SerializeToJson(authenticationBody);

            var webClient = new WebClient(url, WebClient.RequestType.Post, json);
            var response = webClient.Submit();
            Result = webClient.HttpResult;

            // Takes the digits after "TransId": in the response text. With no match,
            // authentication counts as failed and the session fields stay unchanged.
            var r = new Regex("\"TransId\":(\\d+)");
            var m = r.Match(response);

            if (!m.Success)
            {
                return false;
            }

            Session = string.Empty;
            StartWithBatchId = Convert.ToInt32(m.Groups[1].Value);
            return true;
        }

        static bool SendTransactions(string payload, int transId)
        {
            var url = $"{BaseUrl}/{"transaction"}";
            var batchRequestBody = new BatchRequestBody
            {
                Dob = DateTime.Now,
                Protocol = Protocol,
                StoreId = StoreId,
                Transactions = payload,
                TransId = transId,
                Version = Version
            };
            var json = JsonSerializer.SerializeToJson(batchRequestBody);

            var webClient = new WebClient(url, WebClient.RequestType.Post, json);
            webClient.Submit();
            Result = webClient.HttpResult;
            // Only exactly 200 counts as success; any other 2xx code leaves the batch unrecorded.
            return Result.Code == 200;
        }

        #endregion

        #region Other web service commands

        public static NetworkResult PostTestRequest()
        {
            // A plain GET to the help path. Its result goes back to the caller and does not change
            // Result.
            var url = $"{BaseUrl}/{"help"}";

            var webClient = new WebClient(url, WebClient.RequestType.Get);
            webClient.Submit();
            return webClient.HttpResult;
        }

        #endregion
    }
}
