/*
 * Settings window that saves through its ConfigVM's CmdGrabar whenever closing starts, even if
 * closing is then cancelled. The DataContext must be a ConfigVM, or the cast throws.
 */
using System.Windows;
using System.Windows.Controls;

namespace SelreTia
{
    /// <summary>
    /// Lógica de interacción para ConfigWindow.xaml
    /// </summary>
    public partial class ConfigWindow : Window
    {
        public ConfigWindow()
        {
            InitializeComponent();
        }

        protected override void OnClosing(System.ComponentModel.CancelEventArgs e)
        {
            base.OnClosing(e);
            ((ConfigVM)(DataContext)).CmdGrabar.Execute(null);
        }
    }
}
