// Display names of the example tax brackets (TaxBracket_Example.cs names them as _RBTB.*), which no file of
// Back end holds. Written from the member names.
namespace VellaLio.Taxes;

internal static class _RBTB
{
    public const string IVA_PENINSULA_BALEARES_ES = "IVA general 21%";
    public const string IVA_REDUCIDO_10_ES = "IVA reducido 10%";
    public const string IVA_SUPERREDUCIDO_5_ES = "IVA superreducido 5%";
    public const string IVA_SUPERREDUCIDO_4_ES = "IVA superreducido 4%";
    public const string IVA_SUPERREDUCIDO_0_PRIMERA_NECESIDAD_ES = "IVA 0% primera necesidad";
    public const string ES_IVA_EXENTO = "IVA exento";
    public const string IVA_TABACO_ES = "IVA tabaco";
    public const string IGIC_GENERAL_ES = "IGIC general";
    public const string IGIC_CERO_ES = "IGIC cero";
    public const string IGIC_REDUCIDO_0NE_ES = "IGIC reducido 0%";
    public const string IGIC_REDUCIDO_5NE_ES = "IGIC reducido 5%";
    public const string IGIC_INCREMENTADO_95_ES = "IGIC incrementado 9,5%";
    public const string IGIC_INCREMENTADO_135_ES = "IGIC incrementado 13,5%";
    public const string IGIC_INCREMENTADO_15_ES = "IGIC incrementado 15%";
}
