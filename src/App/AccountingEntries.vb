''' <summary>
''' One journal line (apunte) of an accounting export: the entry it belongs to, its dates, its
''' account and counter account, the debit or credit amount and, for VAT lines, the invoice data
''' (and the invoice it rectifies). AddEntryLine writes it as one record of the entries file.
''' </summary>
Public Class EntryLine
    Public TipoRegistro As String = ""
    Public Empresa As String = ""
    Public Departamento As String = ""
    Public Proyecto As String = ""
    Public NumeroAsiento As String = ""
    Public Fecha As Date = CapaUtil.zSQL.FechaMinima()
    Public FechaAsiento As Date = CapaUtil.zSQL.FechaMinima()
    Public FechaDocumento As Date = CapaUtil.zSQL.FechaMinima()
    Public FechaOperacion As Date = CapaUtil.zSQL.FechaMinima()
    Public FechaFactura As Date = CapaUtil.zSQL.FechaMinima()
    Public Cuenta As String = ""
    Public Contrapartida As String = ""
    Public Concepto As String = ""
    Public ImporteDebe As Decimal
    Public ImporteHaber As Decimal
    Public BaseImponible As Decimal
    Public PorcentajeIva As Decimal
    Public EsApunteIva As Boolean
    Public EsFacturaRecibida As Boolean
    Public TipoActividad_IDP As Boolean
    Public AplicarIVA_A_VentaResto As Boolean
    Public IndicadorIvas As String = ""
    Public NumeroDocumento As String = ""
    Public NumeroFactura As String = ""
    Public SerieContaplus As String = ""
    Public SerieIva As String = ""
    Public SerieFactura As String = ""
    Public SerieCompras As String = ""
    Public TipoFactura As String = ""
    Public TipoLibro As String = ""
    Public Nif As String = ""
    Public NombreFactura As String = ""
    Public CuentaPadreAuxiliar As String = ""
    Public Actividad As String = ""
    Public PSS As String = ""
    Public FacDESDE As String = ""
    Public FacHASTA As String = ""
    Public Global2 As String = ""
    Public EsRectificativa As Boolean
    Public SerieRectificada As String = ""
    Public NumeroRectificada As Integer
    Public FechaRectificada As Date = CapaUtil.zSQL.FechaMinima()
    Public BaseRectificada As Decimal
    Public BaseRectificativa As Decimal
    Public FraDesde As Integer

    ''' <summary>
    ''' The line as one record of the entries file: its fields in declaration order separated by
    ''' semicolons, dates as yyyyMMdd (blank when unset), amounts with two decimals and a dot.
    ''' </summary>
    Public Function ToRecord() As String
        Return String.Join(";", New String() {
            Texto(TipoRegistro), Texto(Empresa), Texto(Departamento), Texto(Proyecto), Texto(NumeroAsiento),
            RecordDate(Fecha), RecordDate(FechaAsiento), RecordDate(FechaDocumento),
            RecordDate(FechaOperacion), RecordDate(FechaFactura), Texto(Cuenta), Texto(Contrapartida),
            Texto(Concepto), RecordAmount(ImporteDebe), RecordAmount(ImporteHaber), RecordAmount(BaseImponible),
            RecordAmount(PorcentajeIva), If(EsApunteIva, "1", "0"), If(EsFacturaRecibida, "1", "0"),
            If(TipoActividad_IDP, "1", "0"), If(AplicarIVA_A_VentaResto, "1", "0"), Texto(IndicadorIvas),
            Texto(NumeroDocumento), Texto(NumeroFactura), Texto(SerieContaplus), Texto(SerieIva), Texto(SerieFactura),
            Texto(SerieCompras), Texto(TipoFactura), Texto(TipoLibro), Texto(Nif), Texto(NombreFactura),
            Texto(CuentaPadreAuxiliar), Texto(Actividad), Texto(PSS), Texto(FacDESDE), Texto(FacHASTA), Texto(Global2),
            If(EsRectificativa, "1", "0"), Texto(SerieRectificada), NumeroRectificada.ToString,
            RecordDate(FechaRectificada), RecordAmount(BaseRectificada), RecordAmount(BaseRectificativa),
            FraDesde.ToString}) & vbCrLf
    End Function

    Friend Shared Function Texto(ByVal Valor As String) As String
        If Valor Is Nothing Then Return ""
        Return Valor.Trim()
    End Function

    Friend Shared Function RecordDate(ByVal Valor As Date) As String
        If Valor = CapaUtil.zSQL.FechaMinima() Then Return ""
        Return Valor.ToString("yyyyMMdd")
    End Function

    Friend Shared Function RecordAmount(ByVal Valor As Decimal) As String
        Return Valor.ToString("0.00", Globalization.CultureInfo.InvariantCulture)
    End Function
End Class

''' <summary>
''' One account (subcuenta) of an accounting export: its code and name and, for a customer or a
''' supplier, the fiscal data; for a VAT account, its rate. AddEntrySummary writes it to the
''' accounts file.
''' </summary>
Public Class EntrySummary
    Public Cuenta As String = ""
    Public Nombre As String = ""
    Public Direccion As String = ""
    Public CodigoPostal As String = ""
    Public Poblacion As String = ""
    Public Provincia As String = ""
    Public Nif As String = ""
    Public EsCliente As Boolean
    Public EsProveedor As Boolean
    Public EsIva As Boolean
    Public EsIvaSoportado As Boolean
    Public Aplicar_A_VentaResto As Boolean
    Public PorcentajeIva As Decimal

    ''' <summary>
    ''' The account as one record of the accounts file, fields separated by semicolons.
    ''' </summary>
    Public Function ToRecord() As String
        Return String.Join(";", New String() {
            EntryLine.Texto(Cuenta), EntryLine.Texto(Nombre), EntryLine.Texto(Direccion), EntryLine.Texto(CodigoPostal), EntryLine.Texto(Poblacion), EntryLine.Texto(Provincia),
            EntryLine.Texto(Nif), If(EsCliente, "1", "0"), If(EsProveedor, "1", "0"), If(EsIva, "1", "0"),
            If(EsIvaSoportado, "1", "0"), If(Aplicar_A_VentaResto, "1", "0"),
            EntryLine.RecordAmount(PorcentajeIva)}) & vbCrLf
    End Function
End Class
