/*
 * A state whose only behaviour runs when its Load event fires: it logs a warning naming the
 * device, then clears the screen and prints a fixed message, relying on Commands implementing
 * ILeoCommands.
 */
using System;
using GALVONIA.WelraNor.RalraRia.Classic;

namespace GALVONIA.WelraNor.FunctionLayer.OMStateMachine
{
	internal class DeviceNotSupportedState : OMStateImpl
	{
		static NLog.Logger _logger = NLog.LogManager.GetLogger(
			"GALVONIA.WelraNor.FunctionLayer.OMStateMachine");

		public DeviceNotSupportedState() : base()
		{
			Load += new EventHandler(DeviceNotSupportedState_Load);
		}

		private void DeviceNotSupportedState_Load(object sender, EventArgs e)
		{
			_logger.Warn("DeviceNotSupportedState.DeviceNotSupportedState_Load - Not supported device detected: " + Device);

			ILeoCommands cmd = Commands as ILeoCommands;

			// Display Message 
			cmd.ClearScreen();
			string msg = "Your device is not supported.";
			cmd.PrintText(msg);
		}
	}
}
