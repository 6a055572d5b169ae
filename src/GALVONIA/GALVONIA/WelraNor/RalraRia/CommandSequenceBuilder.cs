/*
 * Builds a command builder for a device by choosing a per-type creation method from the device's
 * type and then attaching sub-command objects to it. Each sub-command object comes from the shared
 * static factory and receives the builder it belongs to. File, list and drawing commands are
 * attached first, and BuildOptions then adds optional sub-commands according to the device's
 * option flags. The public entry point is CreateCommandBuilder, which also guarantees a command
 * list for devices that report no version.
 */
using System;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.RalraRia.Classic;
using GALVONIA.WelraNor.RalraRia.Classic.Drawing;
using GALVONIA.WelraNor.ProtocolLayer;


namespace GALVONIA.WelraNor.RalraRia
{
	/// <summary>
	/// Base class for creating command builders.
	/// </summary>
	internal abstract class CommandSequenceBuilder
	{		
		/// <summary>
		/// One factory instance serves every creation method; because the field is not readonly,
		/// assigning it changes what all later calls produce.
		/// </summary>
		internal static StdCommandSequenceFactory _factory = new StdCommandSequenceFactory();

		protected CommandSequenceBuilder()
		{
		}

		public static ICommands CreateCommandBuilder(IDevice device)
		{
			// instantiate command builder
			ICommands commandBuilder = null;
			GALVONIADeviceType deviceType = device.DeviceType;
			Version deviceVersion = device.Version;
			IDeviceOptions deviceOptions = null;
			// Only classic devices expose options, so for any other device deviceOptions stays
			// null when it is passed to the MAX and LEO_2 paths.
			if (device is IClassicDevice)
			{
				deviceOptions = ((IClassicDevice)device).Options;
			}

			switch (device.DeviceType)
			{
				case GALVONIADeviceType.MAX:
					commandBuilder = CreateMAXCommandBuilder(deviceType, deviceVersion, deviceOptions);
					break;
				case GALVONIADeviceType.DON:
					commandBuilder = CreateDONCommandBuilder(deviceType, deviceVersion);
					break;
				case GALVONIADeviceType.LEO:
					commandBuilder = CreateLEOCommandBuilder();
					break;
				case GALVONIADeviceType.LEO_2:
					commandBuilder = CreateLEO2CommandBuilder(deviceType, deviceVersion, deviceOptions);
					break;
				case GALVONIADeviceType.SOL:
					commandBuilder = _factory.CreateSolCommandBuilder();
					break;
				case GALVONIADeviceType.OMT:
					commandBuilder = CreateOMTCommandBuilder();
					break;
				// An unrecognised type still yields a plain CommandBuilder, so callers never
				// receive null from this switch.
				default:
					// unknown device type
					commandBuilder = new CommandBuilder();
					break;
			}

			// we need a clean command sequence, other wise we have to wait 
			// for devices that are not available
			if (device.Version == null)
			{
				// no version -> no communication
				// create new command list, so that we don't wait for 
				// unavailable device
				if (commandBuilder.CommandList == null)
				{
					// A list that already exists is kept; only a missing list is replaced with a
					// fresh one from ProtocolFactory.
					commandBuilder.CommandList = ProtocolFactory.CreateCommandList();
				}
			}
			return commandBuilder;
		}

		/// <summary>
		/// The cast to CommandBuilder throws InvalidCastException if the factory returns any other
		/// type. The same applies to the IDrawingCommands20 cast on the drawing commands.
		/// </summary>
		public static IDonCommands CreateDONCommandBuilder(GALVONIADeviceType deviceType, Version deviceVersion)
		{
			// instantiate command sequence
			CommandBuilder commandBuilder = (CommandBuilder)_factory.CreateDONCommandBuilder();

			// file system
			commandBuilder.File = _factory.CreateFileCommands(commandBuilder);

			// The builder must exist before this call, because each sub-command factory is handed
			// the builder it will belong to.
			commandBuilder.List = _factory.CreateListCommands(commandBuilder);

			// drawing commands
			((IDonCommands)commandBuilder).Drawing = (IDrawingCommands20)_factory.CreateDrawingCommands(commandBuilder);

			return commandBuilder;
		}

		public static ILeoCommands CreateLEOCommandBuilder()
		{
			// instantiate command sequence
			CommandBuilder commandBuilder = (CommandBuilder)_factory.CreateLEOCommandBuilder();

			// drawing commands
			((ILeoCommands)commandBuilder).Drawing = _factory.CreateDrawingCommands(commandBuilder);

			return commandBuilder;
		}

		/// <summary>
		/// The options flags are read directly, so options must be non-null. Each flag adds one
		/// sub-command set independently. For example, Legic and Bluetooth both true with ISO false
		/// sets Legic and BeltPrinter and leaves IsoTxp untouched.
		/// </summary>
		public static void BuildOptions(IDeviceOptions options, CommandBuilder cmdBuilder)
		{
			// available options
			if (options.LegicTransponderAvailable)
			{
				cmdBuilder.Legic = _factory.CreateLegicCommands(cmdBuilder);
			}
			if (options.ISOTransponderAvailable)
			{
				cmdBuilder.IsoTxp = _factory.CreateIsoTxpCommands(cmdBuilder);
			}
			if (options.BluetoothAvailable)
			{
				cmdBuilder.BeltPrinter = _factory.CreateBeltPrinterCommands(cmdBuilder);
			}
		}

		public static ILeo2Commands CreateLEO2CommandBuilder(GALVONIADeviceType deviceType, Version deviceVersion, IDeviceOptions deviceOptions)
		{
			// instantiate command sequence
			CommandBuilder commandBuilder = (CommandBuilder)_factory.CreateLEO2CommandBuilder();

			// file system
			commandBuilder.File = _factory.CreateFileCommands(commandBuilder);

			commandBuilder.List = _factory.CreateListCommands(commandBuilder);

			// drawing commands
			((ILeo2Commands)commandBuilder).Drawing = (IDrawingCommands20)_factory.CreateDrawingCommands(commandBuilder);

			// options
			BuildOptions(deviceOptions, commandBuilder);

			return commandBuilder;
		}

		public static IMaxCommands CreateMAXCommandBuilder(GALVONIADeviceType deviceType, Version deviceVersion, IDeviceOptions deviceOptions)
		{
			// instantiate command sequence
			CommandBuilder commandBuilder = (CommandBuilder)_factory.CreateMAXCommandBuilder();

			// file system
			commandBuilder.File = _factory.CreateFileCommands(commandBuilder);

			commandBuilder.List = _factory.CreateListCommands(commandBuilder);

			// drawing commands
			((IMaxCommands)commandBuilder).Drawing = (IDrawingCommands20)_factory.CreateDrawingCommands(commandBuilder);

			// options
			BuildOptions(deviceOptions, commandBuilder);
			return commandBuilder;
		}

		/// <summary>
		/// Like the LEO path, OMT gets only drawing commands, without the IDrawingCommands20 cast
		/// and with no file, list or option sub-commands.
		/// </summary>
		public static IOmtCommands CreateOMTCommandBuilder()
		{
			// instantiate command sequence
			CommandBuilder commandBuilder = (CommandBuilder)_factory.CreateOMTCommandBuilder();

			// drawing commands
			((IOmtCommands)commandBuilder).Drawing = _factory.CreateDrawingCommands(commandBuilder);

			return commandBuilder;
		}
	}
	
}
