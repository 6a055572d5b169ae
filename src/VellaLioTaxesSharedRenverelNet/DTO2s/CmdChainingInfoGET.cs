/*
 * Request and reply pair: the request names an installation and seller, and the reply carries a
 * ChainingDTO with error fields.
 */
namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    public class CmdChainingInfoGET_IN
    {
        public string InstallationID;
        public string SellerNIF;
    }

    public class CmdChainingInfoGET_OUT
    {
        public ChainingDTO ChainingDTO;
        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
