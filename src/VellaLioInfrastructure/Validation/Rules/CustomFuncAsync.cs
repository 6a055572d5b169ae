/*
 * Turns an asynchronous function into a simple async rule, awaiting it and returning its Result
 * unchanged; exceptions from the task reach the caller.
 */
namespace VellaLio.Infrastructure.Validation.Rules;

using System;
using System.Threading.Tasks;

public class CustomFuncAsync<T> : IValidationRuleSimpleAsync<T>
{
    private readonly Func<T, Task<Result>> _func;

    public CustomFuncAsync(Func<T, Task<Result>> func)
    {
        _func = func;
    }

    public async Task<Result> ValidateAsync(T value)
    {
        return await _func(value);
    }
}
