/*
 * Base for front-end commands: one command type byte followed by a growable payload that
 * subclasses fill through CommandData. RawData joins the two on read and splits them on write, and
 * RawDataLength is always one more than the payload count.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.ProtocolLayer;
using NLog;

namespace GALVONIA.WelraNor.Hermes.Commands
{
    internal class HermesCommand : CommandImpl
    {
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Commands.HermesCommand");

        private byte _commandType;
        private List<byte> _commandData = new List<byte>();

        protected HermesCommand(Hermes.Forms.HermesFrontendCommand commandType)
        {
            _commandType = (byte)commandType;
        }

        public Hermes.Forms.HermesFrontendCommand CommandType
        {
            get { return (Forms.HermesFrontendCommand)_commandType; }
        }

        public byte CommandTypeByVal
        {
            get { return _commandType; }
        }

        protected List<byte> CommandData
        {
            get { return _commandData; }
        }

        #region ICommand members
        public override byte[] RawData
        {
            get
            {
                // Type 0x10 with payload 01 02 gives 10 01 02.
                byte[] result = new byte[RawDataLength];
                result[0] = _commandType;
                _commandData.CopyTo(result, 1);
                return result;
            }
            set
            {
                // An empty array is ignored, so the previous type and payload stay; otherwise the
                // payload is replaced entirely.
                if (value.Length > 0)
                {
                    _commandType = value[0];
                    _commandData.Clear();
                    for (int i = 1; i < value.Length; i++)
                    {
                        _commandData.Add(value[i]);
                    }
                }
            }
        }
        #endregion

        public override int RawDataLength
        {
            get { return 1 + _commandData.Count; }
        }
    }
}
