/*
 * Holds the limits that InvoiceNumber.Factory checks a series and number against, and the
 * separator its UnitaryString places between them. It also provides four named rule sets, which in
 * this code carry identical values. All properties are required and init-only, so a rule set is
 * complete and fixed once it is built.
 */
namespace VellaLio.Taxes
{
    public class InvoiceNumberRules
    {
        public required int MaxLengthSeries { get; init; }
        public required int MaxLengthNumber { get; init; }
        public required string ValidCharset { get; init; }
        /// <summary>
        /// With the space separator, series "A" and number 12 give UnitaryString "A 12", which
        /// UnitaryStringUrlEncode turns into "A+12".
        /// </summary>
        public required char Separator { get; init; }
    }

    public static class InvoiceNumberRules_Set
    {
        public static InvoiceNumberRules SPAIN = new()
        {
            MaxLengthNumber = 20,
            MaxLengthSeries = 20,
            ValidCharset = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ01234567689/-.",
            Separator = ' '
        };

        public static InvoiceNumberRules TICKETBAI = new()
        {
            MaxLengthNumber = 20,
            MaxLengthSeries = 20,
            ValidCharset = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ01234567689/-.",
            Separator = ' '
        };
        public static InvoiceNumberRules ANDORRA = new()
        {
            MaxLengthNumber = 20,
            MaxLengthSeries = 20,
            ValidCharset = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ01234567689/-.",
            Separator = ' '
        };
        public static InvoiceNumberRules OTROS = new()
        {
            MaxLengthNumber = 20,
            MaxLengthSeries = 20,
            ValidCharset = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ01234567689/-.",
            Separator = ' '
        };
    }
}
