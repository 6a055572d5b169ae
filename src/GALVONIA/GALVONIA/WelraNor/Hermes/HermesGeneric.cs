/*
 * Declares the Hermes service contract. A service names its type, decodes raw command blocks
 * handed to it and raises ReceivedCommandBlock. A separate source interface exposes a list of
 * command blocks.
 */
namespace GALVONIA.WelraNor.Hermes
{
	using System;
	using System.Collections.Generic;


	using GALVONIA.WelraNor.Hermes.Android;
	using GALVONIA.WelraNor.Hermes.Bluetooth;
	using GALVONIA.WelraNor.Hermes.Data;
	using GALVONIA.WelraNor.Hermes.Electronical;
	using GALVONIA.WelraNor.Hermes.Maintenance;
	using GALVONIA.WelraNor.Hermes.Messaging;
	using GALVONIA.WelraNor.Hermes.Menu;
	using GALVONIA.WelraNor.Hermes.Ordercard;
	using GALVONIA.WelraNor.Hermes.Cryptography;
	using GALVONIA.WelraNor.Hermes.FileIO;
	using GALVONIA.WelraNor.Hermes.DeviceService;


	using GALVONIA.WelraNor.Devices;

	using GALVONIA.WelraNor.Utils;
	using GALVONIA.WelraNor.Utils.Hermes;

	internal interface	IHermesService : IDisposable
	{
		Commands.HermesService	ServiceType
		{ get; }

		/// <summary>
		/// Takes one raw block at a time and returns a bool; the event is the other way this
		/// contract reports.
		/// </summary>
		bool DecodeReceivedComandBlock(RawCommandBlock commandBlock);

		event EventHandler<ReceivedCommandBlockEventArgs> ReceivedCommandBlock;
	}

	internal interface ICommandBlockSource
	{
		/// <summary>
		/// Returns a mutable List, not a read-only view, so any holder can add or remove blocks
		/// directly.
		/// </summary>
		List<Commands.ICommandBlock> CommandBlocks
		{
			get;
		}
	}
}
