namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    internal enum PrintMode
    {
        NoPaperFeedPaperWithoutMarker,
        PaperFeedAtPowerOnAndOpenClosePaperWithMarker = 0x02,
        PaperFeedAtOpenClosePaperWithMarker = 0x82
    }
    
}
