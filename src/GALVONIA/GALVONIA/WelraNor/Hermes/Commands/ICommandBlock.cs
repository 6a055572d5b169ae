/*
 * A command block: its service, both as HermesService and as an int, an ID, sub-commands and
 * command data.
 */
using GALVONIA.WelraNor.Serialization;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Commands
{
    public interface ICommandBlock: ICommand, ISerialization
    {
        HermesService Service { get; set; }
        int ServiceByVal { get; set; }
        int ID { get; set; }
        ICommandList Commands { get; }
        DataPackageView CommandData { get; }
    }
}
