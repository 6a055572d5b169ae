/*
 * Fails a comparable value that is not strictly above the limit given at construction, with a user
 * error showing both as text.
 */
using VellaLio.Infrastructure.Traducs;

namespace VellaLio.Infrastructure.Validation.Rules;



public class GreaterThan<T> : IValidationRuleSimple<T> where T : IComparable<T>
{
    protected T LimitValue;

    public GreaterThan(T limitValue)
    {
        LimitValue = limitValue;
    }

    public Result Validate(T value)
    {
        // A CompareTo result of 0 also fails: with limit 5, value 5 fails and 6 passes.
        if (value.CompareTo(LimitValue) <= 0)
            return MsgNotGreaterThan(value.ToString()!,LimitValue.ToString()!).ToResult();
        return Result.OK_static;
    }

    public static Message MsgNotGreaterThan(string? value, string limit) =>
                        Message.NewUserError(Ma.GreaterThanRule_idP0, Traduc.ValorXTieneQueSerMayorQueY(value, limit));
}
