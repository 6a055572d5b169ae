/*
 * Contract for a sink that receives log messages as plain strings.
 */
namespace VellaLio.Taxes.SharedRenverelNet.Log
{
    public interface ILog
    {
        void Add(string message);
    }
}
