/*
 * Handles the OMB device, leaving sending and receiving to DeviceBase and only choosing what
 * happens to a telegram that gets a negative acknowledgement.
 */
namespace GALVONIA.WelraNor.ProtocolLayer.Device
{
    using GALVONIA.WelraNor.Utils;

    internal class OMBDevice : DeviceBase
    {
        public OMBDevice(int serialNr, ICommunication protocframer, ProtocolHandler protocolhandler) 
            : base(serialNr, protocframer, protocolhandler)
        {
        }

		protected override DeviceBase.NakAction GetActionForNak(NakReason reason)
        {
            DeviceBase.NakAction nakAction;
            // These two reasons drop the telegram; any other reason leads to a repeat.
            if ((reason == NakReason.SAME_TEL_NR) || (reason == NakReason.WAIT_FOR_POWER_ON))
            {
                nakAction = DeviceBase.NakAction.DROP;
            }
            else
            {
                nakAction = DeviceBase.NakAction.REPEAT;
            }
            return nakAction;
        }
    }
}
