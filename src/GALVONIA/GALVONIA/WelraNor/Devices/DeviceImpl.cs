/*
 * Abstract base for a device object that holds its type, serial number, version, user tag and
 * command interface, and leaves transmission and the emulation flag to subclasses. Commands is
 * read-only to the public and is assigned only through the internal CommandsInterface property.
 * Version stays null until a subclass calls SetVersion.
 */
using System;
using GALVONIA.WelraNor.RalraRia;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Hermes;
using GALVONIA.WelraNor.Hermes.Android;

namespace GALVONIA.WelraNor.Devices
{
	abstract class DeviceImpl : IDevice
	{
		// logger
		private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.OMDeviceManagement.DeviceImpl");

		private ICommands _commands;
		protected GALVONIADeviceType _deviceType;
		private int _serialNumber;
		private Version _version;
		private object _tag;

		internal DeviceImpl(GALVONIADeviceType devType, int serialNumber)
		{
			_deviceType = devType;
			_serialNumber = serialNumber;
		}

		/// <summary>
		/// internal interface to generate commans out of lists or real commands in RT mode
		/// </summary>
		internal ICommands CommandsInterface
		{
			get
			{
				return _commands;
			}
			set
			{
				_commands = value;
			}
		}


		#region IDevice Members

		public ICommands Commands
		{
			get { return _commands; }

		}

		public abstract bool Transmit();

		public GALVONIADeviceType DeviceType
		{
			get { return _deviceType; }
		}

		public int SerialNumber
		{
			get { return _serialNumber; }
		}

		public Version Version
		{
			get { return _version; }
		}

		public object Tag
		{
			get { return _tag; }
			set { _tag = value; }
		}

		public abstract bool IsEmulation { get; }

		protected void SetVersion(Version version)
		{
			_version = version;
		}
		#endregion

		/// <summary>
		/// Prefixes the runtime type name that object.ToString returns. For example, serial 42
		/// gives "&lt;type name&gt;; SNR=42; Type=&lt;device type&gt;".
		/// </summary>
		public override string ToString()
		{
			return base.ToString() + "; SNR=" + SerialNumber + "; Type=" + DeviceType;
		}
	}
}
