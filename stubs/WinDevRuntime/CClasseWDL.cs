// Stand-in for the WinDev run time that WL's TPVClient (a wrapper of the TPVInterface.WDL
// payment-terminal library) calls. Neither the run time nor the WDL can be had here, so no
// library ever loads: nInitWDL answers -1, and allocating or calling an instance throws, as a
// machine without the library would fail. Parameters and results pass as the wrapper expects.
using System;
using System.Collections.Generic;
using System.IO;

public class WDClasse
{
}

public class CClasseWDL
{
    [ThreadStatic] private static List<object> _params;
    [ThreadStatic] private static object _returnedValue;
    private static string _lastError;


    /// <summary>Loads a WDL; answers its identifier, or -1 when it can't be loaded.</summary>
    public static int nInitWDL(string path, string wdlFile, int options, int identifier)
    {
        var file = Path.Combine(path ?? "", wdlFile);
        _lastError = File.Exists(file)
            ? file + ": no WinDev run time on this machine to load it"
            : file + ": library not found";
        return -1;
    }

    public static void PrepareAppel()
    {
        _params = new List<object>();
        _returnedValue = null;
    }

    public static void AddParam(object value)
    {
        if (_params == null) _params = new List<object>();
        _params.Add(value);
    }

    public void AlloueInstance(int library, string className)
    {
        throw new InvalidOperationException("Can't create " + className + ": " + _lastError);
    }

    public void AppelMethodeInstance(string method, int returnCount)
    {
        throw new InvalidOperationException("Can't call " + method + ": " + _lastError);
    }

    public static object pGetReturnedValue(Type type)
    {
        return _returnedValue;
    }

    public static object pGetParam(int index)
    {
        return _params[index];
    }
}
