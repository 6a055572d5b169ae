// Stand-in for SQL Server's WMI management objects: this host has no SQL Server service and no
// SQL Server WMI provider, so the computer lists no services and no instances, and a lookup by
// name finds nothing (Nothing), as the real collections answer for a name they don't hold.
using System;
using System.Collections.Generic;

namespace Microsoft.SqlServer.Management.Smo.Wmi
{
    public enum ServiceState { Unknown = 0, Stopped = 1, StartPending = 2, StopPending = 3, Running = 4, ContinuePending = 5, PausePending = 6, Paused = 7 }

    public enum ProviderArchitecture { Default = 0, Use32bit = 32, Use64bit = 64 }

    public class WmiConnectionInfo
    {
        public ProviderArchitecture ProviderArchitecture { get; set; }
    }

    /// <summary>A collection looked up by name; a name it doesn't hold gives null.</summary>
    public class WmiCollection<T> : IEnumerable<T> where T : class
    {
        private readonly Dictionary<string, T> _items = new Dictionary<string, T>(StringComparer.OrdinalIgnoreCase);

        public T this[string name]
        {
            get { T item; return _items.TryGetValue(name, out item) ? item : null; }
        }

        public int Count { get { return _items.Count; } }

        public IEnumerator<T> GetEnumerator() { return _items.Values.GetEnumerator(); }
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class ServiceCollection : WmiCollection<Service> { }
    public class ServerInstanceCollection : WmiCollection<ServerInstance> { }
    public class ServerProtocolCollection : WmiCollection<ServerProtocol> { }
    public class ServerIPAddressCollection : WmiCollection<ServerIPAddress> { }
    public class IPAddressPropertyCollection : WmiCollection<IPAddressProperty> { }

    public class ManagedComputer
    {
        private readonly ServiceCollection _services = new ServiceCollection();
        private readonly ServerInstanceCollection _instances = new ServerInstanceCollection();

        public ManagedComputer()
        {
            Name = Environment.MachineName;
            ConnectionSettings = new WmiConnectionInfo();
        }

        public string Name { get; private set; }
        public WmiConnectionInfo ConnectionSettings { get; private set; }
        /// <summary>The SQL Server services of this host: none.</summary>
        public ServiceCollection Services { get { return _services; } }
        /// <summary>The SQL Server instances of this host: none.</summary>
        public ServerInstanceCollection ServerInstances { get { return _instances; } }
    }

    public class Service
    {
        internal Service() { }
        public string Name { get; internal set; }
        public ServiceState ServiceState { get; internal set; }
        public void Start() { throw new InvalidOperationException("No SQL Server service on this host."); }
        public void Stop() { throw new InvalidOperationException("No SQL Server service on this host."); }
        public void Refresh() { }
    }

    public class ServerInstance
    {
        internal ServerInstance() { ServerProtocols = new ServerProtocolCollection(); }
        public ServerProtocolCollection ServerProtocols { get; private set; }
    }

    public class ServerProtocol
    {
        internal ServerProtocol() { IPAddresses = new ServerIPAddressCollection(); }
        public bool IsEnabled { get; set; }
        public ServerIPAddressCollection IPAddresses { get; private set; }
        public void Alter() { throw new InvalidOperationException("No SQL Server WMI provider on this host."); }
    }

    public class ServerIPAddress
    {
        internal ServerIPAddress() { IPAddressProperties = new IPAddressPropertyCollection(); }
        public IPAddressPropertyCollection IPAddressProperties { get; private set; }
    }

    public class IPAddressProperty
    {
        internal IPAddressProperty() { }
        public object Value { get; set; }
    }
}
