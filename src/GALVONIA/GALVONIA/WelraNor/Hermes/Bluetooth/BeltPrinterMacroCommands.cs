using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    /// <summary>
    /// This class extends the command list of a <see cref="BeltPrinterCommands"/>-Object
    /// by additional commands which should be available in certain situations.
    /// </summary>
    internal class BeltPrinterMacroCommands : BeltPrinterCommands
    {
        internal BeltPrinterMacroCommands(BeltPrinter printer, ISol device) : base(printer, device)
        {

        }
    }
}
