using Syncfusion.Licensing;
using System.Windows;

namespace SelreTia
{
    /// <summary>
    /// Interaction logic for App.xaml
    /// </summary>
    public partial class App : Application
    {
    }

}
