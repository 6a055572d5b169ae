/*
 * Static creation points for the services of a Hermes device. Every call builds a new service
 * object; nothing is cached here.
 */
using System;
using GALVONIA.WelraNor.Hermes.Bluetooth;
using GALVONIA.WelraNor.Hermes;
using GALVONIA.WelraNor.Hermes.FileIO;
using GALVONIA.WelraNor.Hermes.Android;
using GALVONIA.WelraNor.Hermes.Maintenance;
using GALVONIA.WelraNor.Hermes.Diagnostics;

namespace GALVONIA.WelraNor.Hermes
{
	internal class ServiceFactory
	{
		public static IFrontend CreateFrontend(IHermesDevice device)
		{
			return CreateFrontend(device, null);
		}

		/// <summary>
		/// Init runs with macroService, which is null when this is reached through the one-argument
		/// overload.
		/// </summary>
		internal static IFrontend CreateFrontend(IHermesDevice device, IMacrosInternal macroService)
		{
			Frontend res = new Frontend(device);
			res.Init(macroService);
			return res;
		}

		internal static FileIOService CreateFileIO(IHermesDevice device)
		{
			return new FileIOService(device);
		}

		internal static IBluetooth CreateBluetooth(ISol device)
		{
			return new BluetoothService(device);
		}

		internal static IMacrosInternal CreateMacros(IHermesDevice device)
		{
			return new Macros(device);
		}

		internal static IAndroidInternal CreateAndroid(IHermesDevice device)
		{
			if (device.IsEmulation && device.Version >= new Version(1, 29, 1, 0))
			{
				return new AndroidService(device);
			}
			return null; // for old devices & sol the android service does not exist at all
		}

		internal static IMaintenance CreateMaintenance(IHermesDevice device)
		{
			return new MaintenanceService(device);
		}

		/// <summary>
		/// Takes the concrete HermesDevice type rather than the interface.
		/// </summary>
		internal static IDiagnostics CreateDiagnostics(GALVONIA.WelraNor.Devices.Hermes.HermesDevice device)
		{
			return new DiagnosticsService(device);
		}

	}
}
