/*
 * Builds the JSON text of an AppendHeaderEntry header for a Bizkaia LROE request by concatenating
 * fields in a fixed order. The interested party's NIF and name parts are HTML-encoded, while
 * Apartado, Modelo, Ejercicio and Periodo are inserted as given. Periodo is written only when it
 * is non-empty. Placeholder markers are removed from the finished text before it is returned.
 */
using System;
using System.Text;
using System.Web;
using VellaLio.Documents.TicketBAI.LROE_Bizkaia;

namespace VellaLio.Taxes.TicketBAI.LROE_Bizkaia;

public class AppendHeaderBizkaia_JSON
{
    /// <summary>
    /// Defaults to this message type but can be reassigned before ComponerJSON.
    /// </summary>
    public string Concepto = "fSolicModiEstado";
    public required string Apartado;
    public required string NIF;
    public required string NombreORazonSocial;
    public required string Apellido1;
    public required string Apellido2;
    public required string Modelo;
    public required string Ejercicio;
    public string Periodo;

    public string ComponerJSON()
    {
        StringBuilder sb = new StringBuilder();
        sb.Append(@"{""AppendHeaderEntry"": [{");
        sb.Append(@$"""TipoMensaje"": ""{Concepto}"",");
        sb.Append(@$"""Apartado"": ""{Apartado}"",");
        sb.Append(@"""Interesado"": {");
        sb.Append(@$"""NIF"": ""{HttpUtility.HtmlEncode(NIF)}"",");
        sb.Append(@$"""NombreORazonSocial"": ""{HttpUtility.HtmlEncode(NombreORazonSocial)}"",");
        sb.Append(@$"""Apellido1"": ""{HttpUtility.HtmlEncode(Apellido1)}"",");
        // In the interpolated string, "}}" emits a single "}", which closes the Interesado object.
        // HtmlEncode turns a double quote in a name into &quot;, so the quote cannot end the JSON
        // string early.
        sb.Append(@$"""Apellido2"": ""{HttpUtility.HtmlEncode(Apellido2)}""}},");
        
        sb.Append(@"""NRC"": ""81655568/CA""," );
        sb.Append(@"""FechaHora"": ""14-12-2021T16:42:46,220"",");

        sb.Append(@$"""Modelo"": ""{Modelo}"",");
        sb.Append(@$"""Ejercicio"": ""{Ejercicio}""");
        // Ejercicio is written without a trailing comma, so Periodo carries its own leading comma.
        // With an empty Periodo, the entry ends right after Ejercicio.
        if (!string.IsNullOrEmpty(Periodo))
            sb.Append(@$",""Periodo"": ""{Periodo}""");
        // Closes the entry object and the array; the next append closes the root object.
        sb.Append("}]");

        sb.Append("}");
        // The replacements run over the whole text, so markers inside field values are stripped as
        // well.
        return sb.ToString().Replace("[UNSOLVED_VALUE]", "")
            .Replace("[UNSOLVED]", "")
            .Replace("[NOT_FOUND]", "");

    }
}
