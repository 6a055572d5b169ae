/*
 * Fails a string shorter than a non-negative minimum fixed at construction, reusing the
 * minimum-length message from Length.
 */
namespace VellaLio.Infrastructure.Validation.Rules;

public class MinLength : IValidationRuleSimple<string?>
{
    protected int _MinLength;

    public MinLength(int minLength)
    {
        if (minLength < 0)
            throw new ArgumentException("Debe ser mayor o igual que cero", Ma.argument_param_name_minLength);
        _MinLength = minLength;
    }

    public Result Validate(string? value)
    {
        // The minimum itself is allowed, so a 3-character string passes MinLength(3); value must
        // not be null.
        if(value!.Length < _MinLength)
        {
            return Length.MsgWrongMinLength(_MinLength).ToResult();        
        }
        return Result.OK_static;
    }
}
