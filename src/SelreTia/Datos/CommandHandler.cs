// The view models' command; written from its callers in
// SelreTia (an action and whether it may run).
using System;
using System.Windows.Input;

namespace SelreTia
{
    public class CommandHandler : ICommand
    {
        readonly Action accion;
        readonly Func<bool> puedeEjecutar;

        public CommandHandler(Action accion, Func<bool> puedeEjecutar)
        {
            this.accion = accion;
            this.puedeEjecutar = puedeEjecutar;
        }

        public event EventHandler CanExecuteChanged
        {
            add { CommandManager.RequerySuggested += value; }
            remove { CommandManager.RequerySuggested -= value; }
        }

        public bool CanExecute(object parameter) => puedeEjecutar();

        public void Execute(object parameter) => accion();
    }
}
