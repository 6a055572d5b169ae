/*
 * Stores the languages text given to a class-level attribute and exposes it read-only.
 */
namespace VellaLio.Infrastructure.Localization;

[AttributeUsage(AttributeTargets.Class)]
public class TraducResourceAttribute : Attribute
{
    private readonly string _languages;
    public string Languages => _languages;
    public TraducResourceAttribute(string languages)
    {
        _languages = languages;
    }
}
