/*
 * Wraps one key slot of the SC/MSC REST interface used for master key establishment. A Slot takes
 * its authenticated client from its parent RubiconRest, fetches the pre-master-secret exchange
 * parameters for its slot ID, and uploads a pre-master secret wrapped in PMS, which turns the
 * secret into an uppercase hex string. Both calls report failures in the result's error field
 * instead of throwing.
 */
using Newtonsoft.Json;
using GALVONIA.WelraNor.Hermes.Cryptography.Crypto;
using RestSharp;

namespace GALVONIA.WelraNor.Hermes.Cryptography.RubiconMasterKeyEstablishment
{
    /// <summary>
    /// A convienent wrapper around the PreMasterSecret of format:
    /// <pre>
    /// "PreMasterSecret": {
    ///    "type": "string",
    ///    "description": "This represents the calculated pre-master secret. Ex. \"0302cb242babfb2e1911de027585a96b...6f9c06491eeb4b68c86184593e5183edd\""
    /// }
    /// </pre>
    /// </summary>
    internal class PMS
    {
        internal PMS(SecureByteArray val)
        {
            System.Text.StringBuilder sb = new System.Text.StringBuilder();

            for (int i = 0; i < val.Length; i++)
            {
                // Each byte becomes two uppercase hex digits, so bytes 0x03 0xAB become "03AB".
                sb.Append(val.GetByte(i).ToString("X2"));
            }
            encPMS = sb.ToString();
            // Empties the builder once the string is taken, leaving the hex only in encPMS.
            sb.Remove(0, sb.Length);
        }
        public string encPMS { get; private set; }
    }

    internal class PutPmsResult
    {
        public string error { get; set; }
    }

    internal class Slot
    {
        internal Slot(RubiconRest parent, int slotID)
        {
            Parent = parent;
            // Slot IDs are the zero-based indexes assigned by RubiconRest.Init and go into the URL
            // path.
            SlotID = slotID;
        }

        protected RubiconRest Parent { get; private set; }
        public int SlotID { get; private set; }

        /// <summary>
        /// gets the key establishment paramters for this slot
        /// </summary>
        /// <param name="rA">The random data to be used via PRF to establish the master key.</param>
        /// <returns>A class containing the key exchange parameters.</returns>
        public PMSExchangeParameters GetPmsExchangeParameters(string rA, string remotePubPath, string remotePubMD5)
        {
            // Authenticated client rooted at the auth URL, so the relative request path resolves
            // under api/v1/auth/.
            RestClient client = Parent.CreateRestClient(true);
            RestRequest request = new RestRequest("slots/{id}/PmsExchangeParameters", Method.GET);
            request.AddUrlSegment("id", SlotID.ToString());
            request.AddParameter("rA", rA);
            request.AddParameter("remotePubPath", remotePubPath);
            request.AddParameter("remotePubMD5", remotePubMD5);
            request.RequestFormat = DataFormat.Json;

            IRestResponse<PMSExchangeParameters> response = client.Execute<PMSExchangeParameters>(request);
            // On a transport failure, a missing body, or a status of 300 or more without a server
            // error text, the error field is filled with the response status name plus, if
            // present, the error message and raw content. This path always returns a non-null
            // object. Example: a completed 404 with no error text yields error "Completed".
            if (response.ResponseStatus != ResponseStatus.Completed || response.Data == null
                || ((int)response.StatusCode >= 300 && response.Data.error == null))
            {
                if (response.Data == null)
                {
                    response.Data = new PMSExchangeParameters();
                }
                response.Data.error = response.ResponseStatus.ToString();
                if (response.ErrorMessage != null)
                {
                    response.Data.error += ": " + response.ErrorMessage + "\ncontent=" + response.Content;
                }
            }
            return response.Data;
        }

        /// <summary>
        /// Puts the given PreMasterSecret to the given slot
        /// </summary>
        /// <param name="pms">The PMS to put</param>
        /// <returns>The resulting master key</returns>
        public PutPmsResult PutPreMasterSecret(SecureByteArray pms)
        {
            RestClient client = Parent.CreateRestClient(true);
            RestRequest request = new RestRequest("slots/{id}/PreMasterSecret", Method.PUT);
            request.AddUrlSegment("id", SlotID.ToString());
            request.RequestFormat = DataFormat.Json;
            // The body is the PMS wrapper, so the secret is sent as hex in encPMS.
            request.AddBody(new PMS(pms));

            IRestResponse<PutPmsResult> response = client.Execute<PutPmsResult>(request);
            // A completed response below 300 is returned as is, even when Data is null; a status
            // of 300 or more keeps the server's error text if one was parsed.
            if (response.ResponseStatus != ResponseStatus.Completed
                || ((int)response.StatusCode >= 300 && (response.Data == null || response.Data.error == null)))
            {
                if (response.Data == null)
                {
                    response.Data = new PutPmsResult();
                }
                response.Data.error = response.ResponseStatus.ToString();
                if (response.ErrorMessage != null)
                {
                    response.Data.error += ": " + response.ErrorMessage + "\ncontent=" + response.Content;
                }
            }
            return response.Data;
        }
    }
}
