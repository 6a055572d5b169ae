/*
 * Queue entry telling the device worker whether to raise a received-telegram or power-on event for
 * Data.
 */
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices.Galvonia7;

namespace GALVONIA.WelraNor.Classic
{
  internal class RawClassicCommandBlock
  {
    public enum RawClassicCommandType
    {
      ReceivedTel,
      PowerOn
    }
    

    public RawClassicCommandType commandType;
    public ITelegramType0 Data;
  }
}
