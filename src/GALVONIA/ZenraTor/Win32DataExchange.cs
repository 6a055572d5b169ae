/*
 * COM-visible object through which a Win32 host talks to the comm layer. Send passes host XML to
 * an OCXCommXMLandConnection, and XML coming back is raised through OnReceivedData until
 * DisconnectAll is called. Received Hermes command blocks are reported as base64 events. A
 * power-on block first clears that device's pending output. For SOL devices it may also answer
 * with a start-session command, unless the session repeats the current one. Outgoing Hermes data
 * is queued per device serial number in the static HermesDeviceDataManager. It is sent once a
 * queue reaches 236 bytes or when TransmitHermesData is called. The device state is static, shared
 * by all instances, and cleared by each constructor.
 */
using System;
using System.Collections.Generic;
using System.Collections;
using GALVONIA.WelraNor.Utils;
using System.Runtime.InteropServices;
using GALVONIA.WelraNor.Utils.Hermes;
using System.Windows.Forms;
using NLog;
using GALVONIA.WelraNor.Hermes.Commands;

namespace ZenraTor
{
	/// <summary>
	/// Per-device state: the queue of outgoing command blocks and the session of the last accepted
	/// power-on.
	/// </summary>
	internal class HermesDeviceData
	{
		#region static
		#endregion

		#region public
		private Queue<RawCommandBlock> _outData=new Queue<RawCommandBlock>();
		private int _currentSessionId;
		private bool _sessionStarted = false;

		/// <summary>
		/// Returns false only when a session is already running with the same id. For example, 5
		/// gives true, 5 again gives false, and 7 then gives true and becomes current.
		/// </summary>
		public bool StartSession(int sessionId)
		{
			if (_sessionStarted)
			{
				if (sessionId == _currentSessionId)
					return false;
			}
			_sessionStarted = true;
			_currentSessionId = sessionId;

			return true;
		}

		internal IEnumerable<RawCommandBlock> ClearOutCmds()
		{
			// The queue is copied before it is cleared, so the returned list stays valid after the
			// queue is emptied.
			List<RawCommandBlock> ret = new List<RawCommandBlock>(_outData);
			_outData.Clear();
			return ret;
		}

		internal void AddOutBlock(RawCommandBlock rawCommandBlock)
		{
			_outData.Enqueue(rawCommandBlock);
		}

		internal int GetOutBufferSize()
		{
			int result = 0;
			foreach (RawCommandBlock b in _outData)
				result += b.Data.Count + 4;
			return result;
		}
		#endregion

	}

	internal class HermesDeviceDataManager
	{
		#region static
		/// <summary>
		/// Static and not locked, so every instance and thread sees the same device table.
		/// </summary>
		private static Dictionary<int, HermesDeviceData> _devices = new Dictionary<int, HermesDeviceData>();

		public static void Clear()
		{
			_devices.Clear();
		}

		public static IEnumerable<RawCommandBlock> ClearOutCmds(int serialNo)
		{
			HermesDeviceData ddata = GetDeviceData(serialNo);
			return ddata.ClearOutCmds();
		}

		/// <summary>
		/// Creates an entry on first access for any serial number, so ClearOutCmds never returns
		/// null.
		/// </summary>
		public static HermesDeviceData GetDeviceData(int serialNo)
		{
			HermesDeviceData ddata;
			if (!_devices.TryGetValue(serialNo, out ddata))
			{
				ddata = new HermesDeviceData();
				_devices.Add(serialNo, ddata);
			}
			return ddata;
		}
		#endregion
	}

