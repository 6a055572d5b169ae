using RestSharp;
using System;
using System.Collections.Generic;
using System.Net;

namespace GALVONIA.WelraNor.Hermes.Cryptography.RubiconMasterKeyEstablishment
{
    /// <summary>
    /// A class representing the Rubicon REST interface used to
    /// establish the master key.
    /// </summary>
    internal class RubiconRest
    {
        private string _clientLocation = "";
        private DeviceInfo _deviceInfo;

        /// <summary>
        /// Function to initialize the transfer of PMS data and to setup all
        /// necessary objects.
        /// </summary>
        /// <param name="clientLocation">The name of the client vehicle.</param>
        internal bool Init(string clientLocation)
        {
            _clientLocation = clientLocation;

            int noKeyslots = 0;
            switch (DeviceInfo.deviceType)
            {
                case "SC":
                    noKeyslots = 1;
                    break;
                case "MSC":
                    noKeyslots = 5;
                    break;
                default:
                    break;
            }

            if (noKeyslots > 0)
            {
                Slots = new Slot[noKeyslots];
                for (int i = 0; i < noKeyslots; i++)
                {
                    Slots[i] = new Slot(this, i);
                }
            }
            return true;
        }

        /// <summary>
        /// gets the device information from SC/MSC
        /// </summary>
        internal DeviceInfo DeviceInfo
        {
            get
            {
                if (_deviceInfo == null)
                {
                    RestClient client = CreateRestClient(false);
                    RestRequest request = new RestRequest("device", Method.GET);
                    request.RequestFormat = DataFormat.Json;
                    IRestResponse<DeviceInfo> response = client.Execute<DeviceInfo>(request);
                    if (response.ResponseStatus == ResponseStatus.Completed)
                    {
                        _deviceInfo = response.Data;
                    }
                    else
                    {
                        throw new InvalidOperationException("Failed to retrieve device information from " + _clientLocation, response.ErrorException);
                    }
                }
                return _deviceInfo;
            }
        }

        /// <summary>
        /// Gets the list of Slots on the SC/MSC.
        /// </summary>
        internal IList<Slot> Slots { get; private set; }

        /// <summary>
        /// Uploads the given data to the SC/MSC and returns the
        /// response.
        /// </summary>
        /// <param name="data">The data to upload.</param>
        /// <param name="remotePath">The remote file.</param>
        /// <returns>The response of the file upload.</returns>
        internal PutStringResult PutString(string data, string remotePath)
        {
            var webClient = new WebClient { Credentials = new NetworkCredential("admin", "<device-password>") };

            PutStringResult putfileresult;
            var result = webClient.UploadString(CreateAuthURL() + "files/" + remotePath, "PUT", data);
            putfileresult = Newtonsoft.Json.JsonConvert.DeserializeObject<PutStringResult>(result);

            return putfileresult;
        }

        /// <summary>
        /// Creates a RESTful client with or without authentication
        /// </summary>
        /// <param name="auth">Whether to create an authenticated client.</param>
        /// <returns>The newly created client.</returns>
        internal RestClient CreateRestClient(bool auth)
        {
            RestClient restClient = null;

            if (auth)
            {
                restClient = new RestClient(CreateAuthURL());

                restClient.Authenticator = new DigestAuthenticator("admin", "<device-password>");
            }
            else
            {
                restClient = new RestClient("http://" + _clientLocation + "/api/v1/");
            }

            return restClient;
        }

        /// <summary>
        /// Creates the URL to the authentication hierarchy.
        /// </summary>
        /// <returns>The URL string.</returns>
        private string CreateAuthURL()
        {
            return "http://" + _clientLocation + "/api/v1/auth/";
        }
    }
}
