/*
 * Wraps an IHermesComm connection so a central service can watch traffic, inject blocks and hook
 * the route of each device serial number. Each incoming batch first updates a static device table
 * from power-on and power-off events. It then records this proxy as the route for the sender and
 * passes through an optional junction for that serial, which can swallow the batch before Received
 * is raised. Outgoing Send calls pass through the same junction. The static Inject methods look up
 * the recorded route: device-bound blocks go straight to the inner connection and skip junctions,
 * while host-bound ones replay the receive path.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net;

using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.CMC.Service.Proxy
{
    internal class HermesCommProxy : IHermesComm, IDisposable, IStartable
    {
        /// <summary>
        /// Latest known state of one device; a power-on replaces it as a whole, which resets
        /// lastPowerOffTime to null.
        /// </summary>
        public class HermesDeviceInfo
        {
            public int snr;

            public DateTime lastTelegramTime;
            public DateTime? lastPowerOffTime;

            public DeviceEVENTSolPowerOn powerOnData;
        }

        /// <summary>
        /// Return true to let the batch continue on its normal route, or false to swallow it.
        /// </summary>
        public delegate bool RouteJunction(int deviceId, bool outgoing, IEnumerable<RawCommandBlock> commandBlocks);

        // Keep track of devices available
        private static Dictionary<int, HermesDeviceInfo> _devices = new Dictionary<int, HermesDeviceInfo>();
        /// <summary>
        /// Maps a serial to the proxy that last received from that device; only incoming traffic
        /// fills it, and every Inject call needs it.
        /// </summary>
        private static Dictionary<int, HermesCommProxy> _teleRoute = new Dictionary<int, HermesCommProxy>();

        /// <summary>
        /// Holds at most one junction per serial; installing a new one replaces the previous one.
        /// </summary>
        private static Dictionary<int, RouteJunction> _junctions = new Dictionary<int, RouteJunction>();

        private IHermesComm _comm;
        private bool _disposed;

        public HermesCommProxy(IHermesComm comm)
        {
            _comm = comm;
            _comm.Received += new EventHandler<CommandBlocksReceivedEventArgs>(_comm_Received);

            // Paired with Release in Dispose(bool), which runs once whether reached from Dispose
            // or from the finalizer.
            CMCService.Instance.AddRef();
        }

        ~HermesCommProxy()
        {
            Dispose(false);
        }

        public void Dispose()
        {
            // Removes routes that point at this proxy, so later injections for those serials throw
            // in FindCommProxyForSNR. Keys are collected first because a dictionary cannot change
            // while it is enumerated. The finalizer path skips this step.
            lock (_teleRoute)
            {
                List<int> lst;
                lst = new List<int>();
                foreach (KeyValuePair<int, HermesCommProxy> pair in _teleRoute)
                {
                    if (pair.Value == this)
                    {
                        lst.Add(pair.Key);
                    }
                }
                foreach (int i in lst)
                {
                    _teleRoute.Remove(i);
                }
            }

            Dispose(true);
            GC.SuppressFinalize(this);
        }

        protected virtual void Dispose(bool disposing)
        {
            if (!_disposed)
            {
                // The inner connection is disposed only on an explicit Dispose; the finalizer path
                // only releases the service reference.
                if (disposing)
                {
                    if (_comm != null)
                    {
                        _comm.Dispose();
                        _comm = null;
                    }
                }

                CMCService.Instance.Release();

                _disposed = true;
            }
        }

        // Monitor incoming telegrams (from devices)
        private void _comm_Received(object sender, CommandBlocksReceivedEventArgs e)
        {
            // Device table updates run before the time stamp below, so a power-on in this batch
            // creates the entry that then gets stamped.
            foreach (RawCommandBlock cmd in e.CommandBlocks)
            {
                if (cmd.ServiceId == 0 && cmd.Address == 0)
                {
                    ProcessDeviceServiceCommandBlock(e.SourceId, cmd);
                }
            }

            lock (_devices)
            {
                if (_devices.ContainsKey(e.SourceId))
                {
                    _devices[e.SourceId].lastTelegramTime = DateTime.Now;
                }
            }

            lock (_teleRoute)
            {
                // Every received batch rebinds the serial to this proxy, so a device that moves to
                // another connection is routed through the newest one.
                _teleRoute[e.SourceId] = this;
            }

            lock (_junctions)
            {
                // The junction runs while _junctions is locked. A junction that calls
                // InstallJunction or UninstallJunction on the same thread still works, because the
                // lock is reentrant.
                if (_junctions.ContainsKey(e.SourceId) && !_junctions[e.SourceId](e.SourceId, false, e.CommandBlocks))
                {
                    return;
                }
            }

            // It it doesn't hook into the route, just forward the packet
            if (Received != null)
            {
                // The sender passed on is this proxy, not the inner connection; injected host
                // blocks reach this method with a null sender but are re-raised the same way.
                Received(this, e);
            }
        }

        private static void ProcessDeviceServiceCommandBlock(int snr, RawCommandBlock cmd)
        {
            // Data byte 0 selects the event; other service-0 blocks only pass through.
            if (cmd.Data[0] == 0x01) // TELEGRAM_TYPE_HERMES_EVENT_POWER_ON
            {
                HermesDeviceInfo di;
                di = new HermesDeviceInfo();
                di.snr = snr;

                di.powerOnData = new DeviceEVENTSolPowerOn();
                di.powerOnData.Parse(new CommandBlock(cmd));

                lock (_devices)
                {
                    // A repeated power-on overwrites the earlier entry.
                    if (_devices.ContainsKey(snr))
                    {
                        _devices[snr] = di;
                    }
                    else
                    {
                        _devices.Add(snr, di);
                    }
                }
            }
            else if (cmd.Data[0] == 0x03 && cmd.Data[1] == 0x00) // TELEGRAM_TYPE_DEVICE - DEVICE_STATUS_POWEROFF
            {
                lock (_devices)
                {
                    // A power-off only stamps a device already known from a power-on.
                    if (_devices.ContainsKey(snr))
                    {
                        _devices[snr].lastPowerOffTime = DateTime.Now;
                    }
                }
            }
        }

        // Implementation of IHermesComm
        public event EventHandler<CommandBlocksReceivedEventArgs> Received;

        public void Send(int receiverId, IEnumerable<RawCommandBlock> commandBlocks)
        {
            // hook into outgoing commands
            lock (_junctions)
            {
                // Outgoing batches pass the same junction with outgoing set to true; false drops
                // the send.
                if (_junctions.ContainsKey(receiverId) && !_junctions[receiverId](receiverId, true, commandBlocks))
                {
                    return;
                }
            }

            // if we don't hook into the route, just forward the packet
            _comm.Send(receiverId, commandBlocks);
        }

        private static HermesCommProxy FindCommProxyForSNR(int snr)
        {
            lock (_teleRoute)
            {
                if (!_teleRoute.ContainsKey(snr))
                {
                    // Thrown when no batch from this serial has been received on a proxy that is
                    // still routed; UpdateThread turns this into an Exception status.
                    throw new Exception("Cannot find HermesCommProxy for SNR " + snr);
                }

                return _teleRoute[snr];
            }
        }

        public static void InjectCommandBlockForDevice(int receiverId, RawCommandBlock commandBlock)
        {
            InjectCommandBlocksForDevice(receiverId, new RawCommandBlock[] { commandBlock });
        }

        public static void InjectCommandBlocksForDevice(int receiverId, IEnumerable<RawCommandBlock> commandBlocks)
        {
            // Calls the inner connection directly, so neither junctions nor this proxy's Send see
            // injected blocks.
            FindCommProxyForSNR(receiverId)._comm.Send(receiverId, commandBlocks);
        }

        public static void InjectCommandBlockForHost(int sourceId, RawCommandBlock commandBlock)
        {
            InjectCommandBlocksForHost(sourceId, new RawCommandBlock[] { commandBlock });
        }

        public static void InjectCommandBlocksForHost(int sourceId, IEnumerable<RawCommandBlock> commandBlocks)
        {
            // Replays the whole receive path, so the device table, the route and the junction all
            // apply as they do for real traffic.
            FindCommProxyForSNR(sourceId)._comm_Received(null, new CommandBlocksReceivedEventArgs(sourceId, commandBlocks));
        }

        public static void InstallJunction(int snr, RouteJunction junction)
        {
            lock (_junctions)
            {
                _junctions[snr] = junction;
            }
        }

        public static void UninstallJunction(int snr)
        {
            lock (_junctions)
            {
                _junctions.Remove(snr);
            }
        }

        public static Dictionary<int, HermesDeviceInfo> Devices
        {
            get
            {
                lock (_devices)
                {
                    // Returns a copy taken under the lock so callers can enumerate it freely; the
                    // info objects themselves are shared.
                    return new Dictionary<int, HermesDeviceInfo>(_devices);
                }
            }
        }

        internal static void Reset()
        {
            // Clears only the device table; routes and junctions stay.
            lock (_devices)
            {
                _devices.Clear();
            }
        }

        public void Start()
        {
            // Start is passed on only when the inner connection supports it.
            if (_comm is IStartable)
            {
                ((IStartable)_comm).Start();
            }
        }

        IPAddress IHermesComm.GetIPAddress(int receiverId)
        {
            return _comm.GetIPAddress(receiverId);
        }
    }
}
