''' <summary>
''' Holds the previous invoice's series, number, signature, date and terminal, used to chain the
''' next invoice. The interface-based constructors just forward to the string constructor, and
''' ActualizaConFactura writes an issued invoice's normalized series, number, date and terminal back
''' into an IUltimaNumeracion.
''' </summary>
Public Class InfoEncadenado

    Sub New(Serie_Anterior As String, Numero_Anterior As String, Firma_Anterior As String, Fecha_Anterior As String,
            Terminal_Anterior As String)

        AnteriorSerie = Serie_Anterior
        AnteriorNumero = Numero_Anterior
        AnteriorFirma = Firma_Anterior
        AnteriorFecha = Fecha_Anterior
        AnteriorTerminal = Terminal_Anterior

        ' A Nothing argument becomes an empty string, so none of these fields is left Nothing.
        If AnteriorSerie = Nothing Then AnteriorSerie = ""
        If AnteriorNumero = Nothing Then AnteriorNumero = ""
        If AnteriorFirma = Nothing Then AnteriorFirma = ""
        If AnteriorFecha = Nothing Then AnteriorFecha = ""
        If AnteriorTerminal = Nothing Then AnteriorTerminal = ""

        ' VB treats Nothing as equal to "", so a missing number, signature or date starts a new
        ' chain, e.g. number "17" with empty signature; series and terminal do not count.
        If Numero_Anterior = "" OrElse Firma_Anterior = "" OrElse Fecha_Anterior = "" Then EsInicioDeEncadenado = True

    End Sub

    Sub New(UltimaNumeracion As IUltimaNumeracion)
        Me.New(UltimaNumeracion.UltimaSerie, UltimaNumeracion.UltimoNumero, UltimaNumeracion.UltimaFirma,
               UltimaNumeracion.UltimaFecha, UltimaNumeracion.UltimoTerminal)
    End Sub

    Sub New(RF As IResultadoFirma)
        Me.New(RF.AnteriorSerie, RF.AnteriorNumero, RF.AnteriorFirma, RF.AnteriorFecha, RF.Terminal)
    End Sub

    Public ReadOnly AnteriorSerie As String
    Public ReadOnly AnteriorNumero As String
    Public ReadOnly AnteriorFirma As String
    Public ReadOnly AnteriorFecha As String
    Public ReadOnly AnteriorTerminal As String
    Public ReadOnly EsInicioDeEncadenado As Boolean = False
End Class

Public Module UltimaNumeracionUtils
    Public Sub ActualizaConFactura(UltimaNumeracion As IUltimaNumeracion, PlataformaFiscal As PlataformaFiscal, Fact As FacturaInfo)
        UltimaNumeracion.UltimaSerie = PlataformaFiscal.NormalizaCadenaSerieFactura(Fact.CabeceraFactura_Serie)
        UltimaNumeracion.UltimoNumero = PlataformaFiscal.NormalizaCadenaNumeroFactura(Fact.CabeceraFactura_Numero)
        ' Rebuilding the date from year, month and day drops the time before formatting.
        UltimaNumeracion.UltimaFecha = PlataformaFiscal.FechaToString(New Date(Fact.CabeceraFactura_FechaHora.Year, Fact.CabeceraFactura_FechaHora.Month, Fact.CabeceraFactura_FechaHora.Day))
        UltimaNumeracion.UltimoTerminal = Fact.CabeceraFactura_Terminal
    End Sub
End Module
