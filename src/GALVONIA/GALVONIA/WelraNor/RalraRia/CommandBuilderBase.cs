/*
 * Builds protocol commands from raw telegram bytes and records each one in a command list.
 * SendSequence checks the length, copies the bytes, creates the command through ProtocolFactory
 * and passes it to the virtual CommandCreated hook. By default the hook appends the command to
 * CommandList, which is created lazily on first access.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;
using NLog;
using GALVONIA.Text;

namespace GALVONIA.WelraNor.RalraRia
{
    class CommandBuilderBase : ICommands
    {
        private readonly static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.RalraRia.CommandBuilder");

        ICommandList _cmdList;


        public virtual ICommandList CommandList
        {
            get
            {
                // Setting the property to null makes the next read create a fresh list from
                // ProtocolFactory.
                if (_cmdList == null)
                {
                    _cmdList = ProtocolFactory.CreateCommandList();
                }
                return _cmdList;
            }
            set
            {
                _cmdList = value;
            }
        }

        /// <summary>
        /// event handler after a command was created
        /// </summary>
        /// <param name="cmd">new created command object</param>
        protected internal virtual void CommandCreated(ICommand cmd)
        {
            // Reading CommandList here triggers the lazy creation, so this check fails only if the
            // factory or an override returns null.
            if (CommandList != null)
            {
                CommandList.Add(cmd);
            }
        }

        public virtual ICommand SendSequence(System.Collections.Generic.IList<byte> data)
        {
            byte[] byteArray = new byte[data.Count];
            data.CopyTo(byteArray, 0);
            return this.SendSequence(byteArray);
        }

        public virtual ICommand SendSequence(params byte[] data)
        {
            // 238 bytes is the largest telegram allowed; a 239-byte sequence is logged and
            // rejected with ArgumentOutOfRangeException.
            if (data.Length > 238)
            {
                string s =
                    string.Format(
                        "It is only allowed to send telgrams with a length of {0} bytes maximum. Your telegram has a length of {1} byte.",
                        238, data.Length);
                _logger.Error(s);
                throw new ArgumentOutOfRangeException("Telegram length", s);
            }
            // The copy keeps the command independent of later changes to the caller's array.
            byte[] sendBuffer = new byte[data.Length];
            data.CopyTo(sendBuffer, 0);
            _logger.Debug("CommandBuilder.SendSequence start");
            // The hex conversion runs only when Info logging is enabled.
            if (_logger.IsInfoEnabled)
            {
                _logger.Info("SendSequence: {0}", GALVONIA.Text.Convert.ToAsciiHex(sendBuffer));
            }
            ICommand cmd = ProtocolFactory.CreateCommand(sendBuffer);
            this.CommandCreated(cmd);
            _logger.Debug("CommandBuilder.SendSequence end");
            return cmd;
        }
    }
}
