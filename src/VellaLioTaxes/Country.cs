namespace VellaLio.Taxes;

/// <summary>
/// This class represents a country for the TicketBAI system.<br/>
/// 
/// <para>Short description for both systems involved:</para>
/// <see href="https://en.wikipedia.org/wiki/ISO_3166-1_numeric"/>.<br/>
/// <see href="https://en.wikipedia.org/wiki/List_of_ISO_3166_country_codes"/>.<br/>
/// <see href="https://ec.europa.eu/taxation_customs/controlling-eu-member-states-territories-isoalpha-2-codes_en"/>.<br/>
/// 
/// <para>Other references that were less helpful:</para>
/// <see href="https://ec.europa.eu/eurostat/web/nuts/correspondence-tables/country-codes"/>.<br/>
/// <see href="https://unstats.un.org/unsd/tradekb/knowledgebase/country-code/"/>.<br/>
/// </summary>
public class Country
{
    /// <summary>
    /// Defines the code of a country using the ISO-3166 standard.
    /// </summary>
    public readonly int NumericISO;

    /// <summary>
    /// Defines the country alpha-2 code for current jurisdiction.<br/>
    /// This field is not necessarily the same as the ISO 3166 Alpha-2 code.
    /// </summary>
    public readonly string Alpha2ISO;

    /// <summary>
    /// Defines the country alpha-3 code for current jurisdiction.<br/>
    /// This field is not necessarily the same as the ISO 3166 Alpha-3 code.
    /// </summary>
    public readonly string Alpha3ISO;

    /// <summary>
    /// The label used for reporting purposes in current system.<br/>
    /// This value is not used to define country properties.
    /// </summary>
    public readonly Func<string> Name;

    /// <summary>
    /// Holds the information about the fact if the country is part of Europe.
    /// </summary>
    public readonly bool IsEuropean;

    /// <summary>
    /// Holds the information about the fact if the country is part of EU.
    /// </summary>
    public readonly bool IsEuropeanUnion;

    /// <summary>
    /// The TicketBAI constructor for a country.
    /// </summary>
    #pragma warning disable CS8618
    public Country(int numericISO, string alpha2ISO, string alpha3ISO, Func<string> name, CountryFilter countryFilter = CountryFilter.NonEuropean)
    #pragma warning restore CS8618
    {
        this.Name = name;
        this.NumericISO = numericISO;
        this.Alpha2ISO = alpha2ISO;
        this.Alpha3ISO = alpha3ISO;
        switch (countryFilter)
        {
            case CountryFilter.NonEuropean:
                this.IsEuropean = false;
                this.IsEuropeanUnion = false;
                break;

            case CountryFilter.European:
                this.IsEuropean = true;
                this.IsEuropeanUnion = false;
                break;

            case CountryFilter.EuropeanUnion:
                this.IsEuropean = true;
                this.IsEuropeanUnion = true;
                break;
        }
    }

    /// <summary>Gets an instance of <see cref="Country"/> class (or the 'NONE-country' instance) using the alpha-2 ISO code.</summary>
    public static Country FromAlpha2ISO(string alpha2ISO)
    {
        if (string.IsNullOrWhiteSpace(alpha2ISO)) return Country_Set.NONE;
        if (Country_Set.CountriesByAlpha2.TryGetValue(alpha2ISO, out var country) && country != null) return country;
        return Country_Set.NONE;
    }

    /// <summary>Gets an instance of <see cref="Country"/> class (or the 'NONE-country' instance) using the alpha-3 ISO code.</summary>
    public static Country FromAlpha3ISO(string alpha3ISO)
    {
        if (string.IsNullOrWhiteSpace(alpha3ISO)) return Country_Set.NONE;
        if (Country_Set.CountriesByAlpha3.TryGetValue(alpha3ISO, out var country) && country != null) return country;
        return Country_Set.NONE;
    }

    /// <summary>Gets an instance of <see cref="Country"/> class (or the 'NONE-country' instance) using the numeric ISO code.</summary>
    public static Country FromNumericISO(int numericISO)
    {
        if (Country_Set.CountriesByNumeric.TryGetValue(numericISO, out var country) && country != null) return country;
        return Country_Set.NONE;
    }
}
