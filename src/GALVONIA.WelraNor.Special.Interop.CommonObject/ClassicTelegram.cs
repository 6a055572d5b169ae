/*
 * Represents one classic telegram as a serial number, an instruction code and a list of commands,
 * all fixed at construction and exposed read-only. ToString renders all three as a single line of
 * text.
 */
using System;
using System.Collections.Generic;
using System.Text;

namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    [Serializable]
    public class ClassicTelegram
    {
        private readonly int _serialNo;
        private readonly int _instruction;
        private readonly IList<ClassicCommand> _commands;

        public ClassicTelegram(int serialNo, int instruction, IList<ClassicCommand> commands)
        {
            _serialNo = serialNo;
            _instruction = instruction;
            // Only the reference is readonly; the list's contents can still be changed through it.
            _commands = commands;
        }

        public int SerialNo
        {
            get { return _serialNo; }
        }

        public int Instruction
        {
            get { return _instruction; }
        }

        public IList<ClassicCommand> Commands
        {
            get { return _commands; }
        }

        public override string ToString()
        {
            StringBuilder builder = new StringBuilder();

            builder.Append("SNR=");
            builder.Append(SerialNo);
            builder.Append("; INSTR=");
            // The instruction is written in uppercase hex, e.g. 255 becomes FF and -1 becomes
            // FFFFFFFF.
            builder.Append(Instruction.ToString("X"));
            builder.Append("; COMMANDS=[");

            // A comma goes before every command but the first; with no commands the text ends in
            // COMMANDS=[], e.g. SNR=12; INSTR=FF; COMMANDS=[].
            bool isFirst = true;
            foreach (ClassicCommand cmd in _commands)
            {
                if (!isFirst)
                    builder.Append(", ");
                isFirst = false;

                builder.Append(cmd.ToString());
            }

            builder.Append("]");

            return builder.ToString();
        }
    }
}
