/*
 * Reads the comma-separated language list from the TraducResourceAttribute on type T when an
 * instance is created.
 */
using System.Reflection;
using VellaLio.Infrastructure.Localization;

namespace VellaLio.Infrastructure.Support;

public class TraducUtils<T>
{
    public TraducUtils()
    {
        _type  = typeof(T);
        // _type must be assigned first, since CargaLangResource reads the field rather than its
        // parameter.
        _langs = CargaLangResource(_type);
    }

    private Type         _type;
    private List<string> _langs;

    private List<string> CargaLangResource(Type x)
    {
        var att = _type.GetCustomAttribute(typeof(TraducResourceAttribute)) as TraducResourceAttribute;
        if (att == null)
        {
            return [];
        }
        if (string.IsNullOrEmpty(att.Languages))
        {
            return [];
        }
        // Empty entries are dropped but entries are not trimmed: "ca,,en" gives ["ca","en"], while
        // "ca, en" gives ["ca"," en"].
        return att.Languages.Split(new[] { ',' }, StringSplitOptions.RemoveEmptyEntries).ToList();
    }
}
