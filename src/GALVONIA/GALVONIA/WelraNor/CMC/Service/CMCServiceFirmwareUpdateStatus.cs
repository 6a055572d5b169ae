using System;

namespace GALVONIA.WelraNor.CMC.Service
{
	/// <summary>
	/// This struct tells whether a current firmware update has been completed,
	/// is still in progress or the update has failed.
	/// </summary>
	internal struct CMCServiceFirmwareUpdateStatus
	{
		/// <summary>
		/// Describes the status of the update progress of a CMC device.
		/// </summary>
		public enum Status
		{
			/// <summary>
			/// The update of the firmware is currently in progress.
			/// </summary>
			InProgress = 0,

			/// <summary>
			/// The update has been finished unexpectedly.
			/// </summary>
			Exception,

			/// <summary>
			/// The CMC has been rebooted. The device can now be powered on again.
			/// </summary>
			WaitingForPowerOn,

			/// <summary>
			/// The update has been finished successfully.
			/// </summary>
			Success,

			/// <summary>
			/// The update has failed.
			/// </summary>
			Failure
		}


		/// <summary>
		/// Get the current status of the update progress.
		/// </summary>
		public Status status;

		/// <summary>
		/// Describes the current status of all involved parties.
		/// </summary>
		public string description;
	}
}
