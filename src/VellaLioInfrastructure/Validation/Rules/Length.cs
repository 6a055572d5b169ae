/*
 * Checks that a string's length falls in an inclusive range set at construction, and supplies the
 * minimum and maximum length messages that MinLength and MaxLength also return.
 */
using VellaLio.Infrastructure.Traducs;
using System;

namespace VellaLio.Infrastructure.Validation.Rules;

public class Length : IValidationRuleSimple<string?>
{
    protected int _MinLength;

    protected int _MaxLength;

    public static Message MsgWrongMinLength(int minLength) =>
                        Message.NewUserError(Ma.MinLengthRule_id6, Traduc.LaLongitudMinimaEs(minLength));

    public static Message MsgWrongMaxLength(int maxLength) => Message.NewUserError(Ma.MinLengthRule_id5, Traduc.LaLongitudMaximaEs(maxLength));

    /// <summary>
    /// Rejects negative bounds and a minimum above the maximum, so Length(3, 2) throws, while
    /// Length(0, 0) is allowed and accepts only the empty string.
    /// </summary>
    public Length(int minLength, int maxLength)
    {
        if (minLength < 0)
            throw new ArgumentException("Debe ser mayor o igual que cero", nameof(minLength));
        if (maxLength < 0)
            throw new ArgumentException("Debe ser mayor o igual que cero", nameof(maxLength));
        if (minLength > maxLength)
            throw new ArgumentException("Debe ser menor o igual que maxLength");

        _MinLength = minLength;
        _MaxLength = maxLength;
    }

    public Result Validate(string? value)
    {
        // value must not be null; reading Length on null throws NullReferenceException.
        int length = value!.Length;
        // Both bounds are inclusive and only one message is returned: with 2..5, lengths 2 to 5
        // pass, 1 gets the minimum message and 6 the maximum one.
        if (length < _MinLength)
        {
            return MsgWrongMinLength(_MinLength).ToResult();
        }
        else if (length > _MaxLength)
        {
            return MsgWrongMaxLength(_MaxLength).ToResult();
        }
        return Result.OK_static;
    }
}
