/*
 * Extends IDevice for Hermes devices with a BeginInvoke/EndInvoke pair, a PreTransmit event, and
 * access to commands, resources, data, connection type and IP address. It also declares a thread
 * check.
 */
namespace GALVONIA.WelraNor.Hermes
{
	using System;
	using System.Net;
    
	using GALVONIA.WelraNor.Hermes.Android;
	using GALVONIA.WelraNor.Hermes.Commands;
	using GALVONIA.WelraNor.Hermes.Data;
	using GALVONIA.WelraNor.Hermes.FileIO;
	using GALVONIA.WelraNor.Hermes.Resources;
	using GALVONIA.WelraNor.Hermes.Security;


	using GALVONIA.WelraNor.DataLayer;

	using GALVONIA.WelraNor.Utils;
	using GALVONIA.WelraNor.Utils.Hermes;

	using GALVONIA.WelraNor.Devices;

	public interface IHermesDevice : IDevice
	{
		/// <summary>
		/// Each IAsyncResult returned by BeginInvoke is the token to pass to EndInvoke to get the
		/// call's result.
		/// </summary>
		System.IAsyncResult BeginInvoke(Delegate method, params Object[] args);
		Object EndInvoke(IAsyncResult asyncResult);

		event EventHandler	PreTransmit;

		IHermes Commands
		{ get; }

		IResources	Resources
		{ get; }

		IData	Data
		{ get; }

		HermesManager.ConnectionType	ConnectionType
		{ get; }

		IPAddress	IPAddress
		{ get; }
	}

	internal interface IHermesTreadVerification
	{
		void VerifyThread();
	}
	

}
