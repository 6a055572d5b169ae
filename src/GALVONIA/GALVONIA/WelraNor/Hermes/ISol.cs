/*
 * Declares the Sol device contract on top of IHermesDevice. It exposes checksums, reader and
 * scanner availability, display type, session values, and sub-interfaces for Bluetooth, messaging,
 * order card, cryptography, file IO, setup, device service, macros and Android. It can also
 * restart the device and erase user data.
 */
namespace GALVONIA.WelraNor.Hermes
{
	using System;

	using GALVONIA.WelraNor.Hermes.Maintenance;
	using GALVONIA.WelraNor.Hermes.Messaging;
	using GALVONIA.WelraNor.Hermes.Ordercard;
	using GALVONIA.WelraNor.Hermes.Cryptography;
	using GALVONIA.WelraNor.Hermes.FileIO;
	using GALVONIA.WelraNor.Hermes.DeviceService;
	using GALVONIA.WelraNor.Hermes.Electronical;
	using GALVONIA.WelraNor.Hermes.Android;
	using GALVONIA.WelraNor.Hermes.Bluetooth;

	public interface ISol : IHermesDevice
	{
		int		ResourceChecksum
		{ get; }

		int		DataChecksum
		{ get; }

		/// <summary>
		/// Unlike the int checksums above, this one is 16-bit unsigned, range 0 to 65535.
		/// </summary>
		UInt16	UserAppsChecksum
		{ get; }

		/// <summary>
		/// Gets the interface to the SOLs Bluetooth hardware.
		/// </summary>
		IBluetooth	Bluetooth
		{ get; }

		IMessaging	Messaging
		{ get; }

		IOrdercard	OrderCard
		{ get; }

		ICryptography	Cryptography
		{ get; }

		bool	IsMSRReaderAvailable
		{ get; }

		bool IsNFCReaderAvailable
		{ get; }

		bool IsHitagReaderAvailable
		{ get; }

		bool IsBarcodeScannerAvailable
		{ get; }

		SolDisplayType	DisplayType
		{ get; }

		void RestartSol ();
		void EraseUserData ();

		IFileIO	FileIO
		{ get; }

		ISetup	Setup
		{ get; }

		IDeviceService	DeviceService
		{ get; }

		int		SessionID
		{ get; }

		UInt32	SessionTime
		{ get; }

		IMacros	Macros
		{ get; }

		IAndroid	Android
		{ get; }
	}


	/// <summary>
	/// SolT is 0, so a default SolDisplayType reads as SolT.
	/// </summary>
	public enum SolDisplayType
	{
		SolT,
		SolO
	}

	/// <summary>
	/// Starts at 1, so a zeroed ScreenshotType names no format.
	/// </summary>
	internal enum ScreenshotType
	{
		Bmp = 1,
		Png = 2
	}
}
