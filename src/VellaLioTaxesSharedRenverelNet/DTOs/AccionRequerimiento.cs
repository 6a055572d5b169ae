/*
 * Four actions numbered 0 to 3: generate, check pending, send pending, correct code.
 */
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.SharedRenverelNet.DTOs
{
    public enum AccionRequerimiento
    {
        Generar          = 0,
        CheckPendientes  = 1,
        EnviarPendientes = 2,
        CorregirCodigo   = 3
    }
}
