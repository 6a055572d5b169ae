/*
 * Gives every subclass family one shared localizer, keyed by the generic argument T.
 */
using Microsoft.Extensions.Localization;

namespace VellaLio.Infrastructure.Localization;

public abstract class TraducBase<T>
{
    public static readonly IStringLocalizer<T> _SL;
    /// <summary>
    /// The static constructor runs once for each closed type. TraducBase&lt;A&gt; and
    /// TraducBase&lt;B&gt; therefore build separate localizers.
    /// </summary>
    static TraducBase()
    {
        _SL = LocalizationUtils.Build<T>();
    }
    protected TraducBase() { }
}
