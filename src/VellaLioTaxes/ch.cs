// TaxSystemManager reads some of its texts (messages, formats, the manufacturer's name) by number from a
// string table that no file of Back end holds. The table is not recreated and no text is put in its place:
// every entry reads as null (nothing).
namespace VellaLio.Taxes;

internal static class ch
{
    internal static string bld(int id) => null;
}