    [Guid("326ED295-EE3A-4680-ABBA-F4EE72408614")]
	[ClassInterface(ClassInterfaceType.None)]
	[ProgId("ZenraTor.Win32DataExchange")]
    [ComSourceInterfaces(typeof(ZenraTor.IReceivedData))]
    public class Win32DataExchange
		: IWin32DataExchange
	{
		private static NLog.Logger _logger = NLog.LogManager.GetLogger("Win32DataExchange");

		private OCXCommXMLandConnection _ocxComm;
		/// <summary>
		/// Starts true and is only set to false by DisconnectAll.
		/// </summary>
		private bool _isConnected=true;
        
        public Win32DataExchange()
		{
			HermesDeviceDataManager.Clear();

			_ocxComm = new OCXCommXMLandConnection();
			_ocxComm.SendDataToHost +=new SendDataToHostEventHandler(CCWServer_SendDataToHost);
			_ocxComm.Received += new EventHandler<CommandBlocksReceivedEventArgs>(HermesComm_Received);
		}

		public void DisconnectAll()
		{
			_logger.Info("Win32DataExchange.DisconnectAll()");

			// Takes the same lock as CCWServer_SendDataToHost, so no XML is raised to the host
			// while the connection is being torn down. Afterwards _ocxComm is null, and methods
			// that use it must not be called.
			System.Threading.Monitor.Enter(this);
			
			_isConnected=false;

			_ocxComm.SendDataToHost -=new SendDataToHostEventHandler(CCWServer_SendDataToHost);
			_ocxComm.Dispose();
			_ocxComm = null;

			System.Threading.Monitor.Exit(this);
		}
		
		/// <summary>
		/// Runs under the instance lock. An exception from the host's handler is logged and shown
		/// in a message box instead of being rethrown.
		/// </summary>
		private void CCWServer_SendDataToHost(string strData)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if(_isConnected)
					if(OnReceivedData!=null)
						OnReceivedData(strData);
			}
			catch(Exception ex)
			{
				var msg = "_isConnected=="+_isConnected.ToString()+"; Exception: "+ex.Message;
				_logger.FatalException(msg, ex);
				MessageBox.Show(msg);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
				
		public bool Send(string strTelegram)
		{
			// An empty string is ignored. Parse errors are only logged further down, so this
			// always returns true.
			if(strTelegram.Length > 0)
			{
				_ocxComm.ProcessReceivedData(strTelegram);
			}
			return true;
		}

		#region IDispatch event handling interface 
		public event ReceivedDataDelegate OnReceivedData;
		

		#endregion

		public void SetLogging(LogType logType)
		{
			_ocxComm.SetLogging(logType);
		}

		#region-------------- IHermesComm -----------------

		
		void HermesComm_Received(object sender, CommandBlocksReceivedEventArgs e)
		{
			foreach (RawCommandBlock cb in e.CommandBlocks)
			{
				// The block data is copied to an array so it can be base64-encoded.
				byte[] cmd = new byte[cb.Data.Count];
				cb.Data.CopyTo(cmd, 0);
				
				bool done = false;
				// A power-on is recognised by service 0, address 0 and a first data byte of 1. It
				// first clears whatever output is still queued for the sending device.
				if (cb.ServiceId == 0 && cb.Address == 0 && cb.Data[0] == 1)
				{
					HermesDeviceDataManager.ClearOutCmds(e.SourceId);

					// After POWER_ON we relese the "output-cmd" buffer
					bool sendToAccountLayer = true;

					if (_enableAutoStartSession)
					{
						// Every POWERON shall send StartSession
						DeviceEVENTPowerOn pwOn = DeviceEVENTPowerOnFactory.BuildPWOnData(new CommandBlock(cb));

						if (pwOn.DeviceType == DeviceType.SOL)
						{
							DeviceEVENTSolPowerOn solPwOn = (DeviceEVENTSolPowerOn)pwOn;

							HermesDeviceData ddata = HermesDeviceDataManager.GetDeviceData(e.SourceId);

							// A repeated power-on with the current session id is discarded and not
							// reported through OnHermesPowerOn.
							if (ddata.StartSession(solPwOn.SessionID))
							{
								this.SendHermesData(e.SourceId, 0, 0, solPwOn.BuildStartSessionCommand());
							}
							else
							{
								sendToAccountLayer = false;
								//Discard received POWERON command - duplicated PowerOn
							}
						}
					}

					if (sendToAccountLayer && OnHermesPowerOn != null)
					{
						OnHermesPowerOn(e.SourceId, Convert.ToBase64String(cmd, 0, cmd.Length));
					}
					done = true;
				}

				// Every block that is not a power-on goes to OnReceivedCMDBlock. A power-on never
				// reaches it, even when it was discarded.
				if (!done && OnReceivedCMDBlock != null)
				{
					OnReceivedCMDBlock(e.SourceId, cb.ServiceId, cb.Address, Convert.ToBase64String(cmd));
				}
			}
		}
		#endregion

		public void TransmitHermesData(int serialNo)
		{
			// The queue is always emptied. An empty list is still passed to the channel's Send.
			var commandBlocks = HermesDeviceDataManager.ClearOutCmds(serialNo);
			if (commandBlocks!=null)
				_ocxComm.Send(serialNo, commandBlocks);
		}
        #region-------------- Interface IHermes -----------------

		private bool _enableAutoStartSession = true;
		/// <summary>
		/// Only 0 and 1 are accepted. Any other value throws and leaves the setting unchanged.
		/// </summary>
		public void HermesEnableAutomaticStartSessionResponse(int enable)
		{
			if (enable == 0)
				_enableAutoStartSession = false;
			else if (enable == 1)
				_enableAutoStartSession = true;
			else
				throw new ArgumentOutOfRangeException("enable", "0=disable; 1=enable");
		}

		public void SendHermesServiceData(int serialNo, int service, string data)
		{
			SendHermesData(serialNo, service, 0, data);
		}

		public void SendHermesData(int serialNo, int service, int ctrlID, string data)
		{
			SendHermesData(serialNo, service, ctrlID, BuildDataFromAsciiHexData(data));
		}

		/// <summary>
		/// Spaces are removed first, then each pair of characters is parsed as one hex byte. For
		/// example, "0A 1f" becomes [0x0A, 0x1F]. An odd digit count makes Substring throw on the
		/// last character.
		/// </summary>
		static System.Collections.Generic.IList<byte> BuildDataFromAsciiHexData(string data) 
		{
			var result = new List<byte>(data.Length / 2);
			data = data.Replace(" ", ""); //remove spaces anywhere
			for (int i = 0; i < data.Length; i += 2)
			{
				string sHex = data.Substring(i, 2);
				result.Add(byte.Parse(sHex, System.Globalization.NumberStyles.AllowHexSpecifier));
			}
			return result;
		}


		public void SendHermesData(int serialNo, int service, int ctrlID, IList<byte> data)
		{
			// Service 3 marks the block as a response.
			bool isResponse = (service == 3);

			HermesDeviceData ddata = HermesDeviceDataManager.GetDeviceData(serialNo);
			ddata.AddOutBlock(new RawCommandBlock(service, ctrlID, isResponse, data));

			//will be send if more as max length
			if (ddata.GetOutBufferSize() >= 236)
				TransmitHermesData(serialNo);
		}

		public event HermesPowerOnDelegate OnHermesPowerOn;
		public event OnReceivedCMDBlockDelegate OnReceivedCMDBlock;
		public event OnValueChangedDelegat OnValueChanged;

		#endregion
		#region DLL logging
		/// <summary>
		/// Forwards to the channel through OCXCommXMLandConnection.
		/// </summary>
		public string LogDirectory
		{
			get
			{
				return _ocxComm.LogDirectory;
			}
			set
			{
				_ocxComm.LogDirectory = value;
			}
		}
		public void Log(string message)
		{
			_ocxComm.Log(message);
		}
		#endregion
	}
}
