// The program reads some of its texts (error codes, the resources' base name) by number from a string table
// that no file of Back end holds. The table is not recreated and no text is put in its place: every entry
// reads as null (nothing).
static class StringTable
{
	public static string GetString(int id) => null;
}
