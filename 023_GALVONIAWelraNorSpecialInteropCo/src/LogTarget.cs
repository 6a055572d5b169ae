namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public enum LogTarget
    {
        CCW,
        OCX,
        WelraNor,
    }
}
