/*
 * Declares the classic device contracts. The public-facing device raises ReceivedTelegram and
 * offers Write, WriteSequence, Transmit and a BeginInvoke/EndInvoke pair. Its internal side also
 * takes power-on and telegram input, sends telegrams and reports errors. An encoding provider and
 * a factory that wraps an IDevice complete the set.
 */
namespace GALVONIA.WelraNor.Classic
{
	using System;
	using System.Text;

	using GALVONIA.WelraNor.Devices;

	using GALVONIA.WelraNor.DataLayer;

	using GALVONIA.WelraNor.Utils;

	internal interface ICommonClassicDevice : IDisposable
	{
		event EventHandler<ReceivedTelegramEventArgs>	ReceivedTelegram;

		int		SerialNumber
		{ get; }

		Object	Tag
		{ get; set; }

		Encoding	UsedEncoding
		{ get; set; }

		IAsyncResult BeginInvoke(Delegate method, params Object[] args);
		Object EndInvoke(IAsyncResult asyncResult);

		void WriteSequence(params byte[] data);
		void Write(string format, params object[] args);

		bool Transmit();
		bool Transmit(byte instr);
	}

	/// <summary>
	/// Adds the power-on and error events to the public contract, along with the entry points that
	/// feed received and outgoing telegrams.
	/// </summary>
	internal interface ICommonClassicDeviceInternal : ICommonClassicDevice, IDisposable
	{
		event EventHandler<ReceivedTelegramEventArgs>	ReceivedPowerOn;
		event EventHandler<ErrorProviderEventArgs>		ErrorProvider;

		void ProcessPowerOn(ITelegramType0 type0Tele);
		void ProcessTelegram(ITelegramType0 type0Tele);
		void SendInternal(ITelegramType0 telegram);
	}

	internal interface IDefaultEncodingProvider
	{
		Encoding	DefaultEncoding
		{ get; }
	}

	/// <summary>
	/// Shares its name with GALVONIA.WelraNor.Devices.IDeviceFactory. Code that imports both
	/// namespaces must qualify the name, or the reference is ambiguous.
	/// </summary>
	internal interface IDeviceFactory
	{
		ICommonClassicDeviceInternal CreateCommonDevice(IDevice dev);
	}
}
