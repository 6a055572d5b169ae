/*
 * Filter for loading a list of TaxRegistryDTO by seller, pending state, sending mode, owner,
 * installation, series, date bounds, exact ID and requirement code. The reply returns the list
 * with error fields.
 */
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet.DTOs;
using System;
using System.Collections.Generic;

namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    public class CmdTaxRegistry_DB_Load_IN
    {
        public string ContextID;
        public string                   sellerNIF;
        /// <summary>
        /// An int lets this filter carry three states, where a bool could carry only two.
        /// </summary>
        public int                      pending;         // Castea a un Signo3StateID.    0 = null;      -1;     1
        /// <summary>
        /// Nullable, so null is distinct from every real mode.
        /// </summary>
        public TaxSendingMode?          taxSendingMode;
        public string                   ownerID;
        public string                   installationID;
        public string                   serie;
        public DateTime?                fechaInicial;
        public DateTime?                fechaFinal;
        public int                      ID_Exacto;
        public string                   codigoRequerimiento;
    }

    public class CmdTaxRegistry_DB_Load_OUT
    {
        public List<TaxRegistryDTO> Lista;
        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
