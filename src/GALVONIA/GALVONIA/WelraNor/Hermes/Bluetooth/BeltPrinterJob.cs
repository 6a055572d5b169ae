using System;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Logging;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    /// <summary>
    /// A <see cref="BeltPrinter"/> job represents the interaction between remote job (the command sequence) and the local job
    /// (the return)
    /// </summary>
    internal class BeltPrinterJob : IBeltPrinterJob
    {
        private IHermesDevice _device;
        private BeltPrinterCommands _commands;
        protected BeltPrinter _printer;


        internal BeltPrinterJob(BeltPrinter printer, IHermesDevice device, IBTService btService)
        {
            _printer = printer;
            _device = device;
            _printer.Result += _printer_Result;
        }

        private void _printer_Result(object sender, EventArgs e)
        {
            if (Completed != null)
            {
                using (EventLogger.EventScope("BeltPrinterJob", "Completed"))
                {
                    Completed(this, (BeltprinterEventArgs)(object)e);
                }
            }
        }

        /// <summary>
        /// This event is fired when a microprogram has been finished.
        /// </summary>
        internal event EventHandler JobClosedEventHandler;

        /// <summary>
        /// Closes the commands, fires the <see cref="JobClosedEventHandler"/> and detaches from the printer.
        /// </summary>
        internal void OnJobClose()
        {
            ((BeltPrinterCommands)Commands).Close();
            if (JobClosedEventHandler != null)
            {
                JobClosedEventHandler(this, EventArgs.Empty);
            }
            _printer.Result -= _printer_Result;
        }

        #region IBeltPrinterJob Members

        public void Close()
        {
            OnJobClose();
        }

        public IBeltPrinterCommands Commands
        {
            get
            {
                return _commands;
            }
            internal set
            {
                _commands = (BeltPrinterCommands)value;
            }
        }

        public event EventHandler<BeltprinterEventArgs> Completed;
        #endregion

        internal void Transmit()
        {
            foreach (CommandBlock block in _commands.CommandBlocks)
            {
                _device.Commands.CommandList.Add(block);
            }
            _commands.CommandBlocks.Clear();
        }
    }
}
