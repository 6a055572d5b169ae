/*
 * Contract that takes an incoming message string and returns a string result.
 */
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.SharedRenverelNet
{
    public interface IAgrupadorComandosEntrantes
    {
        string Procesa(string mensajeIn);
    }
}
