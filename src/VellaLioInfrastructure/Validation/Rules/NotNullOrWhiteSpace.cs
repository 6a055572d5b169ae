/*
 * Rejects null, empty or whitespace-only strings such as "  ", with a message built through
 * NewUserErrorStopValidation, as NotNullOrEmpty's is.
 */
using VellaLio.Infrastructure.Traducs;

namespace VellaLio.Infrastructure.Validation.Rules;


public class NotNullOrWhiteSpace : IValidationRuleSimple<string?>
{
    public static Message MsgIsNullOrWhiteSpace => Message.NewUserErrorStopValidation(Ma.NotNullOrWhiteSpace_id, Traduc.ElValorNoPuedeSerNuloOVacioOBlancos);

    public Result Validate(string? value)
    {
        if (string.IsNullOrWhiteSpace(value))
            return MsgIsNullOrWhiteSpace.ToResult();
        return Result.OK_static;
    }
}
