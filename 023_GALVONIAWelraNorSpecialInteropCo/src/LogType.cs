using System;

namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    [Flags]
    public enum LogType
    {
        Off = 0,
        Communication = 1,
        Function = 2,
    }
}
