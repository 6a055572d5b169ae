/*
 * Extension methods that turn dates, times and decimals into the fixed text layouts used by the
 * VeriFactu code, and parse some of them back; the parsers return a default value instead of
 * throwing.
 */
using System.Globalization;

namespace VellaLio.Taxes.VeriFactu;

public static class VeriFactuExtensiones
{
    public static DateTimeOffset ToVeriFactuDatetimeOffsetFromISO8601(this string dto)
    {
        if (DateTimeOffset.TryParse(dto, CultureInfo.InvariantCulture, out DateTimeOffset result))
        {
            return result;
        }

        // A parse failure, including null input, gives default(DateTimeOffset) rather than an
        // exception.
        return default;
    }

    public static string ToVeriFactuDatetimeStringISO8601(this DateTimeOffset dto)
    {
        // The zzz specifier keeps the offset as +hh:mm, so a time one hour ahead of UTC ends in
        // +01:00.
        return dto.ToString("yyyy-MM-ddTHH:mm:sszzz", CultureInfo.InvariantCulture);
    }

    public static string ToFechaVeriFactuString(this DateTime dateTime)
    {
        return dateTime.ToString("dd-MM-yyyy");
    }

    public static string ToHoraVeriFactuString(this DateTime dateTime)
    {
        return dateTime.ToString("HH.mm.ss");
    }

    public static string ToVeriFactuString(this DateOnly dateOnly)
    {
        return dateOnly.ToString("dd-MM-yyyy");
    }

    public static DateOnly ToVeriFactuDateOnly(this string dateOnlyString)
    {
        try
        {
            return DateOnly.ParseExact(dateOnlyString, ["dd-MM-yyyy"]);
        }
        catch
        {
            // Any failure, whether null input or a wrong layout, maps to DateOnly.MinValue.
            return DateOnly.MinValue;
        }
    }

    public static string ToVeriFactuString(this TimeOnly timeOnly)
    {
        return timeOnly.ToString("HH.mm.ss");
    }

    public static string ToVeriFactuString2D(this decimal number)
    {
        // The invariant culture keeps a dot as the separator: 3 gives "3.00" and 1.5 gives "1.50".
        return number.ToString("0.00", CultureInfo.InvariantCulture);
    }
}
