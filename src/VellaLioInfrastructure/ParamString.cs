using System.Collections.Generic;
using System.Linq;
using System.Text.RegularExpressions;

namespace VellaLio.Infrastructure;

/// <summary>
/// Sustituye parametros en un string
/// Ej: "Esto es un {param1} y {param2}"
/// {param1}-> dekfpoewek 
/// {param2}-> osoofpso
/// El parametro debe estar entre llaves, y las llaves forman parte de su nombre
/// No soporta recursividad: los parametros ya sustituidos se procesaran de nuevo.
/// -> ParamString ps = new ParamString("Esto es un {param1} y {param2}");
///    ps.Set("{param1}", "belleza").Set("{param2}", "monstruo").ToString()
///    El resultado sera "Esto es un belleza y monstruo".
/// </summary>
public class ParamString {
    private readonly string MainText;
    private Dictionary<string, string> paramsToReplace;

    private string main => MainText;

    public ParamString(string value) {
        MainText = value;
        paramsToReplace = new Dictionary<string, string>();
        if (value == null) {
            return;
        }
        foreach (string x in paramsIn(value)) {
            paramsToReplace.Add(x, "");
        }
    }

    public ParamString Set(string key, string value) {
        if (paramsToReplace.ContainsKey(key)) {
            paramsToReplace[key] = value;
        }
        return this;
    }

    public override string ToString() {
        string x = main;
        if (x == null) {
            x = "";
        }
        foreach (KeyValuePair<string, string> item in paramsToReplace) {
            x = x.Replace(item.Key, item.Value);
        }
        return x;
    }

    private static IEnumerable<string> paramsIn(string value) {
        Regex regex = new Regex("\\{[^{}]*\\}", RegexOptions.IgnoreCase);
        return regex.Matches(value).Cast<Match>().Select((Match x) => x.Value).Distinct();
    }
}
