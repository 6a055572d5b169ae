/*
 * Request and reply for the configuration command: the request carries version, owner and
 * installation IDs, the per-seller configs and a few flags, and the reply returns per-seller
 * errors plus error, description and warning strings that default to empty.
 */
using System.Collections.Generic;
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.SharedRenverelNet.DTOs
{
    public class CmdConfig_IN
    {        
        public string VersionRenverelNet;
        public string OwnerID;
        public string InstallationID;
        public List<SellerConfig> SellerConfigs;
        public bool FCR;
        public int CertifExpirationWarningDays;
        public bool DatabaseChange;
    }
    
    public class CmdConfig_OUT
    {
        public List<SellerConfigError> SellerConfigErrors;

        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
        public string Avisos = "";
    }
}
