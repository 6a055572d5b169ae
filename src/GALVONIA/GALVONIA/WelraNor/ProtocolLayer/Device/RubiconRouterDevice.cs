/*
 * Device variant that never forwards telegrams sent to it and drops every NAK. It adopts the
 * serial number from host login telegrams before the base class handles them.
 */
namespace GALVONIA.WelraNor.ProtocolLayer.Device
{
    using NLog;
    using GALVONIA.WelraNor.ProtocolLayer.Compression;
    using GALVONIA.WelraNor.Utils;

    internal class RubiconRouterDevice : DeviceBase
    {
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.Device.RubiconRouterDevice");

        public RubiconRouterDevice(int serialNr, ICommunication protocframer, ProtocolHandler protocolhandler)
            : base(serialNr, protocframer, protocolhandler)
        {

        }

        /// <summary>
        /// Every NAK reason maps to DROP.
        /// </summary>
        protected override NakAction GetActionForNak(NakReason reason)
        {
            return NakAction.DROP;
        }

        protected override void SendOverride(ICompressibleTelegram tele)
        {
            _logger.Debug("Router received telegram {0}, will not be forwarded.", tele);
        }

        public override void ReceivedTelegramType0(ITelegramType0 data)
        {
            // the router takes over the serial number sent with a host login
            if (data.Instruction == Type0_Instruction.HOST_LOGIN_INSTR) 
            {
                // The serial number is set before the base call, so the base handling of this
                // login already sees the new value.
                this._serialNumber = data.SerialNumber;
            }

            base.ReceivedTelegramType0(data);
        }
    }
}
