/*
 * Rounds units, prices, totals and percentages to decimal counts held in public static fields;
 * changing a field alters every later rounding of that kind.
 */
using System;

namespace VellaLio.Infrastructure;

public class Decimals {
    public static int Units;
    public static int Price;
    public static int Total;
    public static int Percentage;

    static Decimals() {
        Units = 3;
        Price = 2;
        Total = 2;
        Percentage = 2;
    }

    /// <summary>
    /// Midpoints round away from zero: with 3 places, 1.2345 gives 1.235 and -1.2345 gives -1.235.
    /// </summary>
    public static decimal RoundUnits(decimal value) => Math.Round(value, Units, MidpointRounding.AwayFromZero);
    public static decimal RoundPrice(decimal value) => Math.Round(value, Price, MidpointRounding.AwayFromZero);
    public static decimal RoundTotal(decimal value) => Math.Round(value, Total, MidpointRounding.AwayFromZero);
    public static decimal RoundPercentage(decimal value) => Math.Round(value, Percentage, MidpointRounding.AwayFromZero);

}
