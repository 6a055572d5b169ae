/*
 * Fluent shortcuts that attach the rule classes to property and collection nodes: each creates one
 * rule, registers it through node.Rule and returns the same node, so calls chain, as in
 * node.NotNullOrWhiteSpace().MaxLength(50). Rule constructors run at registration, so bad
 * arguments throw while the validator is being defined, not when a value is checked. The
 * comparison shortcuts need the property type to implement IComparable of itself.
 */
namespace VellaLio.Infrastructure.Validation;

using VellaLio.Infrastructure.Validation.Rules;
using System.Collections.Generic;

public static class ValidatorExtensionMethods
{
    /// <summary>
    /// Registers the string rule; the overload below registers the collection rule, and both fail
    /// with the same stop-validation message.
    /// </summary>
    public static NodeProp<TClass, string?> NotNullOrEmpty<TClass>(this NodeProp<TClass, string?> node)
    {
        node.Rule(new NotNullOrEmpty());
        return node;
    }

    public static NodeClassEnum<TClass, TEnum, TLine> NotNullOrEmpty<TClass, TEnum, TLine>(this NodeClassEnum<TClass, TEnum, TLine> node)
        where TEnum : IEnumerable<TLine>
        where TLine : class
    {
        node.Rule(new NotNullOrEmpty<TEnum, TLine>());
        return node;
    }

    /// <summary>
    /// Unlike NotNullOrEmpty, whitespace-only text such as "  " also fails.
    /// </summary>
    public static NodeProp<TClass, string?> NotNullOrWhiteSpace<TClass>(this NodeProp<TClass, string?> node)
    {
        node.Rule(new NotNullOrWhiteSpace());
        return node;
    }

    /// <summary>
    /// The email rule does not handle null, so it needs a non-null value.
    /// </summary>
    public static NodeProp<TClass, string?> EmailAddress<TClass>(this NodeProp<TClass, string?> node)
    {
        node.Rule(new EmailAddress());
        return node;
    }

    /// <summary>
    /// The Length constructor runs now, so Length(5, 3) or a negative bound throws
    /// ArgumentException during setup.
    /// </summary>
    public static NodeProp<TClass, string?> Length<TClass>(this NodeProp<TClass, string?> node, int minLength, int maxLength)
    {
        node.Rule(new Length(minLength, maxLength));
        return node;
    }

    public static NodeProp<TClass, string?> MinLength<TClass>(this NodeProp<TClass, string?> node, int minLength) 
    {
        node.Rule(new MinLength(minLength));
        return node;
    }

    public static NodeProp<TClass, string?> MaxLength<TClass>(this NodeProp<TClass, string?> node, int maxLength)
    {
        node.Rule(new MaxLength(maxLength));
        return node;
    }

    /// <summary>
    /// PrecisionScale(5, 2) accepts 123.45 but rejects 1234.56 for having six digits; a scale equal
    /// to or above precision throws at setup.
    /// </summary>
    public static NodeProp<TClass, decimal> PrecisionScale<TClass>(this NodeProp<TClass, decimal> node, int precision, byte scale)
    {
        node.Rule(new PrecisionScale(precision, scale));
        return node;
    }

    /// <summary>
    /// Strict bound: LessThan(10) rejects 10, while LessThanOrEqual below accepts it.
    /// </summary>
    public static NodeProp<TClass, TProp> LessThan<TClass, TProp>(this NodeProp<TClass, TProp> node, TProp limitValue) 
        where TProp : System.IComparable<TProp>
    {
        node.Rule(new LessThan<TProp>(limitValue));
        return node;
    }

    public static NodeProp<TClass, TProp> LessThanOrEqual<TClass, TProp>(this NodeProp<TClass, TProp> node, TProp limitValue)
        where TProp : System.IComparable<TProp>
    {
        node.Rule(new LessThanOrEqual<TProp>(limitValue));
        return node;
    }

    /// <summary>
    /// Strict bound: GreaterThan(0) rejects 0, while GreaterThanOrEqual below accepts it.
    /// </summary>
    public static NodeProp<TClass, TProp> GreaterThan<TClass, TProp>(this NodeProp<TClass, TProp> node, TProp limitValue)
        where TProp : System.IComparable<TProp>
    {
        node.Rule(new GreaterThan<TProp>(limitValue));
        return node;
    }

    public static NodeProp<TClass, TProp> GreaterThanOrEqual<TClass, TProp>(this NodeProp<TClass, TProp> node, TProp limitValue)
        where TProp : System.IComparable<TProp>
    {
        node.Rule(new GreaterThanOrEqual<TProp>(limitValue));
        return node;
    }

    public static NodeProp<TClass, TProp> ValidEnum<TClass, TProp>(this NodeProp<TClass, TProp> node) 
        where TProp : struct, Enum
    {
        node.Rule(new ValidEnum<TProp>());
        return node;
    }

    /// <summary>
    /// TEnum is inferred from exampleValue, so callers pass any member instead of naming the type
    /// arguments; the value itself is not passed to the rule.
    /// </summary>
    public static NodeProp<TClass, int> AsIntEnum<TClass, TEnum>(this NodeProp<TClass, int> node, TEnum exampleValue) 
        where TEnum : struct, Enum
    {
        node.Rule(new AsIntEnum<TEnum>());
        return node;
    }

    /// <summary>
    /// Same inference as AsIntEnum, here checking the string as a name of TEnum.
    /// </summary>
    public static NodeProp<TClass, string?> AsStringEnum<TClass, TEnum>(this NodeProp<TClass, string?> node, TEnum exampleValue) 
        where TEnum : struct, Enum
    {
        node.Rule(new AsStringEnum<TEnum>());
        return node;
    }

    /// <summary>
    /// Registers a rule that only holds result and returns it from GetGeneralResult.
    /// </summary>
    public static NodeProp<TClass, TProp> SetParentResultIfPropError<TClass, TProp>(this NodeProp<TClass, TProp> node, Result result)
    {
        node.Rule(new SetParentResultIfPropError(result));
        return node;
    }

    /// <summary>
    /// Same as SetParentResultIfPropError with a result built from an HTTP 404 message.
    /// </summary>
    public static NodeProp<TClass, TProp> Http404IfPropError<TClass, TProp>(this NodeProp<TClass, TProp> node)
    {
        node.Rule(new SetParentResultIfPropError(Message.NewHttpMessage(404).ToResult()));
        return node;
    }
}
