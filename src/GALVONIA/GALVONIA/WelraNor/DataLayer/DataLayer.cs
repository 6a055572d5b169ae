/*
 * Declares the server settings: listen port, remote access, allowed addresses and remote config
 * changes. Also declares a data client that connects to an OM network through a serial port at a
 * given baud rate.
 */
namespace GALVONIA.WelraNor.DataLayer
{
	using System;
	using System.Net;

	using GALVONIA.WelraNor.Utils;

	internal interface IServerConfig
	{
		int		ListenPort
		{ get; set; }

		bool	RemoteConnectionEnabled
		{ get; set; }

		IPAddress[]	RestrictedToIpAddresses
		{ get; set; }

		bool	AllowRemoteConfigChanges
		{ get; set; }
	}


	
	internal interface IDataClient : System.IDisposable, IOMComm
	{
		void ConnectOMNetwork(string RS232Port, GALVONIA_BaudRate baudRate);
	}

}
