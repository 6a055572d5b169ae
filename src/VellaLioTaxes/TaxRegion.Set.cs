/*
 * Builds a fixed catalogue of nine tax regions in the static constructor. Each region pairs an
 * agency with a main tax taken from TaxDefinition_Set, plus the Spanish VAT regimes it allows and
 * some sample brackets. The named fields give direct access to each region, and Regions looks up
 * the same instances by identifier. Any exception thrown while building, such as a failed
 * definition lookup, becomes a TypeInitializationException, and every later access to this class
 * then fails.
 */
using VellaLio.Infrastructure.Shared;
using VellaLio.Taxes.ES;

namespace VellaLio.Taxes;

public static class TaxRegion_Set
{
    /// <summary>
    /// Points to the same dictionary as _regions, exposed through a read-only interface, so lookups
    /// here return the very objects held in the named fields.
    /// </summary>
    public static readonly IReadOnlyDictionary<TaxRegionID, TaxRegion> Regions;

    /// <summary>
    /// Keyed by each region's ID. Built once and never changed after the constructor.
    /// </summary>
    private static readonly Dictionary<TaxRegionID, TaxRegion> _regions;

    // -----------------------------------------------------------
    // Regiones Fiscales Existentes
    // -----------------------------------------------------------
    public static TaxRegion AEAT_PENINSULA_BALEARES;
    public static TaxRegion AEAT_CANARIAS;
    public static TaxRegion AEAT_CEUTA_MELILLA;
    public static TaxRegion FORAL_ARABA;
    public static TaxRegion FORAL_BIZKAIA;
    public static TaxRegion FORAL_GIPUZKOA;
    public static TaxRegion FORAL_NAVARRA;
    public static TaxRegion ANDORRA;
    public static TaxRegion OTROS;

