/*
 * Record cell content kinds, explicitly numbered 0 through 4.
 */
namespace GALVONIA.WelraNor.Hermes.Data
{
    internal enum CellType
    {
        Rawtext     = 0,
        Image       = 1,
        Word        = 2,
        TextOrId    = 3,
        RecordSetView = 4
    }
}
