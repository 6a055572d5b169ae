/*
 * Request and reply pair: the request names an installation and seller, and the reply's field
 * named ChainingDTO holds a ChainingTaxEventDTO.
 */
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    public class CmdChainingTaxEventInfoGET_IN
    {
        public string InstallationID;
        public string SellerNIF;
    }

    public class CmdChainingTaxEventInfoGET_OUT
    {
        public ChainingTaxEventDTO ChainingDTO;
        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
