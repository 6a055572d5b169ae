/*
 * Ties the Android command builder to a device. Queued commands are flushed into the device just
 * before it saves its command blocks, and incoming raw blocks for the Android service are decoded
 * into events and extras. The constructor subscribes to PreSaveCommandBlocks when the target is a
 * HermesDevice, and Dispose removes that subscription, so the device keeps a reference to this
 * service until Dispose runs.
 */
using System;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.Hermes;

namespace GALVONIA.WelraNor.Hermes.Android
{
	class AndroidService : AndroidServiceCommands, IHermesService, IAndroidInternal, IAndroid
	{
		private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.Hermes.AndroidService");

		public event EventHandler<ReceivedCommandBlockEventArgs> ReceivedCommandBlock;

		// this constructor is internally used by the device manager to create a service on demand
		public AndroidService(IHermesDevice target)
		{
			Device = target;

			HermesDevice hdevice = target as HermesDevice;
			if (hdevice != null)
				hdevice.PreSaveCommandBlocks += AndroidService_PreSaveCommandBlocks;
		}

		/// <summary>
		/// Reading CommandBlocks empties the pending list, so each queued command is handed to the
		/// device exactly once.
		/// </summary>
		void AndroidService_PreSaveCommandBlocks(object sender, EventArgs e)
		{
			// collect all Android commands and put them into their blocks
			if (Device != null)
			{
				// commands to get transferred to handheld 
				Device.Commands.AddCMDBlock(CommandBlocks);
			}
		}

		#region IHermesService Members

		public HermesService ServiceType
		{
			get { return HermesService.ANDROID; }
		}

		/// <summary>
		/// Returns true for every block carrying the Android service id, including one with a
		/// nonzero block ID that is only logged. Subscribers are notified before decoding, so they
		/// see the block even if DecodeCommandBlock throws.
		/// </summary>
		public bool DecodeReceivedComandBlock(RawCommandBlock commandBlock)
		{

			if (commandBlock.ServiceId == (int)ServiceType)
			{
				ICommandBlock block = new CommandBlock(commandBlock);

				if (block.ID == 0)
				{
					if (ReceivedCommandBlock != null)
						ReceivedCommandBlock(this, new ReceivedCommandBlockEventArgs(block));

					DecodeCommandBlock(block);
				}
				else AndroidService._logger.Error("A telegram for the nonexistent Android subsystem with ID " + block.ID + " has been received.");

				return true;
			}

			return false;
		}

		#endregion

		#region IDisposable Members

		public void Dispose()
		{
			HermesDevice hdevice = Device as HermesDevice;
			if (hdevice != null)
				hdevice.PreSaveCommandBlocks -= AndroidService_PreSaveCommandBlocks;
		}

		#endregion
	}
}
