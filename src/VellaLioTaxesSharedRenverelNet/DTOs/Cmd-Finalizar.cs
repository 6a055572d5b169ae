/*
 * Request and reply for the finalize command: two boolean flags in, and error code and
 * description, empty by default, out.
 */
namespace VellaLio.Taxes.SharedRenverelNet.DTOs
{
    public class CmdFinalizar_IN
    {
        public bool Finalizar;
        public bool AccionDebug;
    }

    public class CmdFinalizar_OUT
    {
        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
