/*
 * Requests a TaxEventInfoSummary for one installation and seller over the FechaInicial to
 * FechaFinal range. The reply returns it with an error code and description.
 */
using VellaLio.Taxes.Shared;
using System;

namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    /// <summary>
    /// cmd.InstallationID, cmd.SellerNIF, cmd.FechaInicial, cmd.FechaFinal
    /// </summary>
    public class CmdSummary_DB_Load_IN
    {
        public string InstallationID;
        public string SellerNIF;
        public DateTime FechaInicial;
        public DateTime FechaFinal;
    }

    public class CmdSummary_DB_Load_OUT
    {
        public TaxEventInfoSummary SummaryInfo;
        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
