/*
 * Two service contracts. ICmdTaxes covers registration, configuration, cloud sync, echo,
 * finalization, file import, requirement and event-log commands. ICmdTaxesNET covers chaining
 * info, storage of tax and tax-event registries, UI event info and summaries through the DTO2s
 * types. Every method takes an optional msTimeout that defaults to -1.
 */
using VellaLio.Taxes.SharedRenverelNet.DTO2s;
using VellaLio.Taxes.SharedRenverelNet.DTOs;

namespace VellaLio.Taxes.SharedRenverelNet
{
    public interface ICmdTaxes
    {
        CmdRegistroAlta_OUT ComandoRegistroAlta(CmdRegistroAlta_IN cmd, int msTimeout = -1);

        CmdConfig_OUT ComandoConfig(CmdConfig_IN cmd, int msTimeout = -1);

        CmdCloudSync_OUT ComandoCloudSync(CmdCloudSync_IN cmd, int msTimeout = -1);

        CmdEcho_OUT ComandoEcho(CmdEcho_IN cmd, int msTimeout = -1);

        CmdFinalizar_OUT ComandoFinalizar(CmdFinalizar_IN cmd, int msTimeout = -1);

        /// <summary>
        /// Import file
        /// </summary>
        /// <param name="cmd"></param>
        /// <param name="msTimeout"></param>
        /// <returns></returns>
        CmdProcess_OUT ComandoProcess(CmdProcess_IN cmd, int msTimeout = -1);

        CmdRequerimiento_OUT ComandoRequerimiento(CmdRequerimiento_IN cmd, int msTimeout = -1);

        CmdRegistroEventos_OUT ComandoRegistroEventos(CmdRegistroEventos_IN cmd, int msTimeout = -1);
    }

    public interface ICmdTaxesNET
    {
        CmdChainingInfoGET_OUT ComandoChainingInfoGET(CmdChainingInfoGET_IN cmd, int msTimeout = -1);

        /// <summary>
        /// Takes the ChainingDTO itself rather than a request wrapper, and answers with only error
        /// fields.
        /// </summary>
        CmdSimple_OUT ComandoChainingInfoSET(ChainingDTO dto, int msTimeout = -1);

        /// <summary>
        /// Adds a single TaxRegistryDTO, whereas TaxRegistry_DB_Save takes a list wrapped in a
        /// request carrying a ContextID.
        /// </summary>
        CmdSimple_OUT ComandoTaxRegistry_DB_Add(TaxRegistryDTO dto, int msTimeout = -1);

        CmdTaxRegistry_DB_Load_OUT TaxRegistry_DB_Load(CmdTaxRegistry_DB_Load_IN cmd, int msTimeout = -1);

        CmdTaxRegistry_DB_Save_OUT TaxRegistry_DB_Save(CmdTaxRegistry_DB_Save_IN cmd, int msTimeout = -1);

        CmdSimple_OUT ComandoUIEventInfo(CmdUIEventInfo_IN cmd, int msTimeout = -1);

        CmdChainingTaxEventInfoGET_OUT ComandoChainingTaxEventInfoGET(CmdChainingTaxEventInfoGET_IN cmd, int msTimeout = -1);

        CmdSimple_OUT ComandoChainingTaxEventInfoSET(ChainingTaxEventDTO dto, int msTimeout = -1);

        /// <summary>
        /// The event-registry counterpart: one TaxEventRegistryDTO here, while
        /// TaxEventRegistry_DB_Save takes a list under a ContextID.
        /// </summary>
        CmdSimple_OUT ComandoTaxEventRegistry_DB_Add(TaxEventRegistryDTO dto, int msTimeout = -1);

        CmdTaxEventRegistry_DB_Load_OUT TaxEventRegistry_DB_Load(CmdTaxEventRegistry_DB_Load_IN cmd, int msTimeout = -1);

        CmdTaxEventRegistry_DB_Save_OUT TaxEventRegistry_DB_Save(CmdTaxEventRegistry_DB_Save_IN cmd, int msTimeout = -1);

        CmdSummary_DB_Load_OUT Summary_DB_Load(CmdSummary_DB_Load_IN cmd, int msTimeout = -1);
    }
}
