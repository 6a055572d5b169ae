/*
 * Forwards raw command bytes to ProtocolFactory.CreateCommand, so callers get a parsed ICommand
 * without reaching the factory themselves.
 */
using System.Collections.Generic;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Commands
{
    static class CmdBuilder
    {
        public static ICommand CreateCommand(IList<byte> data)
        {
            return ProtocolFactory.CreateCommand(data);
        }
    }
}
