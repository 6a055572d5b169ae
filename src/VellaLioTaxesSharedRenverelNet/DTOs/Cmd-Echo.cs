/*
 * Request and reply for the echo command; the reply carries EchoOut next to the usual error
 * strings.
 */
namespace VellaLio.Taxes.SharedRenverelNet.DTOs
{
    public class CmdEcho_IN
    {
        public string EchoIn;
    }
    public class CmdEcho_OUT
    {
        public string EchoOut;

        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
