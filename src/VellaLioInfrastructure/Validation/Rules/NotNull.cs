/*
 * Fails with the shared is-null message when the value is null, otherwise returns OK.
 */
namespace VellaLio.Infrastructure.Validation.Rules;


public class NotNull<T> : IValidationRuleSimple<T>
{
    public Result Validate(T? value)
    {
        if (value == null)
            return ValidationMessages.MsgIsNull.ToResult();
        return Result.OK_static;
    }
}
