/*
 * Wraps an IOMComm connection for classic devices. It re-raises each of that connection's five
 * events with the proxy as sender and keeps a static table of devices keyed by serial, built from
 * power-on telegrams. An incoming telegram may first create or replace a table entry, then stamps
 * the receive time of a known device, then goes on to subscribers. Sends pass straight through
 * without hooks. The table is shared by all instances and guarded by locking it; the Devices
 * property hands out copies.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices.Classic.Commands;
using GALVONIA.WelraNor.Devices;
namespace GALVONIA.WelraNor.CMC.Service.Proxy
{
    internal class OMCommProxy : IOMComm, IStartable, IDisposable
    {
        // Keep track of devices available
        internal class ClassicDeviceInfo
        {
            /// <summary>
            /// Read from byte 2 of the power-on telegram data.
            /// </summary>
            public GALVONIADeviceType deviceType;
            public int snr;

            public DateTime lastTelegramTime;

            public PowerOnInstruction powerOnData;
        }

        /// <summary>
        /// Static and shared; only qualifying power-on telegrams create entries, and only Reset
        /// removes them.
        /// </summary>
        private static Dictionary<int, ClassicDeviceInfo> _devices = new Dictionary<int, ClassicDeviceInfo>();

        private IOMComm _comm;

        private bool _disposed;

        public OMCommProxy(IOMComm comm)
        {
            _comm = comm;
            _comm.Connected += new EventHandler(_comm_Connected);
            _comm.ConnectingStateChanged += new ConnectingEventHandler(_comm_ConnectingStateChanged);
            _comm.ConnectionLost += new EventHandler(_comm_ConnectionLost);
            _comm.ErrorProvider += new EventHandler<ErrorProviderEventArgs>(_comm_ErrorProvider);
            _comm.ReceivedTelegram += new EventHandler<ReceivedTelegramEventArgs>(_comm_ReceivedTelegram);

            // Each proxy holds one service reference until Dispose(bool) releases it once, on
            // either dispose or finalization.
            CMCService.Instance.AddRef();
        }

        ~OMCommProxy()
        {
            Dispose(false);
        }

        public void Dispose()
        {
            Dispose(true);
            GC.SuppressFinalize(this);
        }

        protected virtual void Dispose(bool disposing)
        {
            if (!_disposed)
            {
                if (disposing)
                {
                    // Disposal is passed on only if the inner connection is disposable; otherwise
                    // _comm is kept.
                    if (_comm is IDisposable)
                    {
                        ((IDisposable)_comm).Dispose();
                        _comm = null;
                    }
                }

                CMCService.Instance.Release();

                _disposed = true;
            }
        }

        // Monitor incoming telegrams (from devices)
        private void _comm_ReceivedTelegram(object sender, ReceivedTelegramEventArgs e)
        {
            ITelegramType0 tele;
            tele = e.Telegram as ITelegramType0;
            // Only type-0 telegrams can carry a power-on; any other telegram skips straight to the
            // time stamp.
            if (tele != null)
            {
                if (tele.Instruction == Type0_Instruction.GALVONIA_POWER_ON_INSTR)
                {
                    // Both conditions must hold. A power-on whose byte 1 is 0xff, or whose data is
                    // exactly five bytes, is not recorded, though it still updates the time stamp
                    // and is forwarded.
                    if (tele.TelegramData[1] != 0xff && tele.TelegramData.Length != 5) // know it or is is not PowerOn caused by a userprog command (PowerOn:Hotstart)
                    {
                        ClassicDeviceInfo di;
                        di = new ClassicDeviceInfo();
                        di.deviceType = (GALVONIADeviceType)tele.TelegramData[2];
                        di.snr = e.Telegram.SerialNumber;

                        di.powerOnData = new PowerOnInstruction();
                        di.powerOnData.Parse(tele);

                        lock (_devices)
                        {
                            // A new power-on replaces the whole entry, leaving lastTelegramTime at
                            // its default until the stamp below sets it.
                            if (_devices.ContainsKey(e.Telegram.SerialNumber))
                            {
                                _devices[e.Telegram.SerialNumber] = di;
                            }
                            else
                            {
                                _devices.Add(e.Telegram.SerialNumber, di);
                            }
                        }
                    }
                }
            }

            lock (_devices)
            {                
                // Telegrams from unknown serials are forwarded but not tracked.
                if (_devices.ContainsKey(e.Telegram.SerialNumber))
                {
                    _devices[e.Telegram.SerialNumber].lastTelegramTime = DateTime.Now;
                }
            }

            if (ReceivedTelegram != null)
            {
                // Subscribers get this proxy as sender; with no subscriber the telegram is dropped
                // after tracking.
                ReceivedTelegram(this, e);
            }        
        }

        private void _comm_ErrorProvider(object sender, ErrorProviderEventArgs e)
        {
            if (ErrorProvider != null)
            {
                ErrorProvider(this, e);
            }
        }

        private void _comm_ConnectionLost(object sender, EventArgs e)
        {
            if (ConnectionLost != null)
            {
                ConnectionLost(this, e);
            }
        }

        private void _comm_Connected(object sender, EventArgs e)
        {
            if (Connected != null)
            {
                Connected(this, e);
            }
        }

        private void _comm_ConnectingStateChanged(object sender, ConnectingEventArgs e)
        {
            if (ConnectingStateChanged != null)
            {
                ConnectingStateChanged(this, e);
            }
        }

        // Implementation of IOMComm
        public event EventHandler Connected;
        public event ConnectingEventHandler ConnectingStateChanged;
        public event EventHandler ConnectionLost;
        public event EventHandler<ErrorProviderEventArgs> ErrorProvider;
        /// <summary>
        /// Each telegram goes straight to the inner connection, with no hook or routing.
        /// </summary>
        public void Send(ITelegram tele)
        {
            _comm.Send(tele);
        }
        public event EventHandler<ReceivedTelegramEventArgs> ReceivedTelegram;


        public static Dictionary<int, ClassicDeviceInfo> Devices
        {
            get
            {
                lock (_devices)
                {
                    // Shallow copy taken under the lock so callers can enumerate it freely; the
                    // info objects are still shared.
                    return new Dictionary<int, ClassicDeviceInfo>(_devices);
                }
            }
        }

        internal static void Reset()
        {
            lock (_devices)
            {
                // Clears every classic device at once; proxies and their event subscriptions are
                // untouched.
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
    }
}
