using System;

namespace GALVONIA.WelraNor.Hermes.Ordercard
{
  public interface IOrdercard : IDisposable
  {
    event EventHandler<ResultEventArgs> ResultReceived;

    /// <summary>
    /// Enables the ordercard reading with terminal specific timeout
    /// </summary>
    /// <param name="timeout">timeout to use</param>
    void Enable(byte timeout);
    void Disable();
  }
}
