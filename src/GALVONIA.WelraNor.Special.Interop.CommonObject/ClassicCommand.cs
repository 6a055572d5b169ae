/*
 * Holds one command's raw bytes in a serializable wrapper that exposes them read-only through
 * CommandData.
 */
using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    [Serializable]
    public class ClassicCommand
    {
        private readonly IList<byte> _commandData;
        public IList<byte> CommandData
        {
            get { return _commandData; }
        }

        public ClassicCommand(IList<byte> commandData)
        {
            // The caller's list is kept by reference, so later edits to it show through
            // CommandData.
            _commandData = commandData;
        }
    }
}