    /// <summary>
    /// Runs once, before the first use of any member. Every named field must be assigned before the
    /// dictionary below is built from them, or the list would contain nulls. Assigning a field
    /// later does not update the dictionary.
    /// </summary>
    static TaxRegion_Set()
    {
        // Uses IVA as main tax with six regimes. It leaves out the T19 agriculture regime that the
        // four foral regions add.
        AEAT_PENINSULA_BALEARES = new()
        {
            ID = TaxRegionID.AEAT_PENINSULA_BALEARES,
            Name = () => "AEAT - Península y Baleares",
            Agency = TaxAgency_Set.AGENCIA_AEAT,
            MainTax = TaxDefinition_Set.TaxDefinitions[TaxDefinitionID.ES_IVA],
            ES_IVA_Regimes = [
                RegimenIva_Set.T01_RegimenGeneral,
                RegimenIva_Set.T02_Exportacion,
                RegimenIva_Set.T03_BienesUsadosArteColeccion,
                RegimenIva_Set.T04_OroInversion,
                RegimenIva_Set.T51_OperacionesEnRecargoDeEquivalencia,
                RegimenIva_Set.T52_OperacionesEnRegimenSimplificado
            ],
            ExampleTaxBrackets = [
                TaxBracket_Example.IVA_GENERAL,
                TaxBracket_Example.IVA_REDUCIDO,
                TaxBracket_Example.IVA_SUPERREDUCIDO_A,
                TaxBracket_Example.IVA_SUPERREDUCIDO_B,
                TaxBracket_Example.IVA_PRIMERA_NECESIDAD,
                TaxBracket_Example.IVA_EXENTO,
                TaxBracket_Example.IVA_TABACO
            ]
        };

        // Main tax is IGIC, yet the sample brackets reuse the IVA examples. Only the general
        // regime T01 is offered.
        AEAT_CANARIAS = new()
        {
            ID = TaxRegionID.AEAT_CANARIAS,
            Name = () => "AEAT - Canarias",
            Agency = TaxAgency_Set.AGENCIA_AEAT,
            MainTax = TaxDefinition_Set.TaxDefinitions[TaxDefinitionID.CANARIAS_IGIC],
            ES_IVA_Regimes = [ RegimenIva_Set.T01_RegimenGeneral ],
            ExampleTaxBrackets = [
                TaxBracket_Example.IVA_GENERAL,
                TaxBracket_Example.IVA_REDUCIDO,
                TaxBracket_Example.IVA_SUPERREDUCIDO_A,
                TaxBracket_Example.IVA_SUPERREDUCIDO_B,
                TaxBracket_Example.IVA_PRIMERA_NECESIDAD,
                TaxBracket_Example.IVA_EXENTO,
                TaxBracket_Example.IVA_TABACO  ]
        };

        // IPSI with only T01 and no sample brackets, so callers must cope with an empty
        // ExampleTaxBrackets.
        AEAT_CEUTA_MELILLA = new()
        {
            ID = TaxRegionID.AEAT_CEUTA_MELILLA,
            Name = () => "AEAT - Ceuta y Melilla",
            Agency = TaxAgency_Set.AGENCIA_AEAT,
            MainTax = TaxDefinition_Set.TaxDefinitions[TaxDefinitionID.CEME_IPSI],
            ES_IVA_Regimes = [RegimenIva_Set.T01_RegimenGeneral],
            ExampleTaxBrackets = []
        };

        // Araba, Bizkaia, Gipuzkoa and Navarra share the same seven regimes, with T19 added, and
        // the same seven brackets. They differ only in ID, display name and agency, so a change to
        // one list usually has to be repeated in all four.
        FORAL_ARABA = new()
        {
            ID = TaxRegionID.FORAL_ARABA,
            Name = () => "Diputación Foral de Álava",
            Agency = TaxAgency_Set.AGENCIA_ARABA,
            MainTax = TaxDefinition_Set.TaxDefinitions[TaxDefinitionID.ES_IVA],
            ES_IVA_Regimes = [
                RegimenIva_Set.T01_RegimenGeneral,
                RegimenIva_Set.T02_Exportacion,
                RegimenIva_Set.T03_BienesUsadosArteColeccion,
                RegimenIva_Set.T04_OroInversion,
                RegimenIva_Set.T19_RegimenEspecialAgriculturaGanaderiaPesca,
                RegimenIva_Set.T51_OperacionesEnRecargoDeEquivalencia,
                RegimenIva_Set.T52_OperacionesEnRegimenSimplificado
            ],
            ExampleTaxBrackets = [
                TaxBracket_Example.IVA_GENERAL,
                TaxBracket_Example.IVA_REDUCIDO,
                TaxBracket_Example.IVA_SUPERREDUCIDO_A,
                TaxBracket_Example.IVA_SUPERREDUCIDO_B,
                TaxBracket_Example.IVA_PRIMERA_NECESIDAD,
                TaxBracket_Example.IVA_EXENTO,
                TaxBracket_Example.IVA_TABACO  ]
        };

        // Same shape as Araba. Only the Bizkaia agency and name differ.
        FORAL_BIZKAIA = new()
        {
            ID = TaxRegionID.FORAL_BIZKAIA,
            Name = () => "Diputación Foral de Bizkaia",
            Agency = TaxAgency_Set.AGENCIA_BIZKAIA,
            MainTax = TaxDefinition_Set.TaxDefinitions[TaxDefinitionID.ES_IVA],
            ES_IVA_Regimes = [
                RegimenIva_Set.T01_RegimenGeneral,
                RegimenIva_Set.T02_Exportacion,
                RegimenIva_Set.T03_BienesUsadosArteColeccion,
                RegimenIva_Set.T04_OroInversion,
                RegimenIva_Set.T19_RegimenEspecialAgriculturaGanaderiaPesca,
                RegimenIva_Set.T51_OperacionesEnRecargoDeEquivalencia,
                RegimenIva_Set.T52_OperacionesEnRegimenSimplificado
            ],
            ExampleTaxBrackets = [
                TaxBracket_Example.IVA_GENERAL,
                TaxBracket_Example.IVA_REDUCIDO,
                TaxBracket_Example.IVA_SUPERREDUCIDO_A,
                TaxBracket_Example.IVA_SUPERREDUCIDO_B,
                TaxBracket_Example.IVA_PRIMERA_NECESIDAD,
                TaxBracket_Example.IVA_EXENTO,
                TaxBracket_Example.IVA_TABACO  ]
        };

        // Same shape as Araba, bound to the Gipuzkoa agency.
        FORAL_GIPUZKOA = new()
        {
            ID = TaxRegionID.FORAL_GIPUZKOA,
            Name = () => "Diputación Foral de Gipuzkoa",
            Agency = TaxAgency_Set.AGENCIA_GIPUZKOA,
            MainTax = TaxDefinition_Set.TaxDefinitions[TaxDefinitionID.ES_IVA],
            ES_IVA_Regimes = [
                RegimenIva_Set.T01_RegimenGeneral,
                RegimenIva_Set.T02_Exportacion,
                RegimenIva_Set.T03_BienesUsadosArteColeccion,
                RegimenIva_Set.T04_OroInversion,
                RegimenIva_Set.T19_RegimenEspecialAgriculturaGanaderiaPesca,
                RegimenIva_Set.T51_OperacionesEnRecargoDeEquivalencia,
                RegimenIva_Set.T52_OperacionesEnRegimenSimplificado
            ],
            ExampleTaxBrackets = [
                TaxBracket_Example.IVA_GENERAL,
                TaxBracket_Example.IVA_REDUCIDO,
                TaxBracket_Example.IVA_SUPERREDUCIDO_A,
                TaxBracket_Example.IVA_SUPERREDUCIDO_B,
                TaxBracket_Example.IVA_PRIMERA_NECESIDAD,
                TaxBracket_Example.IVA_EXENTO,
                TaxBracket_Example.IVA_TABACO  ]
        };

        // Same shape as Araba. The display name marks its IVA as foral, though MainTax is still
        // the shared ES_IVA definition.
        FORAL_NAVARRA = new()
        {
            ID = TaxRegionID.FORAL_NAVARRA,
            Name = () => "Comunidad Foral de Navarra (IVA Foral)",
            Agency = TaxAgency_Set.AGENCIA_NAVARRA,
            MainTax = TaxDefinition_Set.TaxDefinitions[TaxDefinitionID.ES_IVA],
            ES_IVA_Regimes = [
                RegimenIva_Set.T01_RegimenGeneral,
                RegimenIva_Set.T02_Exportacion,
                RegimenIva_Set.T03_BienesUsadosArteColeccion,
                RegimenIva_Set.T04_OroInversion,
                RegimenIva_Set.T19_RegimenEspecialAgriculturaGanaderiaPesca,
                RegimenIva_Set.T51_OperacionesEnRecargoDeEquivalencia,
                RegimenIva_Set.T52_OperacionesEnRegimenSimplificado
            ],
            ExampleTaxBrackets = [
                TaxBracket_Example.IVA_GENERAL,
                TaxBracket_Example.IVA_REDUCIDO,
                TaxBracket_Example.IVA_SUPERREDUCIDO_A,
                TaxBracket_Example.IVA_SUPERREDUCIDO_B,
                TaxBracket_Example.IVA_PRIMERA_NECESIDAD,
                TaxBracket_Example.IVA_EXENTO,
                TaxBracket_Example.IVA_TABACO  ]
        };

        // No Spanish VAT regimes and no sample brackets. Code reading ES_IVA_Regimes gets an empty
        // collection here rather than null.
        ANDORRA = new()
        {
            ID = TaxRegionID.ANDORRA,
            Name = () => "Andorra",
            Agency = TaxAgency_Set.AGENCIA_ANDORRA,
            MainTax = TaxDefinition_Set.TaxDefinitions[TaxDefinitionID.ANDORRA_IGI],
            ES_IVA_Regimes = [],
            ExampleTaxBrackets = []
        };

        // Catch-all region with its own agency and tax definition. Like Andorra, both collections
        // are empty.
        OTROS = new()
        {
            ID = TaxRegionID.OTROS,
            Name = () => "Otros países",
            Agency = TaxAgency_Set.AGENCIA_OTROS_PAISES,
            MainTax = TaxDefinition_Set.TaxDefinitions[TaxDefinitionID.OTROS],
            ES_IVA_Regimes = [],
            ExampleTaxBrackets = []
        };

        // A region must appear in this list to be found through Regions, even if its field is set.
        // ToDictionary throws ArgumentException if two regions share an ID, so each ID here must
        // be distinct. Keys come from each object's ID property, not from its field name or
        // position, so the order of the list does not affect lookups.
        _regions = new List<TaxRegion>
        {
            AEAT_PENINSULA_BALEARES,
            AEAT_CANARIAS,
            AEAT_CEUTA_MELILLA,
            FORAL_ARABA,
            FORAL_BIZKAIA,
            FORAL_GIPUZKOA,
            FORAL_NAVARRA,
            ANDORRA,
            OTROS
        }.ToDictionary(c => c.ID);

        // Assigned last, once every region is in the dictionary. For example,
        // Regions[TaxRegionID.ANDORRA] returns the same object as the ANDORRA field.
        Regions = _regions;
    }
}
