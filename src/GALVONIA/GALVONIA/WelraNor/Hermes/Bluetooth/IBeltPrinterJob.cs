using System;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    /// <summary>
    /// Encapsulates the complete creating and execution of a BluePrint Job.
    /// </summary>
    public interface IBeltPrinterJob
    {
        IBeltPrinterCommands Commands
        {
            get;
        }

        void Close();

        event EventHandler<BeltprinterEventArgs> Completed;
    }
}
