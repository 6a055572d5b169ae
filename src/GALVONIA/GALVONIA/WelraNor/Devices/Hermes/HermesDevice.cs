/*
 * Runs a Hermes device's traffic on one dedicated event thread. Blocks from the shared
 * communication object are filtered by serial number and queued under a lock. Method calls queued
 * through BeginInvoke wait on the same thread. Each wake-up runs the queued calls first. It then
 * decodes the queued blocks through the device service and, once a new-session power-on has built
 * them, through the function services. It ends by transmitting the commands collected meanwhile.
 * The two queues, the pending signal and the initialized flag are shared between caller threads
 * and the event thread.
 */
using System;
using System.Threading;
using System.Collections.Generic;
using System.Reflection;
using System.Net;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.Hermes;
using GALVONIA.WelraNor.Hermes.Maintenance;
using GALVONIA.WelraNor.Hermes.Diagnostics;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.Hermes.Data;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.DeviceService;

namespace GALVONIA.WelraNor.Devices.Hermes
{
	/// <summary>
	/// Derived classes supply the connection type, the new-session test and the firmware-upgrade
	/// flag; the event thread starts in the constructor and runs until Dispose.
	/// </summary>
	internal abstract class HermesDevice : DeviceImpl, IHermesDevice, IHermesTreadVerification
	{
		static NLog.Logger _logger = NLog.LogManager.GetLogger(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.FullName);

		public abstract HermesManager.ConnectionType ConnectionType
		{
			get;
		}


		public event EventHandler PreTransmit;
		/// <summary>
		/// This event is triggered each time before the command blocks are saved from the command list.
		/// </summary>
		internal event EventHandler PreSaveCommandBlocks;

		public event EventHandler ReceivedPowerOn;

		internal event EventHandler<ErrorProviderEventArgs> ErrorProvider;

		/// <summary>
		/// Wakes the event thread. Several Set calls before one wait merge into one wake-up, which
		/// loses nothing because each wake-up drains both queues completely.
		/// </summary>
		private AutoResetEvent _eventPending = new AutoResetEvent(false);

		/// <summary>
		/// Blocks received but not yet decoded; like _deviceMethods, guarded by _eventSync.
		/// </summary>
		private List<RawCommandBlock> _receivedBlocks = new List<RawCommandBlock>();
		private List<DeviceMethodEntry> _deviceMethods = new List<DeviceMethodEntry>();

		private object _eventSync = new object();

		/// <summary>
		/// Set after a new-session power-on has built the services, and cleared by any exception in
		/// the event loop; while false, received blocks go only to the device service.
		/// </summary>
		private bool _isInitialized;
		private volatile bool _stopEventThread;

		private IHermesComm _comm;
		private Thread _eventThread;
		/// <summary>
		/// Raw blocks collected by SaveCommandBlocks, possibly over several calls, until Transmit
		/// sends and clears them.
		/// </summary>
		private List<RawCommandBlock> _savedBlocks = new List<RawCommandBlock>();
		private volatile bool _powerOnPending;

		private IFrontend _frontend;
		private GALVONIA.WelraNor.Hermes.FileIO.FileIOService _fileIO;
		private IMaintenance _maintenance;
		private IDiagnostics _diagnostics;
		private IResources _resources;
		private IData _data;
		private DeviceService _deviceService;

		internal HermesDevice(GALVONIADeviceType devType, int serialNumber, IHermesComm comm)
			: base(devType, serialNumber)
		{
			// The thread first waits on _eventPending, so it does no work until a block arrives or
			// a call is queued.
			_eventThread = new Thread(EventThreadStart);
			_eventThread.Name = string.Format("{0}-{1} Device Thread", serialNumber, devType);
			_eventThread.Start();

			_comm = comm;
			_comm.Received += _comm_Received;
			_deviceService = new DeviceService(this);
		}
		/// <summary>
		/// The communication object is shared, so only blocks whose source id equals this serial
		/// number are taken.
		/// </summary>
		void _comm_Received(object sender, CommandBlocksReceivedEventArgs e)
		{
			if (e.SourceId == this.SerialNumber)
			{
				OnReceived(e.CommandBlocks);
			}
		}

		private bool BlocksContainPowerOnEvent(IEnumerable<RawCommandBlock> blocks)
		{
			foreach (RawCommandBlock block in blocks)
			{
				if (block.ServiceId == 0 && block.Data[0] == 1) // Device EVENT data = PowerOn
				{
					return true;
				}
			}

			return false;
		}

