/*
 * Entry point that hands one CommServerService instance to the service control manager through
 * ServiceBase.Run.
 */
using System.ServiceProcess;

namespace GALVONIA.WelraNor.Special.CommServerService
{
    static class Program
    {
        static void Main()
        {
            ServiceBase[] ServicesToRun;

            ServicesToRun = new ServiceBase[] { new CommServerService() };

            ServiceBase.Run(ServicesToRun);
        }
    }
}
