/*
 * Per-version settings: the hash type, four QR strings split by VeriFactu or non-VeriFactu and by
 * test or production, a maximum number of items per send, and four signature-policy strings. Every
 * field is required.
 */
namespace VellaLio.Taxes.VeriFactu;

public class VeriFactuVersionConfig
{
    public required VeriFactuTipoHuella TipoHuella;
    public required string QR_VeriFactuPruebas;
    public required string QR_VeriFactuProduccion;
    public required string QR_NoVeriFactuPruebas;
    public required string QR_NoVeriFactuProduccion;
    public required int MaxSendingItems;
    public required string SignaturePolicyIdentifier;
    public required string SignaturePolicyHash;
    public required string SignaturePolicyHashAlgorithm;
    public required string SignaturePolicyURLQualifier;
    

}
