/*
 * Fails a comparable value below the limit given at construction; the error message shows both
 * values as text.
 */
using VellaLio.Infrastructure.Traducs;

namespace VellaLio.Infrastructure.Validation.Rules;


public class GreaterThanOrEqual<T> : IValidationRuleSimple<T> where T : IComparable<T>
{
    protected T LimitValue;

    public GreaterThanOrEqual(T limitValue)
    {
        LimitValue = limitValue;
    }

    public Result Validate(T value)
    {
        // Only a negative CompareTo fails, so the limit itself passes: with limit 5, value 5
        // passes and 4 fails.
        if (value.CompareTo(LimitValue) < 0)
            return MsgNotGreaterThanOrEqual(value.ToString()!, LimitValue.ToString()!).ToResult();
        return Result.OK_static;
    }

    public static Message MsgNotGreaterThanOrEqual(string value, string limit) =>
                        Message.NewUserError(Ma.GreaterThanOrEqualRule_idO0, Traduc.ValorXTieneQueSerMayorIgualQueY(value, limit));
}
