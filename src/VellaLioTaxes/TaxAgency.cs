/*
 * Defines a tax agency as an ID, a country, a name delegate and its allowed fiscal control
 * systems, and builds a fixed registry of seven agencies keyed by ID. The registry is filled
 * during static initialization of TaxAgency_Set: Generate_TaxAgency_Set assigns each named static
 * field, then gathers those same instances into the dictionary, so a field and its dictionary
 * entry are one object. Every agency allows NOCONTROL, and AEAT, Araba, Bizkaia and Gipuzkoa each
 * add one more system.
 */
using System.Collections.Frozen;
using System.Collections.Immutable;

namespace VellaLio.Taxes;

public class TaxAgency
{
    /// <summary>
    /// Used as the registry key, so it must differ across agencies.
    /// </summary>
    public required TaxAgencyID ID;

    public required Country Country;

    public required IReadOnlyList<FiscalControl> FiscalControlSystems;

    /// <summary>
    /// Name of tax agency
    /// </summary>
    public required Func<string> Name;
}

public static class TaxAgency_Set
{
    /// <summary>
    /// This initializer runs first and assigns the agency fields below. Those fields have no
    /// initializers of their own, which keeps these assignments from being overwritten with null.
    /// </summary>
    public static readonly IReadOnlyDictionary<TaxAgencyID, TaxAgency> Agencies = Generate_TaxAgency_Set();

    /// <summary>
    /// España AEAT
    /// </summary>
    public static TaxAgency AGENCIA_AEAT;

    /// <summary>
    /// España Region Araba
    /// </summary>
    public static TaxAgency AGENCIA_ARABA;

    /// <summary>
    /// España Region Bizkaia
    /// </summary>
    public static TaxAgency AGENCIA_BIZKAIA;

    /// <summary>
    /// España Region Gipuzkoa
    /// </summary>
    public static TaxAgency AGENCIA_GIPUZKOA;

    /// <summary>
    /// España Region Navarra
    /// </summary>
    public static TaxAgency AGENCIA_NAVARRA;

    /// <summary>
    /// Principado de Andorra
    /// </summary>
    public static TaxAgency AGENCIA_ANDORRA;

    /// <summary>
    /// Declaration fiscal for other countries
    /// </summary>
    public static TaxAgency AGENCIA_OTROS_PAISES;

    /// <summary>
    /// Each agency's Name is a delegate, so its resource string is read when it is called, not when
    /// the registry is built.
    /// </summary>
    private static Dictionary<TaxAgencyID, TaxAgency> Generate_TaxAgency_Set()
    {
        AGENCIA_AEAT = new TaxAgency
        {
            ID = TaxAgencyID.AEAT,
            Name = () => Resources.Country_ES,
            Country = Country_Set.ES,
            FiscalControlSystems = [FiscalControl_Set.NOCONTROL, 
                                    FiscalControl_Set.VERIFACTU],
        };

        AGENCIA_ARABA = new TaxAgency
        {
            ID = TaxAgencyID.ARABA,
            Name = () => Resources.Country_ES_ARABA,
            Country = Country_Set.ES,
            FiscalControlSystems = [FiscalControl_Set.NOCONTROL,
                                    FiscalControl_Set.TICKETBAI_ARABA],
        };

        AGENCIA_BIZKAIA = new TaxAgency
        {   
            ID = TaxAgencyID.BIZKAIA,
            Name = () => Resources.Country_ES_BIZKAIA,
            Country = Country_Set.ES,
            FiscalControlSystems = [FiscalControl_Set.NOCONTROL,
                                    FiscalControl_Set.TICKETBAI_BIZKAIA],
        };

        AGENCIA_GIPUZKOA = new TaxAgency
        {
            ID = TaxAgencyID.GIPUZKOA,
            Name = () => Resources.Country_ES_GIPUZKOA,
            Country = Country_Set.ES,
            FiscalControlSystems = [FiscalControl_Set.NOCONTROL,
                                    FiscalControl_Set.TICKETBAI_GIPUZKOA],
        };

        // Navarra is Spanish but offers only NOCONTROL, unlike the other Spanish agencies.
        AGENCIA_NAVARRA = new TaxAgency
        {
            ID = TaxAgencyID.NAVARRA,
            Name = () => Resources.Country_ES_NAVARRA,
            Country = Country_Set.ES,
            FiscalControlSystems = [FiscalControl_Set.NOCONTROL],
        };

        AGENCIA_ANDORRA = new TaxAgency
        {
            ID = TaxAgencyID.ANDORRA,
            Name = () => Resources.Country_AD,
            Country = Country_Set.AD,
            FiscalControlSystems = [FiscalControl_Set.NOCONTROL],
        };

        // Agencies outside the listed regions use Country_Set.NONE and may only use NOCONTROL.
        AGENCIA_OTROS_PAISES = new TaxAgency
        {
            ID = TaxAgencyID.OTROS_PAISES,
            Name = () => Resources.Country_OTROS,
            Country = Country_Set.NONE,
            FiscalControlSystems = [FiscalControl_Set.NOCONTROL],
        };

        // ToDictionary throws if two agencies share an ID.
        var result = new TaxAgency[]
        {
            AGENCIA_AEAT,
            AGENCIA_ARABA,
            AGENCIA_BIZKAIA,
            AGENCIA_GIPUZKOA,
            AGENCIA_NAVARRA,

            AGENCIA_ANDORRA,

            AGENCIA_OTROS_PAISES,
        }
        .ToDictionary(c => c.ID);

        return result;
    }
}
