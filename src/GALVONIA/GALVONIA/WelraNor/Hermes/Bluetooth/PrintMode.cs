/*
 * Three print modes with fixed numeric values; the first member takes the implicit value 0.
 */
namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    public enum PrintMode
    {
        NoPaperFeedPaperWithoutMarker,
        PaperFeedAtPowerOnAndOpenClosePaperWithMarker = 0x02,
        PaperFeedAtOpenClosePaperWithMarker = 0x82
    }
    
}
