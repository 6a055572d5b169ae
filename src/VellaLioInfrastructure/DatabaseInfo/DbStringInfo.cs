/*
 * Describes a string column by pairing a value getter with its nullability and length. The column
 * name is taken from the getter's source text in the same way as for decimal columns.
 */
using System.Runtime.CompilerServices;

namespace VellaLio.Infrastructure.DatabaseInfo;

public class DbStringInfo<TClass>(Func<TClass, string> func, 
                                DbNull canBeNull = DbNull.NOT_NULL, int length = 0, 
                                [CallerArgumentExpression(nameof(func))] string expressionInfo = ""
    ) : IDatabaseInfo<TClass, string>
{
    /// <summary>
    /// A null getter fails here, during construction.
    /// </summary>
    public Func<TClass, string> Func { get; set; } = func ?? throw new ArgumentNullException(nameof(func));
    /// <summary>
    /// The name comes from the caller's argument text, for example `p =&gt; p.Code` becomes "Code".
    /// A caller-supplied blank string throws ArgumentNullException.
    /// </summary>
    public string Name { get; set;  } = string.IsNullOrWhiteSpace(expressionInfo) ? throw new ArgumentNullException(nameof(expressionInfo)) : LastMemberName(expressionInfo);
    /// <summary>
    /// If the caller gives no values, these default to DbNull.NOT_NULL and a length of 0.
    /// </summary>
    public DbNull CanBeNull { get; set; } = canBeNull;
    public int Length { get; set; } = length;

    private static string LastMemberName(string expression)
    {
        int lastDot = expression.LastIndexOf('.');
        if (lastDot == -1)
            return expression;
        return expression.Substring(lastDot + 1);
    }
}
