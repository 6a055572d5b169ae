// Country.Set.cs keeps its country codes and names hidden behind StringHelpers.GetEncryptedString, which no file
// of Back end holds. The hidden texts are not to be decoded here: this hands each text back as it stands, so
// Country_Set builds and its numeric ISO codes serve, while look-ups by alpha code find no country.
namespace VellaLio.Taxes.Shared.Conversion;

public static class StringHelpers
{
    public static string GetEncryptedString(string text) => text;
}
