/*
 * Fails an int that EnumUtil for TEnum does not accept as a valid integer value, returning the
 * shared not-valid-enum message from ValidEnum; otherwise returns Result.OK_static.
 */
namespace VellaLio.Infrastructure.Validation.Rules;



public class AsIntEnum<TEnum> : IValidationRuleSimple<int>
        where TEnum : struct, Enum
{
    private readonly EnumUtil<TEnum> _EnumUtil;

    public AsIntEnum()
    {
        _EnumUtil = new EnumUtil<TEnum>(default);
    }

    public Result Validate(int value)
    {
        if (!_EnumUtil.IsValidInt(value))
        {
            return ValidEnum.MsgNotValidEnum().ToResult();
        }
        return Result.OK_static;
    }
}
