using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    /// <summary>
    /// A <see cref="BeltPrinter"/>-micro is a serie of printer commands,
    /// executed by the device (e.g. the belt printer itself).
    /// </summary>
    internal class BeltPrinterMacro : Macro<BeltPrinterMacroCommands, IBeltPrinterCommands>, IBeltPrinterMacro, IBeltPrinterMacro2
    {
        internal BeltPrinterMacro(ISol device, BeltPrinter targetPrinter) :
            base(device, "data/printer/")
        {
            Commands = new BeltPrinterMacroCommands(targetPrinter, device);
        }
    }
}
