/*
 * Request and reply for the process command: a single flag in, and error code and description out.
 */
namespace VellaLio.Taxes.SharedRenverelNet.DTOs
{
    public class CmdProcess_IN
    {
        public bool BackgroundProcessActive;
    }

    public class CmdProcess_OUT
    {
        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
