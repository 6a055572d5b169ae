/*
 * Maps a FiscalControlVersionID to the engine that handles it, pairing each ID with its matching
 * FiscalControlVersion_Set entry and passing the TimeProvider through.
 */
using VellaLio.Infrastructure;

using VellaLio.Taxes.Shared;
using VellaLio.Taxes.TicketBAI.v1_2_2;
using VellaLio.Taxes.Schemas.VeriFactu;

namespace VellaLio.Taxes.TaxSystem;

public static class TaxEngineFactory {

    /// <summary>
    /// The Araba and Gipuzkoa IDs share one engine class, which only the version argument tells
    /// apart. Only the Bizkaia engine receives the serialization. Any unlisted ID yields null, so
    /// callers must check the result before use.
    /// </summary>
    public static TaxEngine? Create(FiscalControlVersionID versionID, TimeProvider timeProvider, ICmdSerialization serialization)
        => versionID switch
        {
            FiscalControlVersionID.NONE => new TaxEngineNeutro(FiscalControlVersion_Set.NOCONTROL_1_0, timeProvider),
            FiscalControlVersionID.TBAI_ARABA_1_2_2 => new TicketBaiTaxEngineGipuzkoaAraba_1_2_2(FiscalControlVersion_Set.TBAI_ARABA_1_2_2, timeProvider),
            FiscalControlVersionID.TBAI_BIZKAIA_1_2_2 => new TicketBaiTaxEngineBizkaia_1_2_2(FiscalControlVersion_Set.TBAI_BIZKAIA_1_2_2, timeProvider, serialization),
            FiscalControlVersionID.TBAI_GIPUZKOA_1_2_2 => new TicketBaiTaxEngineGipuzkoaAraba_1_2_2(FiscalControlVersion_Set.TBAI_GIPUZKOA_1_2_2, timeProvider),
            FiscalControlVersionID.VERIFACTU_1_0 => new VeriFactuTaxEngine_1_0_1(FiscalControlVersion_Set.VERIFACTU_1_0, timeProvider),
            _ => null,
        };
}
