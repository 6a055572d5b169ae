/*
 * Request and reply for the cloud sync command; RequirementCode and both error strings default to
 * empty, so unset values serialize as "" rather than null.
 */
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.SharedRenverelNet.DTOs
{
    public class CmdCloudSync_IN
    { 
        public string SellerNIF;
        public string RequirementCode = "";
        public bool AllOwnerIDs;
        public TaxSendingMode TaxSendingMode;
    }
    public class CmdCloudSync_OUT
    {
        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