		internal virtual void OnReceived(IEnumerable<RawCommandBlock> blocks)
		{
			lock (_eventSync)
			{
				// A power-on in the batch drops every earlier block the thread has not yet taken,
				// so the new session starts with this batch; the batch itself is kept whole.
				if (BlocksContainPowerOnEvent(blocks))
				{
					PowerOnPending = true;
					_receivedBlocks.Clear();
				}

				_receivedBlocks.AddRange(blocks);
			}
			_eventPending.Set();
		}

		internal abstract bool IsNewSession(DeviceEVENTPowerOn data);

		internal void SaveCommandBlocks()
		{
			_logger.Debug("HermesDevice.SaveCommandBlocks");
			// Throws unless called on the event thread or in a unit test.
			this.VerifyThread();
			// Subscribers can add commands here before the list is flattened.
			if (PreSaveCommandBlocks != null)
				PreSaveCommandBlocks(this, EventArgs.Empty);
			if (this.Commands != null)
			{
				List<RawCommandBlock> blocks = new List<RawCommandBlock>(this.GetCommandBlocks(this.Commands));
				if (blocks.Count > 0)
				{
					_savedBlocks.AddRange(blocks);
				}
				// Dropping the list keeps the same commands from being saved again on the next
				// call.
				this.Commands.CommandList = null;
			}
		}

		/// <summary>
		/// Returns true whether or not anything was sent. SaveCommandBlocks checks the thread, so
		/// outside unit tests this throws off the event thread; the event loop calls it at the end
		/// of each pass.
		/// </summary>
		public override bool Transmit()
		{
			_logger.Debug("HermesDevice.Transmit");
			if (PreTransmit != null)
				PreTransmit(this, EventArgs.Empty);

			this.SaveCommandBlocks();

			if (_savedBlocks.Count > 0)
				_comm.Send(this.SerialNumber, _savedBlocks);

			_savedBlocks.Clear();

			return true;
		}

		public void VerifyThread()
		{
			// The thread must exist, be alive and be the current one; the unit-test switch relaxes
			// only the last check.
			if (_eventThread == null)
			{
				throw new NullReferenceException("The Hermes thread is null; not created? killed?");
			}
			if (!_eventThread.IsAlive)
			{
				throw new InvalidOperationException("The method must be called on an alive device thread. Are you using an old instance of that object?");
			}
			if ((Thread.CurrentThread != _eventThread) && (!OMConfig.IsUnitTest))
			{
				throw new InvalidOperationException("The method must be called from the devices event thread");
			}
		}

		#region Transmitting
		private IList<RawCommandBlock> GetCommandBlocks(GALVONIA.WelraNor.Hermes.Commands.IHermes commands)
		{
			List<RawCommandBlock> res = new List<RawCommandBlock>(commands.CommandList.Count);

			foreach (ICommand cmd in GALVONIA.WelraNor.ProtocolLayer.CommandListImpl.FlattenCommandList(commands.CommandList))
			{
				if (cmd is GALVONIA.WelraNor.Hermes.Commands.ICommandBlock)
				{
					GALVONIA.WelraNor.Hermes.Commands.ICommandBlock blockCommands = (GALVONIA.WelraNor.Hermes.Commands.ICommandBlock)cmd;

					foreach (ICommand s_cmd in blockCommands.Commands)
					{
						// Each sub-command becomes its own raw block sharing the parent's service
						// value, ID and Sensitive flag: a block with three sub-commands yields
						// three raw blocks.
						RawCommandBlock b = new RawCommandBlock(blockCommands.ServiceByVal, blockCommands.ID, blockCommands.Sensitive, s_cmd.RawData);
						res.Add(b);
					}
				}
				else
				{
					// One non-block command aborts the whole conversion, so nothing of the list is
					// sent; in the event loop this reaches the catch and clears _isInitialized.
					throw new ArgumentException("Only ICommandBlock objects can be transmitted to Hermes devices.");
				}
			}

			return res;
		}
		#endregion

		#region Handling received commands

		/// <summary>
		/// The current TCP/IP address of a device connected with a network connection
		/// </summary>
		public IPAddress IPAddress
		{
			// Asked of the communication object on every access.
			get { return _comm.GetIPAddress(this.SerialNumber); }
		}

