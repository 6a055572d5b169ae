/*
 * Turns a caller-supplied function into a simple rule whose Result is returned unchanged as the
 * rule's outcome.
 */
namespace VellaLio.Infrastructure.Validation.Rules;

using System;

public class CustomFunc<T> : IValidationRuleSimple<T>
{
    private readonly Func<T, Result> _func;

    public CustomFunc(Func<T, Result> func)
    {
        _func = func;
    }

    public Result Validate(T value)
    {
        return _func(value);
    }
}
