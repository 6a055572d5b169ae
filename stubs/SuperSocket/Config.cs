// Stand-in for SuperSocket's configuration classes: only the members Back end sets.
using System;
using System.Security.Cryptography.X509Certificates;

namespace SuperSocket.SocketBase.Config
{
    public class RootConfig
    {
        public IsolationMode Isolation { get; set; }
    }

    public class ServerConfig
    {
        public string Security { get; set; }
        public string Name { get; set; }
        /// <summary>"Any" listens on every interface; otherwise an address.</summary>
        public string Ip { get; set; }
        public int Port { get; set; }
        public string ServerType { get; set; }
        public string ServerTypeName { get; set; }
        public SocketMode Mode { get; set; }
        public int MaxConnectionNumber { get; set; } = 100;
        public string TextEncoding { get; set; }
        /// <summary>The largest message, in bytes, a session may send; 0 sets no limit.</summary>
        public int MaxRequestLength { get; set; }
        /// <summary>The server certificate, when Security is "tls".</summary>
        public CertificateConfig Certificate { get; set; }
    }

    /// <summary>A certificate from a file (path and password) or from the local machine's store
    /// (store name and thumbprint).</summary>
    public class CertificateConfig
    {
        public string FilePath { get; set; }
        public string Password { get; set; }
        public string StoreName { get; set; }
        public string Thumbprint { get; set; }

        internal X509Certificate2 Load()
        {
            if (!string.IsNullOrEmpty(FilePath))
                return new X509Certificate2(FilePath, Password);
            var store = new X509Store(StoreName, StoreLocation.LocalMachine);
            store.Open(OpenFlags.ReadOnly);
            try
            {
                var found = store.Certificates.Find(X509FindType.FindByThumbprint, Thumbprint ?? "", false);
                if (found.Count == 0)
                    throw new InvalidOperationException("certificate " + Thumbprint + " is not in store " + StoreName);
                return found[0];
            }
            finally { store.Close(); }
        }
    }
}
