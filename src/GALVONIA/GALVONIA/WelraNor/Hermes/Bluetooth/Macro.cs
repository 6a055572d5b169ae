/*
 * Stores a command collection as a macro file on the device. Write serializes every command block
 * after a fixed 5-byte header and saves the result under targetPath plus the macro ID written as
 * four hex digits. The ID of the last write is remembered, so the parameterless Write can repeat
 * it.
 */
using System.Collections.Generic;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.FileIO;
using NLog;

namespace GALVONIA.WelraNor.Hermes.Bluetooth {
    class Macro<CMD_TYPE, CMD_TYPE_IF> : IMacro<CMD_TYPE_IF>, IMacro
        where CMD_TYPE : ICommandBlockSource, CMD_TYPE_IF {
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Bluetooth.Macro");
        private ISol _device;
        private FileIOService _service;
        private CMD_TYPE _commands;

        internal Macro(ISol device, string defaultPath = "res/macros/") {
            _device = device;
            _service = _device.FileIO as FileIOService;
            this.TargetPath = defaultPath;
        }

        protected string DefaultPath { get; private set; }

        /// <summary>
        /// Both casts go through object because the compiler cannot convert directly between the
        /// two generic parameters. A value that is not a CMD_TYPE throws InvalidCastException.
        /// </summary>
        public CMD_TYPE_IF Commands {
            get {
                return (CMD_TYPE_IF)(object)_commands;
            }
            set {
                this._commands = (CMD_TYPE)(object)value;
            }
        }

        public string TargetPath { get; private set; }

        public int? ID { get; private set; }

        /// <summary>
        /// ID.Value throws if no earlier Write(int...) call has set the ID.
        /// </summary>
        public void Write() {
            this.Write(ID.Value);
        }

        public void Write(int macroId) {
            this.Write(macroId, TargetPath);
        }

        public void Write(int macroId, string targetPath) {
            // The range 0 to 0xffff guarantees the "X4" file name is exactly four hex digits.
            if (macroId < 0 || macroId > 0xffff) {
                throw new System.Exception(string.Format("macroId out of range:{0}", macroId));
            }
            // The ID is recorded before the empty check, so it changes even when nothing is
            // written.
            ID = macroId;
            IList<ICommandBlock> commandBlocks = _commands.CommandBlocks;
            if (commandBlocks.Count == 0) {
                _logger.Warn("Macro with id " + macroId.ToString() + " cannot be written because it does not contain any data");
                return;
            }
            // For example, macro 26 with the default path gives "res/macros/001A".
            string filepath = string.Format(targetPath + macroId.ToString("X4"), macroId);
            using (IFile file = _device.FileIO.OpenFile(filepath, OpenFileMode.WriteErase)) {
                List<byte> macro = new List<byte>();
                byte[] header = { 0x3a, 0x29, 0xa3, 0xc5, 0x01 };
                macro.AddRange(header);
                // Each block must be a CommandBlock; any other implementation makes the foreach
                // cast throw.
                foreach (CommandBlock cb in commandBlocks) {
                    macro.AddRange(cb.RawData);
                }
                file.Write(macro);
            }
        }
    }
}
