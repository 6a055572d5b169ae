/*
 * The non-generic class only supplies the not-valid-enum message that AsIntEnum, AsStringEnum and
 * the generic rule return; the generic rule fails any enum value that EnumUtil for T rejects.
 */
namespace VellaLio.Infrastructure.Validation.Rules;

public class ValidEnum
{
    public static Message MsgNotValidEnum() => Message.NewUserError(Ma.Rule___Validate_tErroresM_used_, Traducs.Traduc.ValorNoIncluidoLista);
}

public class ValidEnum<T>: IValidationRuleSimple<T>
        where T : struct, Enum
{
    private readonly EnumUtil<T> _EnumUtil;


    public ValidEnum()
    {
        _EnumUtil = new EnumUtil<T>(default);
    }

    public Result Validate(T value)
    {
        if (!_EnumUtil.IsValidEnum(value))
        {
            return ValidEnum.MsgNotValidEnum().ToResult();
        }
        return Result.OK_static;
    }
}
