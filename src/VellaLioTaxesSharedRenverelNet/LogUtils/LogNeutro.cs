/*
 * ILog that discards every message; NamedPipeClient and NamedPipeServer fall back to it when given
 * no log.
 */
using VellaLio.Taxes.SharedRenverelNet.Log;

namespace VellaLio.Taxes.SharedRenverelNet.LogUtils
{
    public class LogNeutro : ILog
    {
        public void Add(string message)
        {
        }
    }
}
