namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public enum LogTarget
    {
        CCW,
        OCX,
        WelraNor,
        // the names the comm server's log rules and the clients' log targets use
        CommClassicComWrapper = CCW,
        CommOcx = OCX,
        CommWelraNor = WelraNor,
        OMDRV = WelraNor,
    }
}
