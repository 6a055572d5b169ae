/*
 * Fails a string longer than a non-negative maximum fixed at construction, reusing the
 * maximum-length message from Length.
 */
namespace VellaLio.Infrastructure.Validation.Rules;

public class MaxLength : IValidationRuleSimple<string?>
{
    protected int _MaxLength;

    public MaxLength(int maxLength)
    {
        if (maxLength < 0)
            throw new ArgumentException("Debe ser mayor o igual que cero", Ma.argument_param_name_maxLength);
        _MaxLength = maxLength;
    }

    public Result Validate(string? value)
    {
        // The maximum itself is allowed, so a 5-character string passes MaxLength(5); value must
        // not be null.
        if (value!.Length > _MaxLength)
        {
            return Length.MsgWrongMaxLength(_MaxLength).ToResult();
        }
        return Result.OK_static;
    }
}