		internal void OnReceivedPowerOn(DeviceEVENTPowerOn data)
		{
			_logger.Info("OnReceivedPowerOn start callingThread=" + Thread.CurrentThread.ManagedThreadId + "/" + Thread.CurrentThread.Name);
			// Only a new session rebuilds the services; a repeated power-on of the same session
			// only lets file I/O check for a file still open on the host.
			if (this.IsNewSession(data))
			{
				DisposeServices();

				_resources = ResourcesImpl.GetRessources(this);
				_data = new DataImpl(this);

				// The old file service checks for an open host file before it is replaced.
				if (_fileIO != null)
					_fileIO.CheckOpenFileOnHost("new PowerOn new session");
				_fileIO = ServiceFactory.CreateFileIO(this);
				this.Macros = ServiceFactory.CreateMacros(this);
				// Macros are created first because the frontend is built with them.
				_frontend = ServiceFactory.CreateFrontend(this, this.Macros);
				_maintenance = ServiceFactory.CreateMaintenance(this);
				_diagnostics = ServiceFactory.CreateDiagnostics(this);
				// Reset runs once all services exist, since it resets the newly created frontend
				// and resources.
				this.Reset();
				// From here the event loop also routes blocks to the services; the override and
				// the event run after this, so both see the complete new service set.
				_isInitialized = true;
				ReceivedPowerOnOverride(data);
				if (ReceivedPowerOn != null)
					ReceivedPowerOn(this, EventArgs.Empty);
			}
			else
			{
				_fileIO.CheckOpenFileOnHost("new PowerOn");
			}
			_logger.Info("OnReceivedPowerOn end callingThread=" + Thread.CurrentThread.ManagedThreadId + "/" + Thread.CurrentThread.Name);
		}
		protected virtual void ReceivedPowerOnOverride(DeviceEVENTPowerOn powerOnData)
		{
		}

		public IHermes Commands
		{
			get
			{
				return base.Commands as IHermes;
			}
		}
		public IMacrosInternal Macros
		{
			get;
			private set;
		}

		public GALVONIA.WelraNor.Hermes.Android.IAndroidInternal Android
		{
			get;
			protected set;
		}

		internal abstract bool FirmwareUpgradeFailed
		{
			get;
		}

		#endregion

		#region Service interface

		public bool PowerOnPending
		{
			get
			{
				return _powerOnPending;
			}
			set
			{
				_powerOnPending = value;
			}
		}
		/// <summary>
		/// This and the following service properties stay null until the first new-session power-on
		/// and are replaced on each one.
		/// </summary>
		public IFrontend Frontend
		{
			get
			{
				return _frontend;
			}
		}
		public GALVONIA.WelraNor.Hermes.FileIO.FileIOService FileIO
		{
			get
			{
				return _fileIO;
			}
		}
		public IMaintenance Maintenance
		{
			get
			{
				return _maintenance;
			}
		}
		public ISetup Setup
		{
			get
			{
				// Setup is the same object as Maintenance, cast to MaintenanceService: null when
				// maintenance is null, and an InvalidCastException for any other implementation.
				return (MaintenanceService)_maintenance;
			}
		}
		public IDiagnostics Diagnostics
		{
			get
			{
				return _diagnostics;
			}
		}
		public IResources Resources
		{
			get
			{
				return _resources;
			}
		}
		public IData Data
		{
			get
			{
				return _data;
			}
		}

		#endregion


		#region IAsyncMethods members

		/// <summary>
		/// One queued call: the delegate, its arguments and, once run on the event thread, its
		/// return value or exception; it is the IAsyncResult that BeginInvoke returns.
		/// </summary>
		internal class DeviceMethodEntry : IAsyncResult
		{
			internal object[] _args;
			internal object _caller;
			internal Delegate _method;

			internal Exception _exception;
			internal object _retval;
			internal bool _synchronous;

			private object _invokeSyncObject = new object();

			private bool _isCompleted;
			private System.Threading.ManualResetEvent _resetEvent;

			internal DeviceMethodEntry(object caller, Delegate method, object[] args, bool synchronous)
			{
				_caller = caller;
				_method = method;
				_args = args;
				_synchronous = synchronous;
			}

