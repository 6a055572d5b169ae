/*
 * Declares classic device contracts. IClassicDevice adds instruction transmit, response cancel,
 * commands and options to IDevice, and five device interfaces narrow its Commands type. Network
 * devices return version and channel number through callbacks.
 */
namespace GALVONIA.WelraNor.Devices.Classic
{
	using System;

	using GALVONIA.WelraNor.RalraRia;
	using GALVONIA.WelraNor.RalraRia.Classic;

	using GALVONIA.WelraNor.Utils;
	using GALVONIA.WelraNor.Classic;

	internal delegate void GetChannelNumberCallback(INetworkDevice device, int channelNumber);
	internal delegate void GetSerialNumberCallback();
	internal delegate void GetVersionCallback(INetworkDevice device, Version version);

	internal interface IClassicDevice : IDevice, IOMCommIn
	{
		bool Transmit(Type0_Instruction instr);
		void CancelResponse();

		ICommands	Commands
		{ get; }

		IDeviceOptions	Options
		{ get; }
	}

	internal interface IDon : IClassicDevice
	{
		/// <summary>
		/// The `new` keyword hides the base member. Through an IClassicDevice reference, Commands
		/// yields ICommands; through IDon it yields IDonCommands.
		/// </summary>
		new IDonCommands	Commands
		{ get; }
	}

	internal interface ILeo : IClassicDevice
	{
		new ILeoCommands	Commands
		{ get; }
	}

	internal interface ILeo2 : IClassicDevice
	{
		new ILeo2Commands	Commands
		{ get; }
	}

	internal interface IMax : IClassicDevice
	{
		new IMaxCommands	Commands
		{ get; }
	}

	internal interface IOmt : IClassicDevice
	{
		new IOmtCommands	Commands
		{ get; }
	}

	internal interface INetworkDevice
	{
		int		SerialNumber
		{ get; }

		void GetVersion(GetVersionCallback callback);
		void GetChannelNumber(GetChannelNumberCallback callback);
		void Reset();

		GALVONIADeviceType	DeviceType
		{ get; }
	}

	/// <summary>
	/// IDevice and INetworkDevice both declare SerialNumber and DeviceType. Reading either through
	/// an IRoutingDevice reference is ambiguous and needs a cast to one of the bases.
	/// </summary>
	internal interface IRoutingDevice : INetworkDevice, IClassicDevice
	{
		bool RequestOMBSNR(GetSerialNumberCallback callback);
	}
}
