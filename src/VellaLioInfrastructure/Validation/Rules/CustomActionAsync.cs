/*
 * Async form of CustomAction: the wrapped function gets the value, its node and the shared result
 * builder, and records any errors itself.
 */
namespace VellaLio.Infrastructure.Validation.Rules;

using System;
using System.Threading.Tasks;

public class CustomActionAsync<T> : IValidationRuleComplexAsync<T>
{
    private readonly Func<T, NodeBase, ValidationResultBuilder, Task> _asyncAction;

    public CustomActionAsync(Func<T, NodeBase, ValidationResultBuilder, Task> asyncAction)
    {
        _asyncAction = asyncAction;
    }

    public async Task ValidateAsync(T value, NodeBase node, ValidationResultBuilder resultBuilder)
    {     
        // Awaiting here means ValidateAsync completes only once the delegate's task does, so
        // anything it wrote to the builder is there by then; an exception from the task propagates
        // to the caller.
        await _asyncAction(value, node, resultBuilder);        
    }
}
