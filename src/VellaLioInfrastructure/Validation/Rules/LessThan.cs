/*
 * Fails a comparable value that is not strictly below the limit given at construction, with a user
 * error naming both as text.
 */
using VellaLio.Infrastructure.Traducs;

namespace VellaLio.Infrastructure.Validation.Rules;


public class LessThan<T> : IValidationRuleSimple<T> where T : IComparable<T>
{
    protected T LimitValue;

    public LessThan(T limitValue)
    {
        LimitValue = limitValue;
    }

    public Result Validate(T value)
    {
        // A CompareTo of 0 or more fails, so equality fails: limit 10 accepts 9 and rejects 10.
        if (value.CompareTo(LimitValue) >= 0)
            return MsgNotLessThan(value.ToString()!, LimitValue.ToString()!).ToResult();
        return Result.OK_static;
    }

    public static Message MsgNotLessThan(string value, string limit) =>
                        Message.NewUserError(Ma.LessThanRule_idO, Traduc.ValorXTieneQueSerMenorQueY(value, limit));
}
