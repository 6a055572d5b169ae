/*
 * Byte codes for record cell actions; 0x04 and 0x06 are unassigned, so the values skip.
 */
namespace GALVONIA.WelraNor.Hermes.Data
{
    internal enum CellAction: byte
    {
        None        = 0x00,
        AddValue    = 0x01,
        SetValue    = 0x02,
        ShowNumpad  = 0x03,
        RecordSet   = 0x05,
        Transmit = 0x07,
        TransmitReset = 0x08
    }
}
