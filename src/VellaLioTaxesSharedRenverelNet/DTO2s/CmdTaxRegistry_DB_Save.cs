/*
 * Request that stores a list of TaxRegistryDTO under a ContextID, answered with only error fields.
 */
using System.Collections.Generic;

namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    public class CmdTaxRegistry_DB_Save_IN
    {
        public string ContextID;
        public List<TaxRegistryDTO> Lista;
    }

    public class CmdTaxRegistry_DB_Save_OUT
    {
        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