			internal void Invoke()
			{
				try
				{
					// EventHandler is called directly with empty event args; its sender is the
					// first argument if there is one, otherwise the queuing device, and any
					// further arguments are ignored.
					if (_method is EventHandler)
					{
						if (_args == null || _args.Length < 1)
						{
							((EventHandler)_method).Invoke(_caller, EventArgs.Empty);
						}
						else
						{
							((EventHandler)_method).Invoke(_args[0], EventArgs.Empty);
						}
					}
					else
					{
						// Any other delegate is run by reflection on its Invoke method with the
						// argument array; the return value is kept for EndInvoke.
						_retval = _method.GetType().GetMethod("Invoke").Invoke(_method, _args);
					}
				}
				catch (Exception ex)
				{
					// Reflection wraps exceptions in TargetInvocationException; GetBaseException
					// takes the innermost one, so EndInvoke rethrows the actual cause.
					_exception = ex.GetBaseException();
				}
				finally
				{
					// Completion happens on success and on failure alike, so waiters are always
					// released.
					this.Complete();
				}
			}

			~DeviceMethodEntry()
			{
				if (_resetEvent != null)
					_resetEvent.Close();
			}

			internal void Complete()
			{
				// Uses the same lock as the lazy handle creation, so either the handle already
				// exists and is set here, or it is created later already signalled from
				// _isCompleted.
				lock (_invokeSyncObject)
				{
					_isCompleted = true;
					if (_resetEvent != null)
						_resetEvent.Set();
				}
			}

			#region IAsyncResult Members
			public object AsyncState
			{
				get { return null; }
			}

			public System.Threading.WaitHandle AsyncWaitHandle
			{
				get
				{
					if (_resetEvent == null)
					{
						lock (_invokeSyncObject)
						{
							if (_resetEvent == null)
							{
								// Created on first request in the current completion state, so a
								// handle asked for after completion is already signalled.
								_resetEvent = new System.Threading.ManualResetEvent(_isCompleted);
							}
						}
					}
					return _resetEvent;
				}
			}

			public bool CompletedSynchronously
			{
				get { return _isCompleted && _synchronous; }
			}

			public bool IsCompleted
			{
				get { return _isCompleted; }
			}

			#endregion
		}

		public IAsyncResult BeginInvoke(Delegate method, params object[] args)
		{
			// Every call is asynchronous here: the entry is only queued and the event thread
			// woken.
			DeviceMethodEntry res = new DeviceMethodEntry(this, method, args, false);

			lock (_eventSync)
			{
				_deviceMethods.Add(res);
			}
			_eventPending.Set();
			return res;
		}
		public object EndInvoke(IAsyncResult asyncResult)
		{
			DeviceMethodEntry entry = asyncResult as DeviceMethodEntry;
			if (entry == null)
				throw new ArgumentException("Invalid type", "asyncResult");

			if (entry._caller != this)
				throw new ArgumentException("EndInvoke called on other instance than BeginInvoke", "asyncResult");

			if (!entry.IsCompleted)
			{
				// On the event thread a wait would never end, since only this thread runs the
				// queue, so it runs all queued calls itself, this one included.
				if (Thread.CurrentThread == _eventThread)
				{
					InvokeAll();
				}
				else
				{
					System.Threading.WaitHandle handle = entry.AsyncWaitHandle;
					handle.WaitOne();
					handle.Close();
				}
			}

			// An exception from the call is rethrown on the calling thread; otherwise the value is
			// returned, which is null for EventHandler calls.
			if (entry._exception != null)
				throw entry._exception;

			return entry._retval;
		}
		#endregion IAsyncMethods members


		#region IHermesService members

		public DeviceService DeviceService
		{
			get { return _deviceService; }
		}

		#endregion

		internal void Reset()
		{
			_logger.Debug("HermesDevice.Reset");
			// The device service is always reset; frontend and resources only when they are these
			// concrete types.
			_deviceService.Reset();
			Frontend frontend = this.Frontend as Frontend;
			if (frontend != null)
				frontend.Reset();
			ResourcesImpl resources = this.Resources as ResourcesImpl;
			if (resources != null)
				resources.Reset();
		}
		private void DisposeServices()
		{
			_logger.Debug("HermesDevice.DisposeServices");
			if (_fileIO != null)
			{
				_fileIO.Dispose();
			}
			if (this.Macros != null)
				this.Macros.Dispose();
			if (_frontend != null)
			{
				_frontend.Dispose();
			}
			if (_maintenance != null)
			{
				_maintenance.Dispose();
			}
			if (_diagnostics != null)
			{
				_diagnostics.Dispose();
			}
		}

		/// <summary>
		/// Services are disposed before the thread stops. Once woken, the thread still runs one
		/// full pass before it sees the flag, and Join waits for it at most 2000 ms.
		/// </summary>
		public virtual void Dispose()
		{
			if (_data != null)
				_data.Dispose();
			DisposeServices();
			_stopEventThread = true;
			_eventPending.Set();
			_eventThread.Join(2000);
			GC.SuppressFinalize(this);
		}

