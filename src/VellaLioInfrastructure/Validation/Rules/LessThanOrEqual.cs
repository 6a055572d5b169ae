/*
 * Fails a comparable value above the limit given at construction; the message factory takes the
 * typed values and turns them into text itself.
 */
using VellaLio.Infrastructure.Traducs;

namespace VellaLio.Infrastructure.Validation.Rules;


public class LessThanOrEqual<T> : IValidationRuleSimple<T> where T : IComparable<T>
{
    protected T LimitValue;

    public LessThanOrEqual(T limitValue)
    {
        LimitValue = limitValue;
    }

    public Result Validate(T value)
    {
        // Only a positive CompareTo fails: limit 10 accepts 10 and rejects 11.
        if(value.CompareTo(LimitValue) > 0)
            return MsgNotLessThanOrEqual(value, LimitValue).ToResult();
        return Result.OK_static;
    }

    public static Message MsgNotLessThanOrEqual(T value, T limit) =>
                        Message.NewUserError(Ma.LessThanOrEqualRule_idP, Traduc.ValorXTieneQueSerMenorIgualQueY(value.ToString()!, limit.ToString()!));
}
