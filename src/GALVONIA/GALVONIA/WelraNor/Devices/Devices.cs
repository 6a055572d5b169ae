/*
 * Declares the device model: a public IDevice, a factory, option flags, and repositories.
 * Repositories list devices, look them up by serial number and raise events when devices arrive or
 * leave. Only the editable repository can add or remove devices.
 */
namespace GALVONIA.WelraNor.Devices
{
	using System;
	using System.Collections;
	using System.Collections.Generic;

	using GALVONIA.WelraNor.RalraRia;

	using GALVONIA.WelraNor.Utils;

	internal delegate void DeviceEventHandler(object sender, DeviceEventArgs e);

	public interface IDevice
	{
		GALVONIADeviceType	DeviceType
		{ get; }

		int		SerialNumber
		{ get; }

		Version	Version
		{ get; }

		Object	Tag
		{ get; set; }

		bool Transmit();

		bool	IsEmulation
		{ get; }
	}

	internal interface IDeviceFactory
	{
		/// <summary>
		/// There are two ways to create a device: from a received power-on telegram, or from a
		/// known type and serial number. Both take the output and input channels.
		/// </summary>
		IDevice CreateDevice(ITelegram powerOnTele, IOMCommOut output, IOMCommIn input);
		IDevice CreateDevice(GALVONIADeviceType devType, int serialnumber, IOMCommOut output, IOMCommIn input);
	}

	internal interface IDeviceOptions
	{
		bool	BluetoothAvailable
		{ get; set; }

		bool	OrderCardAvailable
		{ get; set; }

		bool	MagneticCardReaderAvailable
		{ get; set; }

		bool	ISOTransponderAvailable
		{ get; set; }

		bool	LegicTransponderAvailable
		{ get; set; }

		bool	BarcodeScannerAvailable
		{ get; set; }
	}

	internal interface IDeviceRepository : IDisposable, IEnumerable<IDevice>
	{
		event EventHandler<DeviceEventArgs>			NewDevice;
		event EventHandler<DeviceEventArgs>			DeviceRemoved;
		event EventHandler<ErrorProviderEventArgs>	ErrorProvider;

		IOMComm	Comm
		{ get; }

		/// <summary>
		/// Looks up a device by serial number; only a getter is offered.
		/// </summary>
		IDevice	this[int serialNumber]
		{ get; }
	}

	internal interface IEditableDeviceRepository : IDeviceRepository
	{
		void RemoveDevice(int serialNumber);
		void AddNewDevice(IDevice dev);

		IDeviceFactory	DeviceFactory
		{ get; }
	}

	/// <summary>
	/// LEO is 0, so a zeroed value reads as LEO, not UNDEFINED (0xFFFF). The 0xFF00-based codes
	/// match GALVONIANetworkDeviceType, with OM_RF_PRINTER added at 0xFF08.
	/// </summary>
	public enum GALVONIADeviceType
	{
		DON =	0x80,
		LEO =	0,
		LEO_2 = 1 << 5,		//32,
		MAX =	1 << 6,		//64,
		HERMES = 0xe0,
		SOL = 0x1e0,
		OMT = (0xFF00 + 1),
		ROUTER = (0xFF00 + 2),
		OMB = (0xFF00 + 3),
		OMB_SLAVE = (0xFF00 + 4),
		ROUTER_LIGHT = (0xFF00 + 5),
		ROUTER_OMT = (0xFF00 + 6),
		OMT_BASE		= (0xFF00 + 7),
		OM_RF_PRINTER =	(0xFF00 + 8),
		UNDEFINED = 0xFFFF
	}
}