		private void EventThreadStart()
		{
			_logger.Info("Event thread for {0} started", this);
			while (!_stopEventThread)
			{
				try
				{
					_eventPending.WaitOne();

					// Queued method calls run before received blocks are decoded.
					InvokeAll();

					List<RawCommandBlock> blocks;
					lock (_eventSync)
					{
						// Cleared under the lock OnReceived sets it under, so a power-on arriving
						// after this snapshot sets it again for the next pass.
						this.PowerOnPending = false;
						blocks = new List<RawCommandBlock>(_receivedBlocks);
						_receivedBlocks.Clear();
					}
					if (blocks.Count > 0)
					{
						_logger.Debug("Processing received command blocks");
					}
					foreach (RawCommandBlock block in blocks)
					{
						_logger.Debug("Processed " + block.ToString());
						// The device service sees every block first; while initialized, the
						// services are asked as well, and a block counts as handled if either side
						// decodes it.
						bool blockDecoded = _deviceService.DecodeReceivedComandBlock(block);

						if (_isInitialized)
						{
							blockDecoded |= this.ProcessCommandsBlock(block);
						}
						if (!blockDecoded)
						{
							_logger.Error("Received command block for unknown service: {0}", block);
							// The throw ends this pass: the rest of the snapshot is not decoded
							// and Transmit is skipped.
							throw new InvalidCastException("Received command block for unknown service: " + block.ToString());
						}
					}
					if (blocks.Count > 0)
					{
						_logger.Debug("Completed processing received command blocks");
					}

					this.Transmit();
				}
				catch (Exception ex)
				{
					// Until the next new-session power-on only the device service decodes blocks;
					// the loop goes on with the next wake-up.
					_isInitialized = false;
					_logger.ErrorException(String.Format("Exception in event thread for {0}", this), ex);
					if (ErrorProvider != null)
						ErrorProvider(this, new ErrorProviderEventArgs(this, ex));
				}
			}
			_logger.Info("Event thread for {0} ended", this);
		}

		protected virtual bool ProcessCommandsBlock(RawCommandBlock block)
		{
			// Short-circuit: the first service in this order that decodes the block ends the
			// chain.
			bool blockDecoded = (Frontend.DecodeReceivedComandBlock(block)
						|| FileIO.DecodeReceivedComandBlock(block)
						|| Diagnostics.DecodeReceivedComandBlock(block)
						|| Maintenance.DecodeReceivedComandBlock(block)
						|| Macros.DecodeReceivedComandBlock(block)
						);
			// Android, when present, is always offered the block, even if a service above already
			// decoded it.
			if (this.Android != null)
			{
				blockDecoded |= this.Android.DecodeReceivedComandBlock(block);
			}

			return blockDecoded;
		}

		private void InvokeAll()
		{
			List<DeviceMethodEntry> entries;
			// The queue is swapped out under the lock and run outside it, so calls queued while
			// these run wait for the next pass.
			lock (_eventSync)
			{
				entries = new List<DeviceMethodEntry>(_deviceMethods);
				_deviceMethods.Clear();
			}

			foreach (DeviceMethodEntry entry in entries)
			{
				entry.Invoke();
			}
		}
	}

	/// <summary>
	/// Feature switches from a client version compared with fixed thresholds; each threshold is a
	/// new Version built on every access.
	/// </summary>
	internal class SolFeatures
	{
		private Version _clientVersion;
		public SolFeatures(Version clientVersion)
		{
			_clientVersion = clientVersion;
		}

		public Version MessagingMinVersion { get { return new Version("1.0.10.2"); } }
		public bool SupportsMessaging
		{
			get
			{
				return (_clientVersion >= MessagingMinVersion);
			}
		}
		public Version ScriptingMinVersion { get { return new Version("1.5.2.0"); } }
		public bool SupportsScripting
		{
			get
			{
				return (_clientVersion >= ScriptingMinVersion);
			}
		}
		public Version CryptographyMinVersion { get { return new Version("1.6.0.0"); } }
		public bool SupportsCryptography
		{
			get
			{
				return (_clientVersion >= CryptographyMinVersion);
			}
		}

		public Version BrokenCryptoMaxVersion { get { return new Version("1.8.0.7"); } }
		public bool IsCryptoBroken
		{
			get
			{
				return (_clientVersion <= BrokenCryptoMaxVersion);
			}
		}
	}

}
