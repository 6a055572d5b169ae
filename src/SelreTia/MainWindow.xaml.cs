/*
 * Hosts the main window, whose DataContext must hold an EstadosVisualesVM. On load, and each time
 * the configuration window closes, it moves itself to the configured screen and maximizes there;
 * closing the config window also reloads the view model's config. Closing the main window runs the
 * view model's finalize command. Only one configuration window is open at a time.
 */
using System;
using System.Windows;

using VisorEntregaDatos;

namespace SelreTia
{
    /// <summary>
    /// Lógica de interacción para MainWindow.xaml
    /// </summary>
    public partial class MainWindow : Window
    {
        #region variables
        ConfigWindow configWindow;
        #endregion

        #region metodos

        /// <summary>
        /// Converts the window's position and size to an integer rectangle and asks Windows Forms
        /// for the screen holding most of it.
        /// </summary>
        public static System.Windows.Forms.Screen GetCurrentScreen(Window window)
        {
            System.Drawing.Rectangle windowBounds = new System.Drawing.Rectangle(
                (int)window.Left,
                (int)window.Top,
                (int)window.Width,
                (int)window.Height);

            return System.Windows.Forms.Screen.FromRectangle(windowBounds);
        }


        /// <summary>
        /// An index past the last screen falls back to the first one, so index 2 with two screens
        /// gives 0. The window is made Normal first so it can be moved and resized, then maximized
        /// on the target.
        /// </summary>
        void SetTargetDisplay(int indexPantalla)
        {
            if (indexPantalla >= System.Windows.Forms.Screen.AllScreens.Length)
            {
                indexPantalla = 0;
            }

            this.WindowState = WindowState.Normal;

            var targetScreen = System.Windows.Forms.Screen.AllScreens[indexPantalla];

            // Moves the window only when it is not already on the target screen.
            if (GetCurrentScreen(this)!=targetScreen)
            {
                Left = targetScreen.WorkingArea.Left;
                Top = targetScreen.WorkingArea.Top;
                Width = targetScreen.WorkingArea.Width;
                Height = targetScreen.WorkingArea.Height;
            }

            this.WindowState = WindowState.Maximized;
        }
        #endregion

        #region constructores
        public MainWindow()
        {
            Syncfusion.Licensing.SyncfusionLicenseProvider.RegisterLicense("YOUR-SYNCFUSION-LICENSE-KEY");

            InitializeComponent();
        }
        #endregion

        #region handlers
        private void ConfigMenuItem_Click(object sender, RoutedEventArgs e)
        {
            // An open config window is brought to the front instead of creating a second one.
            if (this.configWindow is null)
            {
                this.configWindow = new ConfigWindow();
                configWindow.Show();

                configWindow.Closed += ConfigWindow_Closed;

            }
            else
            {
                configWindow.Activate();
            }

        }

        private void ConfigWindow_Closed(object sender, EventArgs e)
        {
            EstadosVisualesVM viewModel = (EstadosVisualesVM)this.DataContext;

            // Reapplies the screen and the config, because either may have changed in the config
            // window.
            SetTargetDisplay(viewModel.IndexPantallaAlEntrar);

            viewModel.RefrescarConfig();

            // Unsubscribing and clearing the field lets the next menu click create a fresh window.
            this.configWindow.Closed -= ConfigWindow_Closed;
            this.configWindow = null;
        }

        private void SalirMenuItem_Click(object sender, RoutedEventArgs e)
        {
            Close();
        }

        private void Window_Closing(object sender, System.ComponentModel.CancelEventArgs e)
        {
            EstadosVisualesVM viewModel = (EstadosVisualesVM)this.DataContext;

            // Stops the REST host and deactivates the log before the window closes.
            viewModel.CmdFinalizar.Execute(null);
        }

        private void Window_Loaded(object sender, RoutedEventArgs e)
        {
            EstadosVisualesVM viewModel = (EstadosVisualesVM)this.DataContext;
            
            SetTargetDisplay(viewModel.IndexPantallaAlEntrar);
        }
        #endregion
    }
}
