/*
 * Size units; PIXEL is 0 and therefore the default.
 */
namespace GALVONIA.WelraNor.Hermes.Data
{
    internal enum UnitType
    {
        PIXEL,
        PERCENT
    }
}
