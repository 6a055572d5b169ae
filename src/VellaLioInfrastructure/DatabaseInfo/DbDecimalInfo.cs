/*
 * Describes a decimal column by pairing a value getter with its precision and scale. The column
 * name is derived from the source text of the getter lambda, so `x => x.Price` yields "Price".
 */
using System.Runtime.CompilerServices;

namespace VellaLio.Infrastructure.DatabaseInfo;

public class DbDecimalInfo<TClass>(Func<TClass, decimal> func, int precision, int scale,
                                            [CallerArgumentExpression(nameof(func))] string expressionInfo = "")
    : IDatabaseInfo<TClass, decimal>
{
    /// <summary>
    /// A null getter is rejected here, when the object is constructed.
    /// </summary>
    public Func<TClass, decimal> Func { get; set; } = func ?? throw new ArgumentNullException(nameof(func));
    /// <summary>
    /// The compiler fills expressionInfo only when the caller omits it. An explicit blank value
    /// throws instead of producing an empty name.
    /// </summary>
    public string Name { get; set;  } = string.IsNullOrWhiteSpace(expressionInfo) ? throw new ArgumentNullException(nameof(expressionInfo)) : LastMemberName(expressionInfo);
    public int Precision { get; set; } = precision;
    public int Scale { get; set; } = scale;

    private static string LastMemberName(string expression)
    {
        // Only the text after the last dot is kept, so nested access `x => x.A.Total` gives
        // "Total". Text with no dot is returned whole.
        int lastDot = expression.LastIndexOf('.');
        if (lastDot == -1)
            return expression;
        return expression.Substring(lastDot + 1);
    }
}
