/*
 * Rejects null or empty input, with one rule for strings and one for collections that share a
 * single message. That message is built with NewUserErrorStopValidation, unlike the plain user
 * errors of the range and length rules.
 */
using VellaLio.Infrastructure.Traducs;
using System.Collections.Generic;

namespace VellaLio.Infrastructure.Validation.Rules;



public class NotNullOrEmpty : IValidationRuleSimple<string?>
{
    public static Message MsgIsNullOrEmpty => Message.NewUserErrorStopValidation(Ma.ValorNoPuedeSerNuloOVacio, Traduc.ElValorNoPuedeSerNuloOVacio);

    public Result Validate(string? value)
    {
        if (string.IsNullOrEmpty(value))
            return MsgIsNullOrEmpty.ToResult();
        return Result.OK_static;
    }
}


public class NotNullOrEmpty<TEnum, TLine> : IValidationRuleSimple<TEnum>
                        where TEnum : IEnumerable<TLine>
                        where TLine : class
{
    public Result Validate(TEnum? value)
    {
        // An empty collection fails just like null; Any() stops at the first element instead of
        // counting them all.
        if (value == null || !value.Any())
            return NotNullOrEmpty.MsgIsNullOrEmpty.ToResult();
        return Result.OK_static;
    }
}
