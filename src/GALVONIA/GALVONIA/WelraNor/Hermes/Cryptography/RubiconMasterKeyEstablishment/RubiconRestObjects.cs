using RestSharp;

namespace GALVONIA.WelraNor.Hermes.Cryptography.RubiconMasterKeyEstablishment
{
    internal class DigestAuthenticator : RestSharp.Authenticators.IAuthenticator
    {
        private readonly string _user;
        private readonly string _pass;

        public DigestAuthenticator(string user, string pass)
        {
            _user = user;
            _pass = pass;
        }

        public void Authenticate(IRestClient client, IRestRequest request)
        {
            request.Credentials = new System.Net.NetworkCredential(_user, _pass);
        }
    }

    /// <summary>
    /// Represents the device information privided by the SC/MSC.
    /// </summary>
    internal class DeviceInfo
    {
        /// <summary>
        /// Gets or sets the host name of the SC/MSC.
        /// </summary>
        public string hostName { get; set; }

        /// <summary>
        /// Gets or sets the firmware version of the SC/MSC
        /// </summary>
        public string firmwareVersion { get; set; }

        /// <summary>
        /// Gets or sets the type of the SC/MSC, either "SC" or "MSC".
        /// </summary>
        public string deviceType { get; set; }

        /// <summary>
        /// Gets or sets the name of the SC/MSC (OEM Name).
        /// </summary>
        public string name { get; set; }
    }

    /// <summary>
    /// Class representing the result of a PutString call.
    /// </summary>
    internal class PutStringResult
    {
        /// <summary>
        /// Gets or sets the filename.
        /// </summary>
        public string name { get; set; }

        /// <summary>
        /// Gets or sets the file size.
        /// </summary>
        public long size { get; set; }

        /// <summary>
        /// Gets or sets the file's MD5 hash.
        /// </summary>
        public string md5Hash { get; set; }

        /// <summary>
        /// Gets or sets the available space in the data storage this file was put into.
        /// </summary>
        public long spaceAvailable { get; set; }

        /// <summary>
        /// Gets or sets the used space in the data storage this file was put into.
        /// </summary>
        public long spaceUsed { get; set; }

        /// <summary>
        /// Gets or sets the error message in case the put failed.
        /// </summary>
        public string error { get; set; }
    }
}
