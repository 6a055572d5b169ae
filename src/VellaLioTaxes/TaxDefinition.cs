/*
 * Holds the fixed catalogue of tax kinds and their display names. The static constructor builds
 * five TaxDefinition instances once, exposes each as a static field and indexes them all by ID in
 * one dictionary.
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace VellaLio.Taxes;

/// <summary>
/// Pairs an ID with a name delegate. Both members are required, so an object initializer must set
/// them, and Name produces its text on each call.
/// </summary>
public class TaxDefinition
{
	public required TaxDefinitionID         ID;
	public required Func<String>            Name;
}

/// <summary>
/// Definición de tipos de impuesto y su descripción para mostrar al usuario
/// </summary>
public static class TaxDefinition_Set
{
    /// <summary>
    /// This is a read-only view over the same dictionary instance as _taxDefinitionsByID, not a
    /// copy.
    /// </summary>
    public static readonly IReadOnlyDictionary<TaxDefinitionID, TaxDefinition> TaxDefinitions;
    private static readonly Dictionary<TaxDefinitionID, TaxDefinition> _taxDefinitionsByID;

    static TaxDefinition_Set()
    {
        // The static fields declared below have no initializers, so these assignments are the
        // values they keep.
        ES_IVA = new TaxDefinition
        {
            ID = TaxDefinitionID.ES_IVA,
            Name = () => "Impuesto sobre el consumo (IVA)",
        };
        CANARIAS_IGIC = new TaxDefinition
        {
            ID = TaxDefinitionID.CANARIAS_IGIC,
            Name = () => "Impuesto sobre el consumo (IGIC)",
        };
        CEME_IPSI = new TaxDefinition
        {
            ID = TaxDefinitionID.CEME_IPSI,
            Name = () => "Impuesto sobre el consumo (IPSI)",
        };
        ANDORRA_IGI = new TaxDefinition
        {
            ID = TaxDefinitionID.ANDORRA_IGI,
            Name = () => "Impuesto General Indirecto",
        };
        OTROS = new TaxDefinition
        {
            ID = TaxDefinitionID.OTROS,
            Name = () => "Otros (no fiscales)",
        };

        List<TaxDefinition>               list                   = [ES_IVA, CANARIAS_IGIC, CEME_IPSI, ANDORRA_IGI, OTROS];
        // ToDictionary throws if two definitions share an ID, so a new kind needs a distinct ID
        // and must be added to this list to be found by lookup.
        _taxDefinitionsByID               = list.ToDictionary(c => c.ID);
        TaxDefinitions                    = _taxDefinitionsByID;
    }

    public static TaxDefinition ES_IVA;
    public static TaxDefinition CANARIAS_IGIC;
    public static TaxDefinition CEME_IPSI;
    public static TaxDefinition ANDORRA_IGI;
    public static TaxDefinition OTROS;
}
