// The answer text of a database command that went well, which the record contexts (TaxRegistryListContext,
// TaxEventRegistryListContext) compare with; no file of Back end held it. The other callers of the same commands
// (TaxSystemManagerDependencies) take an empty ErrorDescripcion as success.
static class Res
{
	public const string ok = "";
}
