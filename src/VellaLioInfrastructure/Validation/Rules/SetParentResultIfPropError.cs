/*
 * Stores a Result given at construction and returns it unchanged from GetGeneralResult, as
 * ISetParentResultIfPropError requires.
 */
namespace VellaLio.Infrastructure.Validation.Rules;

public class SetParentResultIfPropError : ISetParentResultIfPropError
{
    private readonly Result _Result;

    public SetParentResultIfPropError(Result result)
    {
        _Result = result;
    }

    public Result GetGeneralResult()
    {
        return _Result;
    }
}
