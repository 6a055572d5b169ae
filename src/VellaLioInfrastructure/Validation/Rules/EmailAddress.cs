/*
 * Checks that a string has the shape of an email address: the generated regex needs allowed
 * local-part characters, an @, then dot-separated domain labels, and Validate adds two checks the
 * regex leaves out.
 */
using VellaLio.Infrastructure.Traducs;
using System.Text.RegularExpressions;

namespace VellaLio.Infrastructure.Validation.Rules;



public partial class EmailAddress : IValidationRuleSimple<string?>
{
    /// <summary>
    ///  Account local part: ^[a-zA-Z0-9.!#$%&'*+-/=?^_`{|}~]+@
    ///  Domain part: [a-zA-Z0-9-]+(?:\.[a-zA-Z0-9-]+)*$
    /// </summary>
    private readonly Regex _Checker;

    // ^[a-zA-Z0-9.!#$%&'*+-/=?^_`{|}~]+@[a-zA-Z0-9-]+(?:\.[a-zA-Z0-9-]+)*$
    [GeneratedRegex("^[a-zA-Z0-9.!#$%&'*+-/=?^_`{|}~]+@[a-zA-Z0-9-]+(?:\\.[a-zA-Z0-9-]+)*$")]
    private static partial Regex GetRegex();


    public static Message MsgWrongEmailAddress { get => Message.NewUserError(Ma.NombreCampoNoUrlCurrB, Traduc.DireccionCorreoIncorrecta); }

    public EmailAddress()
    {
        _Checker = GetRegex();
    }

    public Result Validate(string? value)
    {
        if (!_Checker.IsMatch(value!) ||
            value!.StartsWith('.') ||
            value.Contains(".."))
            return MsgWrongEmailAddress.ToResult();
        return Result.OK_static;
    }
}
