using VellaLio.Taxes.ES;

namespace VellaLio.Taxes;

public class TaxRegion
{
    public required TaxRegionID ID;
    public required Func<string> Name;
    public required TaxAgency Agency;
    public required TaxDefinition MainTax;
    public required IReadOnlyList<RegimenIva> ES_IVA_Regimes;
    public required List<TaxBracket> ExampleTaxBrackets;
}

public static class TaxRegionID_Extensions
{
    /// <summary>
    /// Retorna el ID del impuesto principal de la región fiscal. En España peninsular, es el IVA con ID = TaxDefinitionID.IVA
    /// </summary>
    public static TaxDefinitionID GetTaxDefinitionID(this TaxRegionID taxRegionID)
    {
        try { return TaxRegion_Set.Regions[taxRegionID].MainTax.ID; }
        catch { return TaxDefinitionID.OTROS; }
    }

    /// <summary>
    /// Retorna el ID del sistema de control fisca, en caso de requerirse uno, de la región fiscal.
    /// </summary>
    /// <param name="taxRegionID">Región fiscal.</param>
    /// <param name="fiscalControlEnabled"> Indica si se habilita el sistema de control fiscal.</param>
    /// <returns>El ID del sistema de control fiscal de la región o None si no aplica.</returns>
    public static FiscalControlID GetFiscalControlID(this TaxRegionID taxRegionID, bool fiscalControlEnabled)
    {
        try { FiscalControl? retorno = TaxRegion_Set.Regions[taxRegionID].Agency.FiscalControlSystems.Where(x => x.FiscalControlEnabled == fiscalControlEnabled).FirstOrDefault(); return retorno == null ? FiscalControlID.NONE : retorno.ID; }
        catch { return FiscalControlID.NONE; }
    }
    /// <summary>
    /// Retorna el ID del sistema de control fiscal, en caso de requerirse uno, de la región fiscal.
    /// </summary>
    /// <param name="taxRegionID">Región fiscal.</param>
    /// <param name="fiscalControlEnabled"> Indica si se habilita el sistema de control fiscal.</param>
    /// <returns>El ID del sistema de control fiscal de la región o None si no aplica.</returns>
    public static FiscalControlLiceID GetFiscalControlLiceID(this TaxRegionID taxRegionID, bool fiscalControlEnabled) => GetFiscalControlID(taxRegionID, fiscalControlEnabled).GetLiceID();
    /// <summary>
    /// Retorna el ID de la versión del sistema de control fiscal de la región fiscal.
    /// </summary>
    /// <param name="taxRegionID">Region fiscal.</param>
    /// <param name="fiscalControlEnabled">Indica si se habilita el sistema de control fiscal.</param>
    /// <returns>El ID de la versión del sistema de control fiscal o None si no aplica.</returns>
    public static FiscalControlVersionID GetFiscalControlVersionID(this TaxRegionID taxRegionID, bool fiscalControlEnabled)
    {
        try { FiscalControl? retorno = TaxRegion_Set.Regions[taxRegionID].Agency.FiscalControlSystems.Where(x => x.FiscalControlEnabled == fiscalControlEnabled).LastOrDefault(); return retorno == null ? 0 : retorno.Versions.Last().ID; }
        catch { return 0; }
    }
    /// <summary>
    /// Retorna el país de la región fiscal.
    /// </summary>
    /// <param name="taxRegionID">Región fiscal.</param>
    /// <returns>País.</returns>
    public static Country GetCountry(this TaxRegionID taxRegionID)
    {
        try { return TaxRegion_Set.Regions[taxRegionID].Agency.Country; }
        catch { return Country_Set.NONE; }
    }
    /// <summary>
    /// Retorna el impuesto principal de la región fiscal.
    /// </summary>
    /// <param name="taxRegionID">Región fiscal.</param>
    /// <returns>Impuesto principal.</returns>
    public static TaxDefinitionID GetMainTaxID(this TaxRegionID taxRegionID)
    {
        try { return TaxRegion_Set.Regions[taxRegionID].MainTax.ID; }
        catch { return TaxDefinitionID.OTROS; }
    }
}
