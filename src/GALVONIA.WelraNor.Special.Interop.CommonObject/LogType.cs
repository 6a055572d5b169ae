using System;

namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    [Flags]
    public enum LogType
    {
        Off = 0,
        Communication = 1,
        Function = 2,
        // the names the comm server (Comm, Func), the CCW client (CCW) and the OCX's serial log (Hex, Dump) use
        Comm = Communication,
        Func = Function,
        Hex = Communication,
        Dump = Function,
        CCW = 4,
    }
}
