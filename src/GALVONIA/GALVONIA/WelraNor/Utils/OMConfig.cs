/*
 * Holds connection settings for serial, radio and Ethernet communication. Every constructor goes
 * through Init, which stores the COM port, machine name, server port and baud rate, defaulting to
 * "Com1", port 25000 and 115200 baud. Init also hooks the two change monitors, so their Modified
 * events are re-raised as MaintenanceModeChanged and AckNackFilterEnabledChanged with this config
 * as sender. Other settings keep their field defaults until set, and IsValid checks the enable
 * flags and the COM port for consistency.
 */
using System;
using System.Net;
using GALVONIA.Utils;

namespace GALVONIA.WelraNor.Utils
{
    class OMConfig
    {
        public OMConfig()
        {
            this.Init("Com1", Environment.MachineName, 25000, GALVONIA_BaudRate.Bd_115200);
        }
        
        public OMConfig(string machineName)
        {
            this.Init("Com1", machineName, 25000, GALVONIA_BaudRate.Bd_115200);
        }

        internal static bool IsUnitTest { get; set; }

        public OMConfig(string comPort, string machineName)
        {
            this.Init(comPort, machineName, 25000, GALVONIA_BaudRate.Bd_115200);
        }

        public OMConfig(string comPort, string machineName, int serverPort, GALVONIA_BaudRate baudRate)
        {
            this.Init(comPort, machineName, serverPort, baudRate);
        }

        void Init(string comPort, string machineName, int serverPort, GALVONIA_BaudRate baudRate)
        {
            _comPort = comPort;
            // Goes through the property setter, so a machine name with non-ASCII characters makes
            // every constructor throw FormatException.
            this.MachineName = machineName;
            _serverPort = serverPort;
            _baudRate = baudRate;
            // Field initializers run before the constructor body, so both monitors exist by the
            // time their events are hooked here.
            _maintenanceMode.Modified += new ObjectChangeMonitor<bool>.ModifiedDelegate(_maintenanceMode_Modified);
            _ackNackFilterEnabled.Modified += new ObjectChangeMonitor<bool>.ModifiedDelegate(_ackNackFilterEnabled_Modified);
        }

        public IPAddress LocalIpAddress
        {
            get { return _localIpAddress; }
            set { _localIpAddress = value; }
        }

        public bool EnableEthernet
        {
            get { return _enableEthernet; }
            set { _enableEthernet = value; }
        }

        public bool EnableRadio
        {
            get { return _enableRadio; }
            set { _enableRadio = value; }
        }

        public bool EnableOmb4
        {
            get;
            set;
        }

        public int RadioPort
        {
            get { return this._radioPort; }
            set { this._radioPort = value; }
        }

        public bool EnableOm7SecureMSR
        {
            get;
            set;
        }

        public string ComPort
        {
            get { return _comPort; }
            set { _comPort = value; }
        }

        public string MachineName
        {
            get { return _machineName; }
            set
            {
                var mname = value;

                // Any char above 0x7F is rejected. A null value fails on mname.Length with
                // NullReferenceException before anything is stored.
                for (int i = 0; i < mname.Length; ++i)
                {
                    int c = mname[i];
                    if (c > 0x7F || c < 0x00)
                        throw new FormatException("Hostname can only consist of ASCII characters\n Erroneus MachineName : " + value);
                }


                _machineName = value;
            }
        }

        public int ServerPort
        {
            get { return _serverPort; }
            set { _serverPort = value; }
        }

        public GALVONIA_BaudRate BaudRate
        {
            get { return _baudRate; }
            set { _baudRate = value; }
        }

        public double EventTimeout
        {
            get { return _eventTimeout; }
            set { _eventTimeout = value; }
        }
        
        internal bool MaintenanceMode
        {
            // Reads and writes go through the monitor; whether a write raises
            // MaintenanceModeChanged is decided by ObjectChangeMonitor.
            get { return _maintenanceMode.Value; }
            set
            {
                _maintenanceMode.Value = value;
            }
        }

        /// <summary>
        /// oldVal and newVal are passed on unchanged, and the event is raised only if someone has
        /// subscribed.
        /// </summary>
        void _maintenanceMode_Modified(object sender, object oldVal, object newVal) 
        {
            if (MaintenanceModeChanged != null)
            {
                MaintenanceModeChanged(this, oldVal, newVal);
            }
        }

        internal event ObjectChangeMonitor<bool>.ModifiedDelegate MaintenanceModeChanged;

        internal bool AckNackFilterEnabled
        {
            // Backed by a monitor that starts as true, so the filter is on until it is switched
            // off.
            get { return _ackNackFilterEnabled.Value; }
            set
            {
                _ackNackFilterEnabled.Value = value;
            }
        }

        void _ackNackFilterEnabled_Modified(object sender, object oldVal, object newVal)
        {
            if (AckNackFilterEnabledChanged != null)
            {
                AckNackFilterEnabledChanged(this, oldVal, newVal);
            }
        }

        internal event ObjectChangeMonitor<bool>.ModifiedDelegate AckNackFilterEnabledChanged;

        /// <summary>
        /// Returns false with a cause when radio is enabled with an empty COM port, or when none of
        /// radio, Ethernet and Omb4 is enabled. If both checks fail, the second cause overwrites
        /// the first. The COM port check compares against the empty string only.
        /// </summary>
        internal bool IsValid(out string cause)
        {
            bool result = true;
            cause = "";
            if (EnableRadio == true && ComPort == "")
            {
                result = false;
                cause = "If .EnableRade is true also a .ComPort must be provided.";
            }
	            
            if (EnableRadio == false && EnableEthernet == false && EnableOmb4==false)
            {
                result = false;
                cause = ".EnableRadio or .EnableEthernet or .EnableGalvoniaNetwork175 must be true.";
            }
            return result;
        }

        /// <summary>
        /// 10 * 1000 = 10000. The other defaults are radio port 24999, local address IPAddress.Any,
        /// Ethernet and radio enabled, and EnableOmb4 and EnableOm7SecureMSR false.
        /// </summary>
        double _eventTimeout = 10 * 1000;
        int _radioPort = 24999;
        IPAddress _localIpAddress = IPAddress.Any;
        string _comPort;
        string _machineName;
        int _serverPort;
        GALVONIA_BaudRate _baudRate;
        ObjectChangeMonitor<bool> _maintenanceMode = new ObjectChangeMonitor<bool>(false);
        ObjectChangeMonitor<bool> _ackNackFilterEnabled = new ObjectChangeMonitor<bool>(true);
        bool _enableEthernet = true;
        bool _enableRadio = true;
    }
}
