/*
 * Attaches a per-device context to each classic device and lets subscribers build that device's
 * states. The constructor subscribes to the repository's NewDevice and DeviceRemoved events; a new
 * IClassicDevice gets an OMDeviceAppContextImpl in its Tag, built around BuildInitialState as a
 * delegate, and removal disposes that context and clears the Tag. BuildInitialState raises the
 * Build event matching the device type, lets its handlers fill a fresh DeviceDataRepository,
 * stores that repository in the context's Tag and returns its PowerOn state. A type with no
 * subscribed handler or no handling yields null, so Build handlers must be attached before the
 * context asks for an initial state.
 */
using System;

using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.Devices;
using GALVONIA.Asserts;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.FunctionLayer.OMStateMachine
{
	internal class StateMachine 
	{
		static NLog.Logger _logger = NLog.LogManager.GetLogger(
			"GALVONIA.WelraNor.FunctionLayer.StateMachineImpl");

		public delegate void BuildStateMachineEventHandler<STATE_TYPE, DEVICE_TYPE>(object sender, 
			BuildStateMachineEventArgs<STATE_TYPE, DEVICE_TYPE> e) 
            where STATE_TYPE : IOMState
            where DEVICE_TYPE : IDevice;

		/// <summary>
		/// Passed to a Build handler; each instance creates its own empty DeviceDataRepository,
		/// which the handler fills with states, data and the PowerOn state that BuildInitialState
		/// returns.
		/// </summary>
		public class BuildStateMachineEventArgs<STATE_TYPE, DEVICE_TYPE> : EventArgs 
            where STATE_TYPE : IOMState
            where DEVICE_TYPE : IDevice
		{
			private DEVICE_TYPE _device;
		    private IDeviceDataRepository _deviceData = new DeviceDataRepository();


			internal BuildStateMachineEventArgs(DEVICE_TYPE device)
			{
				_device = device;
			}

			public DEVICE_TYPE Device
			{
				get { return _device; }
			}

            public IDeviceDataRepository DeviceData
		    {
                get { return _deviceData; }
		    }
		}

		private IDeviceRepository _devices;

		/// <summary>
		/// One event per supported device type; BuildInitialState raises only the one matching the
		/// device, and several attached handlers all receive the same args and the same repository.
		/// </summary>
		public event BuildStateMachineEventHandler<IOMState, IDon> BuildDonStateMachine;
		public event BuildStateMachineEventHandler<IOMState, IMax> BuildMaxStateMachine;
		public event BuildStateMachineEventHandler<IOMState, ILeo2> BuildLeo2StateMachine;
		public event BuildStateMachineEventHandler<IOMState, ILeo> BuildLeoStateMachine;
		public event BuildStateMachineEventHandler<IOMState, IOmt> BuildOmtStateMachine;

        internal StateMachine(IDeviceRepository devRepo)
		{
			_devices = devRepo;
			_devices.NewDevice += new EventHandler<DeviceEventArgs>(_devices_NewDevice);
			_devices.DeviceRemoved += new EventHandler<DeviceEventArgs>(_devices_DeviceRemoved);
		}

		/// <summary>
		/// Only a Tag holding an OMDeviceAppContextImpl is disposed; other Tag values and
		/// non-classic devices are left untouched. Clearing the Tag drops the reference to the
		/// disposed context.
		/// </summary>
		private void _devices_DeviceRemoved(object sender, DeviceEventArgs e)
		{
			if(e.Device is IClassicDevice && e.Device.Tag != null && e.Device.Tag is OMDeviceAppContextImpl)
			{
				((OMDeviceAppContextImpl)e.Device.Tag).Dispose();
				e.Device.Tag = null;
			}
		}

        private void _devices_NewDevice(object sender, DeviceEventArgs e)
        {
            _logger.Debug("StateMachineImpl._devices_NewDevice: new Device " + e.Device
                + " detected.");

            // Only classic devices get a context, and the delegate handed to it is
            // BuildInitialState, which is how the context reaches the Build events.
            if (e.Device is IClassicDevice)
            {
                OMDeviceAppContextImpl context
                    = new OMDeviceAppContextImpl(
                        new BuildInitialStateDelegate(BuildInitialState),
                        (IClassicDevice)e.Device);

                e.Device.Tag = context;
            }
        }

        /// <summary>
        /// Example: a MAX device with a BuildMaxStateMachine handler gets new args wrapping it as
        /// IMax; after the handler runs, context.Tag holds the filled repository and its PowerOn is
        /// returned, which is null if the handler never set it.
        /// </summary>
        private IOMState BuildInitialState(IDevice device, GALVONIA.State.GenericStateMachine.IStateContext context)
        {
            switch (device.DeviceType)
            {
                case GALVONIADeviceType.MAX:
                    if (BuildMaxStateMachine != null)
                    {
                        BuildStateMachineEventArgs<IOMState, IMax> tmpArgs = new BuildStateMachineEventArgs<IOMState, IMax>((IMax)device);
                        BuildMaxStateMachine(this, tmpArgs);
                        context.Tag = tmpArgs.DeviceData;

                        return tmpArgs.DeviceData.PowerOn;
                    }
                    break;
                case GALVONIADeviceType.DON:
                    if (BuildDonStateMachine != null)
                    {
                        BuildStateMachineEventArgs<IOMState, IDon> tmpArgs = new BuildStateMachineEventArgs<IOMState, IDon>((IDon)device);
                        BuildDonStateMachine(this, tmpArgs);
                        context.Tag = tmpArgs.DeviceData;
                        return tmpArgs.DeviceData.PowerOn;
                    }
                    break;
                case GALVONIADeviceType.LEO:
                    if (BuildLeoStateMachine != null)
                    {
                        BuildStateMachineEventArgs<IOMState, ILeo> tmpArgs = new BuildStateMachineEventArgs<IOMState, ILeo>((ILeo)device);
                        BuildLeoStateMachine(this, tmpArgs);
                        context.Tag = tmpArgs.DeviceData;
                        return tmpArgs.DeviceData.PowerOn;
                    }
                    break;
                case GALVONIADeviceType.LEO_2:
                    if (BuildLeo2StateMachine != null)
                    {
                        BuildStateMachineEventArgs<IOMState, ILeo2> tmpArgs = new BuildStateMachineEventArgs<IOMState, ILeo2>((ILeo2)device);
                        BuildLeo2StateMachine(this, tmpArgs);
                        context.Tag = tmpArgs.DeviceData;
                        return tmpArgs.DeviceData.PowerOn;
                    }
                    break;
                case GALVONIADeviceType.OMT:
                    if (BuildOmtStateMachine != null)
                    {
                        BuildStateMachineEventArgs<IOMState, IOmt> tmpArgs = new BuildStateMachineEventArgs<IOMState, IOmt>((IOmt)device);
                        BuildOmtStateMachine(this, tmpArgs);
                        context.Tag = tmpArgs.DeviceData;
                        return tmpArgs.DeviceData.PowerOn;
                    }
                    break;
                // HERMES, SOL and OM_RF_PRINTER break out of the switch to the final null return,
                // as does any listed type whose event has no subscriber.
                case GALVONIADeviceType.HERMES:
                    // currently no handler implemented.
                    break;

                case GALVONIADeviceType.SOL:
                    // currently no handler implemented.
                    break;

                case GALVONIADeviceType.OM_RF_PRINTER:
                    // currently no handler implemented.
                    _logger.Debug("ClassicStateMachine: No handling for OM_RF_PRINTER devices within this interface supported!");
                    break;

                default:
                    // Unlisted types are checked against DeviceFactory: network devices quietly
                    // get null, anything else throws NotImplementedException naming the type.
                    if (DeviceFactory.IsOMNetworkDevice(device.DeviceType))
                    {
                        // do not use state machine for network devices.
                    }
                    else
                        throw new NotImplementedException("No handling for " + device.DeviceType + " devices implemented.");
                    break;
            }
            return null;
        }

		/// <summary>
		/// In-memory store behind IDeviceDataRepository; States and Data expose the live
		/// dictionaries, so handlers add entries directly and duplicate keys follow Dictionary
		/// rules.
		/// </summary>
		private class DeviceDataRepository : IDeviceDataRepository
		{
			private IOMState _pwOnState;
			private Dictionary<string, IOMState> _states = new Dictionary<string, IOMState>();
			private Dictionary<string, Object> _contextData = new Dictionary<string,object>();

			public IDictionary<string, IOMState> States
			{
				get { return _states; }
			}

			public IOMState PowerOn
			{
				get { return _pwOnState; }
				set { _pwOnState = value; }
			}

			public IDictionary<string, Object> Data
			{
				get { return _contextData; }
			}
		}
	}
}
