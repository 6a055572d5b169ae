using System;
using GALVONIA.WelraNor.Devices;
using GALVONIA.State.GenericStateMachine;
using GALVONIA.Asserts;

namespace GALVONIA.WelraNor.FunctionLayer
{
	/// <summary>
	/// arguments used to inform external software
	/// that it must create a new function layer state machine for a new device.
	/// </summary>
	internal class CreatingNewStateMachineEventArgs : EventArgs
	{
		private IStateContext _context;
		private IDevice _device;

		internal CreatingNewStateMachineEventArgs(IDevice device, IStateContext context)
		{
			_device = device;
			_context = context;
		}

		/// <summary>
		/// the serial number of the new connected device. if you need the whole state object itself then use the 
		/// <see cref="Device"/> property.
		/// </summary>
		public int DeviceSerialNumber
		{
			get { return _device.SerialNumber; }
		}

		/// <summary>
		/// <see cref="GALVONIADeviceType"/>
		/// </summary>
		public GALVONIADeviceType DeviceType
		{
			get { return _device.DeviceType; }
		}

		/// <summary>
		/// the whole device object instance.
		/// </summary>
		public IDevice Device
		{
			get { return _device; }
		}

		/// <summary>
		/// the state machine context that must be used to create the new function layer state machine.
		/// </summary>
		public IStateContext Context
		{
			get { return _context; }
		}
	}
}
