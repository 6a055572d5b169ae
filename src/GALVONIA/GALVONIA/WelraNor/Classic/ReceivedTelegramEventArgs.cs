using System;
using GALVONIA.WelraNor;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Devices.Classic;

namespace GALVONIA.WelraNor.Classic
{
  /// <summary>
  /// Arguments of the EventHandler for an received telegram .
  /// </summary>
  internal class ReceivedTelegramEventArgs : EventArgs
  {
    private ICommonClassicDevice _device;
    private byte[] _data;
    private byte _instr;

    internal ReceivedTelegramEventArgs(ICommonClassicDevice device, byte instr, byte[] bytes)
    {
      _device = device;
      _data = bytes;
      _instr = instr;
    }

    /// <summary>
    /// The device of the received telegram.
    /// </summary>
    public ICommonClassicDevice Device
    {
      get { return _device; }
      set { _device = value; }
    }

    /// <summary>
    /// The data of the received telegram.
    /// </summary>
    public byte[] Data
    {
      get { return _data; }
      set { _data = value; }
    }

    /// <summary>
    /// The instruction code of the received telegram.
    /// </summary>
    public byte Instruction
    {
      get { return _instr; }
      set { _instr = value; }
    }
  }
}
