/*
 * Fails a string that EnumUtil for TEnum does not accept as a name of that enum, using the same
 * not-valid-enum message as the other enum rules; otherwise returns Result.OK_static.
 */
namespace VellaLio.Infrastructure.Validation.Rules;



public class AsStringEnum<TEnum> : IValidationRuleSimple<string?>
        where TEnum : struct, Enum
{
    private readonly EnumUtil<TEnum> _EnumUtil;

    public AsStringEnum()
    {
        _EnumUtil = new EnumUtil<TEnum>(default);
    }

    public Result Validate(string? value)
    {
        if (!_EnumUtil.IsValidName(value))
        {
            return ValidEnum.MsgNotValidEnum().ToResult();
        }
        return Result.OK_static;
    }
}
