/*
 * A reply that carries only an error code and description, both starting empty.
 */
namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    public class CmdSimple_OUT
    {
        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
