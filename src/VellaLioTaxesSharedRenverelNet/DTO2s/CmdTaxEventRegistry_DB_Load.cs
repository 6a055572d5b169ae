/*
 * Filter for loading a list of TaxEventRegistryDTO by seller, installation, date bounds, exact ID,
 * event type and GetLast, answered with that list and error fields.
 */
using System;
using System.Collections.Generic;

namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    public class CmdTaxEventRegistry_DB_Load_IN
    {
        public string ContextID;
        public bool Tracking;
        public string SellerNIF;
        public string InstallationID;
        /// <summary>
        /// Nullable, so either bound can be left unset.
        /// </summary>
        public DateTime? FechaInicial;
        public DateTime? FechaFinal;
        public int  ID_Exacto;
        public int TaxEventType;      // Castea a un VellaLio.Taxes.Shared.TaxEventType
        public bool GetLast;
    }
    
    public class CmdTaxEventRegistry_DB_Load_OUT
    {
        public List<TaxEventRegistryDTO> Lista;
        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
