/*
 * Marks translatable methods or properties with a translation type and optional notes. Three
 * shorthand subclasses each fix one TraducType value.
 */
namespace VellaLio.Infrastructure.Localization;

[AttributeUsage(AttributeTargets.Method | AttributeTargets.Property)]
public class TraducAttribute : Attribute
{
    public TraducAttribute(TraducType type)
    {
        // Comment and Example start as empty strings rather than null, so readers need no null
        // check.
        Type = type; Comment = ""; Example = "";
    }
    public TraducType Type { get; set; }
    public string Comment { get; set; }
    public string Example { get; set; }
}
/// <summary>
/// Each of these subclasses takes no arguments and passes its fixed type to the base constructor.
/// </summary>
public class TrFAttribute() : TraducAttribute(TraducType.Fijo);
public class TrAAttribute() : TraducAttribute(TraducType.Aprox);
public class TrXAttribute() : TraducAttribute(TraducType.Libre);
