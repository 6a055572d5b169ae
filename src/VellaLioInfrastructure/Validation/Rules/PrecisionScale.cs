/*
 * Checks a decimal against a maximum number of digits and a maximum number of decimals. The
 * decimal count is decimal.Scale; the digit count is the length of the formatted text minus the
 * sign and the decimal separator. Both checks may fail together, and each failure is added to one
 * result.
 */
namespace VellaLio.Infrastructure.Validation.Rules;

public class PrecisionScale : IValidationRuleSimple<decimal>
{
    private readonly int _MaxPrecision;
    private readonly byte _MaxScale;

    public static Message MsgWrongPrecision(int precision, int maxPrecision) => Message.NewUserError(Ma.max_precision_1_idF, Traducs.Traduc.LaPrecisionXSuperaMaximoY(precision, maxPrecision));

    public static Message MsgWrongScale(byte scale, byte maxScale) => Message.NewUserError(Ma.max_scale_1_idF, Traducs.Traduc.NumDecimalesXSuperaMaximoY(scale, maxScale));

    public PrecisionScale(int maxPrecision, byte maxScale)
    {
        // Requires a positive precision and a scale strictly below it: (5, 2) is accepted, while
        // (2, 2) and (0, 0) throw.
        if (
            maxPrecision <= 0 ||
            maxScale < 0 ||
            maxScale >= maxPrecision)
        {
            throw new ArgumentException(Ma.max_precision_1__scale_);
        }

        _MaxPrecision = maxPrecision;
        _MaxScale = maxScale;
    }

    public Result Validate(decimal value)
    {
        ResultBuilder resultBuilder = ResultBuilder.OK;
        // Scale keeps trailing zeros, so 1.50m has scale 2 and fails a maximum scale of 1.
        if (value.Scale > _MaxScale)
        {
            resultBuilder.Add(MsgWrongScale(value.Scale, _MaxScale));
        }

        Span<char> stringified = stackalloc char[30];
        // Formatting uses the current culture; -12.345m comes out as "-12.345", 7 characters.
        value.TryFormat(stringified, out var writtenSize);

        // Dropping the sign here and the separator below leaves the digit count: "-12.345" gives
        // 5, so a maximum precision of 4 adds an error; a leading zero counts, so 0.12m has 3
        // digits.
        if (value < 0)
        {
            writtenSize--;
        }
        if (value.Scale > 0)
            writtenSize--;

        if (writtenSize > _MaxPrecision)
        {
            resultBuilder.Add(MsgWrongPrecision(writtenSize, _MaxPrecision));
        }
        // The builder is returned as the Result, holding none, one or both of the messages added
        // above.
        return resultBuilder;
    }
}
