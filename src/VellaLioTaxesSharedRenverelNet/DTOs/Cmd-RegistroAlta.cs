/*
 * Request and reply for the registration command: the request wraps a FraCoreInfo with a
 * correction ID, and the reply returns two flags, a QR string and three identifier strings, all
 * strings defaulting to empty.
 */
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.SharedRenverelNet.DTOs
{
    public class CmdRegistroAlta_IN
    {
        public FraCoreInfo FacturaInfo;
        public int IdCorreccion;
    }
    
    public class CmdRegistroAlta_OUT
    {
        public bool ConControlFiscal;
        public bool EsNO_Verifactu;
        public string QR = "";
        public string DocumentIdentifier = "";
        public string DocumentIdentifierSub1 = "";
        public string DocumentIdentifierSub2 = "";

        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
