/*
 * Turns a caller-supplied action into a complex rule: Validate hands it the value, its node and
 * the shared result builder, and the action records any errors itself.
 */
namespace VellaLio.Infrastructure.Validation.Rules;

using System;

public class CustomAction<T> : IValidationRuleComplex<T>
{
    private readonly Action<T, NodeBase, ValidationResultBuilder> _action;

    public CustomAction(Action<T, NodeBase, ValidationResultBuilder> action)
    {
        _action = action;
    }

    public void Validate(T value, NodeBase node, ValidationResultBuilder resultBuilder)
    {
        _action(value, node, resultBuilder);
    }
}
