using GALVONIA.WelraNor.Serialization;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Commands
{
    internal interface ICommandBlock: ICommand, ISerialization
    {
        HermesService Service { get; set; }
        int ServiceByVal { get; set; }
        int ID { get; set; }
        ICommandList Commands { get; }
        DataPackageView CommandData { get; }
    }
}
