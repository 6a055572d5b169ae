/*
 * Gathers the invoice-registration fields that feed a VeriFactu chain hash, and computes that hash
 * from either a parsed XML document or a deserialized registration object. Both static entry
 * points fill the same eight fields, take the previous record's fingerprint from the chaining
 * element, and hand the instance to the inherited CalcularHash. CalcularHash reads the fields back
 * through ObtenerElementos.
 */
using System.Collections.Generic;
using System.Collections.Immutable;
using System.Xml;

using VellaLio.Infrastructure;
using VellaLio.Taxes.Shared;

using Sello = VellaLio.Taxes.Schemas.VeriFactu_1_0_1.RegistroFacturacionAltaType;
using SelloAnt = VellaLio.Taxes.Schemas.VeriFactu_1_0_1.EncadenamientoFacturaAnteriorType;

namespace VellaLio.Taxes.VeriFactu;

public class VeriFactuHashAlta : VeriFactuHash
{
    public required string IDEmisorFactura;
    public required string NumSerieFactura;
    public required string FechaExpedicionFactura;
    public required string TipoFactura;
    public required string CuotaTotal;
    public required string ImporteTotal;
    public required string Huella;
    public required string FechaHoraHusoGenRegistro;

    /// <summary>
    /// Obtiene la lista de tuplas con los datos que intervienen en el cálculo de hash
    /// </summary>
    /// <returns>Lista de cada elemento y su valor</returns>
    public override IEnumerable<(string, string)> ObtenerElementos()
    {
        // Pairs come out in this fixed order, each name with its field's current value, so moving
        // a line changes the hash input and every hash computed from it.
        yield return ("IDEmisorFactura", IDEmisorFactura);
        yield return ("NumSerieFactura", NumSerieFactura);
        yield return ("FechaExpedicionFactura", FechaExpedicionFactura);
        yield return ("TipoFactura", TipoFactura);
        yield return ("CuotaTotal", CuotaTotal);
        yield return ("ImporteTotal", ImporteTotal);
        yield return ("Huella", Huella);
        yield return ("FechaHoraHusoGenRegistro", FechaHoraHusoGenRegistro);
    }


    /// <summary>
    /// Calcula el hash de un RegFactuSistemaFacturacion
    /// </summary>
    /// <param name="xmlDoc">Documento XML ya parseado</param>
    /// <returns>Cadena hexadecimal en mayúsculas</returns>
    public static string CalculaDesdeXmlDoc(XmlDocument xmlDoc)
    {
        var huellaStr = "";
        // The lookup matches the qualified tag name, so it relies on the sf prefix. Only Huella
        // nodes whose parent is EncadenamientoFacturaAnterior count. If several match, the last
        // one wins. If none match, the fingerprint stays the empty string set above.
        XmlNodeList nodeList = xmlDoc.GetElementsByTagName("sf:Huella");
        foreach (XmlNode node in nodeList)
        {
            if (node.ParentNode?.LocalName == "EncadenamientoFacturaAnterior")
            {
                huellaStr = node.InnerText;
            }
        }

        // The other fields are read by tag name through XmlUtils.GetInnertextByTagName, with no
        // parent check like the one used for Huella.
        var hash =
            new VeriFactuHashAlta
            {
                IDEmisorFactura = XmlUtils.GetInnertextByTagName(xmlDoc, "IDEmisorFactura"),
                NumSerieFactura = XmlUtils.GetInnertextByTagName(xmlDoc, "NumSerieFactura"),
                FechaExpedicionFactura = XmlUtils.GetInnertextByTagName(xmlDoc, "FechaExpedicionFactura"),
                TipoFactura = XmlUtils.GetInnertextByTagName(xmlDoc, "TipoFactura"),
                CuotaTotal = XmlUtils.GetInnertextByTagName(xmlDoc, "CuotaTotal"),
                ImporteTotal = XmlUtils.GetInnertextByTagName(xmlDoc, "ImporteTotal"),
                Huella = huellaStr,
                FechaHoraHusoGenRegistro = XmlUtils.GetInnertextByTagName(xmlDoc, "FechaHoraHusoGenRegistro")
            };

        return hash.CalcularHash();
    }


    /// <summary>
    /// Calcula el hash de un RegFactuSistemaFacturacion
    /// </summary>
    /// <param name="reg">Registro sellado</param>
    /// <returns>Cadena hexadecimal en mayúsculas</returns>
    public static string CalculaDesdeRegistroAlta(Sello reg)
    {
        string? huellaEnc;
        try
        {
            // If Item is not the previous-record type, the cast gives null. Any exception while
            // reaching the chaining element is caught and also leaves the fingerprint null.
            huellaEnc = (reg.Encadenamiento.Item as SelloAnt)?.Huella;
        }
        catch
        {
            huellaEnc = null;
        }


        var hash =
            new VeriFactuHashAlta
            {
                IDEmisorFactura = reg.IDFactura.IDEmisorFactura,
                NumSerieFactura = reg.IDFactura.NumSerieFactura,
                FechaExpedicionFactura = reg.IDFactura.FechaExpedicionFactura,
                TipoFactura = reg.TipoFactura.ToString(),
                CuotaTotal = reg.CuotaTotal,
                ImporteTotal = reg.ImporteTotal,
                Huella = huellaEnc,
                FechaHoraHusoGenRegistro = reg.FechaHoraHusoGenRegistro
            };

        return hash.CalcularHash();
    }
}
