/*
 * Contract for a device network. It lists its devices, inspects once with a callback or repeatedly
 * at an interval, resets, and raises an event for each added or removed device.
 */
namespace GALVONIA.WelraNor.Devices.Network
{
	using System;
	using System.Collections.Generic;

	using GALVONIA.WelraNor.Utils;
	using GALVONIA.WelraNor.Devices.Classic;

	internal interface IGalvoniaNetwork : IDisposable
	{
		IList<INetworkDevice> GetNetworkDevices();

		bool InspectNetwork(InspectNetworkCallback callback);

		void StartNetworkInspection(TimeSpan interval);
		void StopNetworkInspection();

		bool ResetNetwork();

		event EventHandler<NetworkDeviceAddedEventArgs>		NetworkDeviceAdded;
		event EventHandler<NetworkDeviceRemovedEventArgs>	NetworkDeviceRemoved;
	}

	internal delegate void InspectNetworkCallback(IGalvoniaNetwork network);
}
