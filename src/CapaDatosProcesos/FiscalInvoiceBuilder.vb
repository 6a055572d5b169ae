' Builds the fiscal record (FraCoreInfo) for a point-of-sale sale document, or returns Nothing
' when the document is not reported or its data fail. BuildFiscalInfo classifies the header's
' document type and checks the customer's identification, reloading it from the customer master if
' needed and writing it back into the header. It then fills the issuer, numbering, dates and any
' corrected-invoice data, adds each sold line through AnyadirLineaFiscal and adds the header's
' five VAT rate slots through AnyadirTipoIva. The result is a tuple: a record and an empty message
' on success, Nothing and an empty message when the document is not reported, and Nothing and a
' message when a customer or line fails.
Imports VellaLio.Taxes.SharedRenverelNet.DTOs
Imports CapaDatos
Imports CapaUtil
Imports ControlFiscal

Partial Public Class FiscalInvoiceBuilder

    ''' <summary>
    ''' datosRectificacion must hold a DocumentoVenta.DocumentFlags when given; it supplies the type
    ''' of the document being corrected and, for a corrective invoice, that invoice's data.
    ''' incluirTodasLineas makes a ticket to correct report its own lines instead of its delivery
    ''' notes' lines, and refrescarCliente reloads the customer before validation.
    ''' </summary>
    Public Shared Function BuildFiscalInfo(ByVal documento As DocumentoVenta, ByVal regimenIva As VellaLio.Taxes.ES.RegimenIvaID, datosRectificacion As Object, Optional ByVal incluirTodasLineas As Boolean = False, Optional ByVal refrescarCliente As Boolean = False) As (info As FraCoreInfo, errorDesc As String)
        ' A missing document or header counts as not reported, not as an error.
        If documento Is Nothing OrElse documento.Cabecera Is Nothing Then Return (Nothing, "")

        Dim flags As DocumentoVenta.DocumentFlags = Nothing
        Dim tipoOrigen As ModTiposTpv.TiposDocumento = ModTiposTpv.TiposDocumento.Indistinto
        ' Without correction data the origin stays Indistinto, so credit notes and returns are
        ' reported as plain corrective invoices.
        If datosRectificacion IsNot Nothing Then flags = CType(datosRectificacion, DocumentoVenta.DocumentFlags) : tipoOrigen = flags.TipoDocumento

        Dim tipoDocCliente As Decimal = documento.Cabecera.TipoDocumento_Cliente
        Dim nifCliente As String = documento.Cabecera.CIF_Cliente
        Dim paisCliente As Integer = documento.Cabecera.PaisResidencia_Cliente
        Dim nombreCliente As String = NombreClienteFiscal(documento.Cabecera)
        ' A customer counts only with both a positive document type and a non-empty NIF; otherwise
        ' the record carries no recipient at all.
        Dim tieneCliente As Boolean = tipoDocCliente > 0 AndAlso String.IsNullOrEmpty(nifCliente) = False

        Dim tipoDocumento As ModTiposTpv.TiposDocumento = TipoDocumentoCabecera(documento.Cabecera.Tipo)
        Dim tipoFiscal = TipoFiscalDocumento(tipoDocumento, tieneCliente, tipoOrigen)
        ' Types that TipoFiscalDocumento does not report end here, with no error message.
        If Not tipoFiscal.Item2 Then Return (Nothing, "")

        If String.IsNullOrEmpty(documento.Cabecera.Num_Habitacion_Hotel) = False Then Return (Nothing, "") ' Sólo deben indicarse en las facturas reales, no en las pro-forma

        Dim failModel As New FraCoreInfo
        failModel.NIF_Emisor = documento.Cabecera.VendedorNIF
        failModel.TipoDocumento = tipoFiscal.Item1

        If tieneCliente Then
            ' When asked, the customer master wins over the header: its identification, name and
            ' address are copied into the header itself, so the caller's document changes even if
            ' validation later fails.
            If refrescarCliente AndAlso documento.Cabecera.Codigo_Cliente > 0 Then
                Dim cliente As DsClientes.ClientesRow = CustomerMaintenance.ObtenerCliente(documento.Cabecera.Codigo_Cliente)
                If cliente IsNot Nothing Then
                    tipoDocCliente = cliente.TipoDocumento_Cliente
                    nifCliente = cliente.Nif
                    paisCliente = cliente.CodigoPaisResidencia_Cliente
                    documento.Cabecera.TipoDocumento_Cliente = tipoDocCliente
                    documento.Cabecera.CIF_Cliente = nifCliente
                    documento.Cabecera.PaisResidencia_Cliente = paisCliente
                    documento.Cabecera.Nombre_Cliente = cliente.Nombre_Fiscal
                    documento.Cabecera.Nombre_Fiscal_Largo = cliente.Nombre_Fiscal_Largo
                    documento.Cabecera.CP_Cliente = cliente.Codigo_Postal
                    documento.Cabecera.Direccion_Cliente = cliente.Direccion
                    nombreCliente = NombreClienteFiscal(documento.Cabecera)
                End If
            End If

            Dim participante As New ControlFiscal.ParticipanteFiscal
            participante.AsignarDesdeTipoDocumento_Cliente(nifCliente, tipoDocCliente, paisCliente)

            ' If the identification fails and the customer was not already reloaded, the master is
            ' read once and validated again; only a second failure, or no master record, returns
            ' the error.
            If participante.ValorID_Error <> "" Then
                If refrescarCliente = False AndAlso documento.Cabecera.Codigo_Cliente > 0 Then
                    Dim cliente As DsClientes.ClientesRow = CustomerMaintenance.ObtenerCliente(documento.Cabecera.Codigo_Cliente)
                    If cliente IsNot Nothing Then
                        tipoDocCliente = cliente.TipoDocumento_Cliente
                        nifCliente = cliente.Nif
                        paisCliente = cliente.CodigoPaisResidencia_Cliente
                        documento.Cabecera.TipoDocumento_Cliente = tipoDocCliente
                        documento.Cabecera.CIF_Cliente = nifCliente
                        documento.Cabecera.PaisResidencia_Cliente = paisCliente
                        documento.Cabecera.Nombre_Cliente = cliente.Nombre_Fiscal
                        documento.Cabecera.Nombre_Fiscal_Largo = cliente.Nombre_Fiscal_Largo
                        documento.Cabecera.CP_Cliente = cliente.Codigo_Postal
                        documento.Cabecera.Direccion_Cliente = cliente.Direccion
                        ' Unlike the refresh above, this takes the master's short fiscal name
                        ' instead of going through NombreClienteFiscal.
                        nombreCliente = cliente.Nombre_Fiscal

                        participante.AsignarDesdeTipoDocumento_Cliente(nifCliente, tipoDocCliente, paisCliente)
                    End If
                End If

                If participante.ValorID_Error <> "" Then Return (Nothing, String.Format("ERROR EN LOS DATOS DEL CLIENTE: {0}", participante.ValorID_Error))
            End If

            ' ID type, ID value and two-letter country are taken from the validated participant,
            ' while name, postcode and address come from the header.
            failModel.Destinatario_TipoID = TipoIdentificacionFiscal(participante.TipoID)
            failModel.Destinatario_ValorID = participante.ValorID
            failModel.Destinatario_Descripcion = nombreCliente
            failModel.Destinatario_CodigoPostal = documento.Cabecera.CP_Cliente
            failModel.Destinatario_Direccion = documento.Cabecera.Direccion_Cliente
            failModel.Destinatario_PaisAlfa2 = participante.IsoPaisIso2Letras
        End If

        ' The offset of the current moment is applied to the operation date, even if that date
        ' fell under another offset.
        Dim offset As TimeSpan = DateTimeOffset.Now.Offset

        failModel.Serie = documento.Cabecera.Serie
        ' Convert.ToInt32 throws when the header number is outside the Int32 range.
        failModel.Numero = Convert.ToInt32(documento.Cabecera.Numero)
        failModel.FechaEmision = DateTimeOffset.Now
        failModel.FechaOperacion = ObtenerFechaOperacion(documento.Cabecera, offset)
        failModel.Descripcion = "Factura TPV"
        failModel.ImporteTotal = documento.Cabecera.Total_Documento
        ' Only a corrective invoice copies the corrected invoice's data from the flags; a return
        ' is also classified as corrective but gets none of these fields.
        If tipoDocumento = ModTiposTpv.TiposDocumento.FacturaRectificativa Then
            failModel.FacturaRectificada_Serie = flags.Serie
            failModel.FacturaRectificada_Numero = Convert.ToInt32(flags.Numero)
            failModel.FacturaRectificada_Fecha = flags.Fecha
            failModel.FacturaRectificada_Base = flags.Base
            failModel.FacturaRectificada_CuotaIVA = flags.CuotaIVA
            failModel.FacturaRectificada_CuotaRE = flags.CuotaRE
            failModel.FacturaRectificada_ImporteTotal = flags.ImporteTotal
        End If

        ' A ticket to correct, unless all lines are asked for, reports the lines of the delivery
        ' notes its own lines come from, read from the database, instead of its own lines.
        If incluirTodasLineas OrElse tipoDocumento <> ModTiposTpv.TiposDocumento.TicketARectificar Then
            For Each row As DsDocumentos.Documentos_LineasRow In documento.Lin(1).Select()
                Dim errorLinea As String = AnyadirLineaFiscal(failModel, regimenIva, row)
                ' The first line error aborts the whole record.
                If errorLinea <> "" Then Return (Nothing, errorLinea)
            Next
        Else
            ' Each filter is used once, so two lines from the same delivery note do not load and
            ' add that note's lines twice.
            Dim claves As New HashSet(Of String)
            For Each row As DsDocumentos.Documentos_LineasRow In documento.Lin(1).Select()
                ' Filter text with single quotes doubled: series A'B and number 12 give
                ' Serie='A''B' AND Numero=12.
                Dim key As String = String.Format("Serie='{0}' AND Numero={1}", If(row.Serie_Albaran, "").Replace("'", "''"), row.Num_Albaran)
                If Not claves.Contains(key) Then
                    claves.Add(key)
                    Dim adaptador As New zTableAdapter
                    Dim lineasAlbaran As New DsDocumentos.Documentos_LineasDataTable
                    adaptador.Fill(lineasAlbaran, "*", "Documentos_Lineas", key, "", False, True, "")

                    For Each lineaAlbaran As DsDocumentos.Documentos_LineasRow In lineasAlbaran.Select()
                        Dim errorLinea As String = AnyadirLineaFiscal(failModel, regimenIva, lineaAlbaran)
                        If errorLinea <> "" Then Return (Nothing, errorLinea)
                    Next
                End If
            Next
        End If

        ' The VAT breakdown comes from the header's five rate totals, not from the lines just
        ' added, and the equivalence surcharge is always zero here.
        failModel.DesgloseIva = New List(Of FraCoreInfo_DesgloseIva)
        AnyadirTipoIva(failModel.DesgloseIva, documento.Cabecera.Base1, documento.Cabecera.IVA1, documento.Cabecera.Importe_IVA1, 0D, 0D)
        AnyadirTipoIva(failModel.DesgloseIva, documento.Cabecera.Base2, documento.Cabecera.IVA2, documento.Cabecera.Importe_IVA2, 0D, 0D)
        AnyadirTipoIva(failModel.DesgloseIva, documento.Cabecera.Base3, documento.Cabecera.IVA3, documento.Cabecera.Importe_IVA3, 0D, 0D)
        AnyadirTipoIva(failModel.DesgloseIva, documento.Cabecera.Base4, documento.Cabecera.IVA4, documento.Cabecera.Importe_IVA4, 0D, 0D)
        AnyadirTipoIva(failModel.DesgloseIva, documento.Cabecera.Base5, documento.Cabecera.IVA5, documento.Cabecera.Importe_IVA5, 0D, 0D)

        Return (failModel, "")
    End Function


    ''' <summary>
    ''' The customer's name for the fiscal record: the long fiscal name when the document has one,
    ''' else the customer's name.
    ''' </summary>
    Private Shared Function NombreClienteFiscal(ByVal cabecera As DsDocumentos.Documentos_CabeceraRow) As String
        ' A long name of only spaces falls through to the short name.
        If Not cabecera.IsNull("Nombre_Fiscal_Largo") AndAlso cabecera.Nombre_Fiscal_Largo.Trim() <> "" Then Return cabecera.Nombre_Fiscal_Largo.Trim()
        If cabecera.IsNull("Nombre_Cliente") Then Return ""
        Return cabecera.Nombre_Cliente.Trim()
    End Function

    ''' <summary>The document type stored in a header.</summary>
    Private Shared Function TipoDocumentoCabecera(ByVal tipo As Decimal) As ModTiposTpv.TiposDocumento
        ' CInt rounds a fractional value, and the cast does not check that the enum defines it; an
        ' undefined value then falls to the not-reported branch of TipoFiscalDocumento.
        Return CType(CInt(tipo), ModTiposTpv.TiposDocumento)
    End Function

    ''' <summary>
    ''' The fiscal type a sale document is reported as, and whether it is reported at all: tickets
    ''' are simplified invoices (identified when the customer is known), table, automatic and
    ''' delivery-note invoices complete invoices, a ticket to correct the invoice that replaces it,
    ''' credit notes and returns corrective invoices (of a simplified one when the document they
    ''' correct was a ticket). Delivery notes, orders, gift and zero tickets and cash entries are
    ''' not reported.
    ''' </summary>
    Private Shared Function TipoFiscalDocumento(ByVal tipo As ModTiposTpv.TiposDocumento, ByVal conCliente As Boolean, ByVal tipoOrigen As ModTiposTpv.TiposDocumento) As (VellaLio.Taxes.FiscalDocumentTypeID, Boolean)
        ' Example: a bar ticket with a customer gives (FacturaSimplificadaIdentificada, True);
        ' without one it gives (FacturaSimplificadaNoIdentificada, True).
        Select Case tipo
            Case ModTiposTpv.TiposDocumento.TicketBarra, ModTiposTpv.TiposDocumento.TicketMesa, ModTiposTpv.TiposDocumento.FacturaSimplificada
                Return (If(conCliente, VellaLio.Taxes.FiscalDocumentTypeID.FacturaSimplificadaIdentificada, VellaLio.Taxes.FiscalDocumentTypeID.FacturaSimplificadaNoIdentificada), True)
            Case ModTiposTpv.TiposDocumento.FacturaMesa, ModTiposTpv.TiposDocumento.FacturaDeAlbaran, ModTiposTpv.TiposDocumento.FacturaAutomatica
                Return (VellaLio.Taxes.FiscalDocumentTypeID.FacturaCompleta, True)
            Case ModTiposTpv.TiposDocumento.TicketARectificar
                Return (VellaLio.Taxes.FiscalDocumentTypeID.FacturaSustitutiva, True)
            Case ModTiposTpv.TiposDocumento.FacturaRectificativa, ModTiposTpv.TiposDocumento.Devolucion
                ' The origin decides the corrective kind: a return of a table ticket gives
                ' FacturaRectifDeFraSimplif, while a return of an invoice or of Indistinto gives
                ' FacturaRectif.
                Select Case tipoOrigen
                    Case ModTiposTpv.TiposDocumento.TicketBarra, ModTiposTpv.TiposDocumento.TicketMesa, ModTiposTpv.TiposDocumento.FacturaSimplificada
                        Return (VellaLio.Taxes.FiscalDocumentTypeID.FacturaRectifDeFraSimplif, True)
                    Case Else
                        Return (VellaLio.Taxes.FiscalDocumentTypeID.FacturaRectif, True)
                End Select
            Case Else
                ' The type returned with False is discarded by the caller.
                Return (VellaLio.Taxes.FiscalDocumentTypeID.FacturaCompleta, False)
        End Select
    End Function

    ''' <summary>The fiscal identification type of the customer's document.</summary>
    Private Shared Function TipoIdentificacionFiscal(ByVal tipoID As ControlFiscal.ParticipanteFiscal.EnumTipoID) As VellaLio.Taxes.IdDocumentTypeID
        Select Case tipoID
            Case ControlFiscal.ParticipanteFiscal.EnumTipoID.T01_NIF : Return VellaLio.Taxes.IdDocumentTypeID.NIF
            Case ControlFiscal.ParticipanteFiscal.EnumTipoID.T02_NIF_IVA : Return VellaLio.Taxes.IdDocumentTypeID.EU_VAT
            Case ControlFiscal.ParticipanteFiscal.EnumTipoID.T03_Pasaporte : Return CType(2, VellaLio.Taxes.IdDocumentTypeID) ' PASSPORT (its name clashes with Passport in VB)
            Case ControlFiscal.ParticipanteFiscal.EnumTipoID.T04_IDEnPaisResidencia : Return VellaLio.Taxes.IdDocumentTypeID.FOREIGN_OFFICIAL_ID
            Case ControlFiscal.ParticipanteFiscal.EnumTipoID.T05_CertificadoResidencia : Return VellaLio.Taxes.IdDocumentTypeID.RESIDENCE_CERT
            Case ControlFiscal.ParticipanteFiscal.EnumTipoID.T06_OtroDocumentoProbatorio : Return VellaLio.Taxes.IdDocumentTypeID.OTHER
            ' Any other identification type, including values the enum does not name, is sent as
            ' NO_ID.
            Case Else : Return VellaLio.Taxes.IdDocumentTypeID.NO_ID
        End Select
    End Function

    ''' <summary>
    ''' When the sale took place: the document's date at its closing time, in the run's offset.
    ''' </summary>
    Private Shared Function ObtenerFechaOperacion(ByVal cabecera As DsDocumentos.Documentos_CabeceraRow, ByVal offset As TimeSpan) As DateTimeOffset
        ' No date means today, and the closing time adds only its time of day, so without it the
        ' operation is at midnight; a closing time of 23:30 on a document dated the day before
        ' gives that day at 23:30.
        Dim fecha As Date = If(cabecera.IsNull("Fecha"), Date.Today, cabecera.Fecha.Date)
        If Not cabecera.IsNull("Hora_Cierre") Then fecha = fecha.Add(cabecera.Hora_Cierre.TimeOfDay)
        Return New DateTimeOffset(fecha, offset)
    End Function

    ''' <summary>
    ''' Adds a sold line to the fiscal record (lines without units are left out). The line's own
    ''' VAT regime, when forced, replaces the document's. "" or the error.
    ''' </summary>
    Private Shared Function AnyadirLineaFiscal(ByVal info As FraCoreInfo, ByVal regimenIva As VellaLio.Taxes.ES.RegimenIvaID, ByVal linea As DsDocumentos.Documentos_LineasRow) As String
        Dim unidades As Decimal = If(linea.IsNull("Unidades"), 0D, linea.Unidades)
        ' Null units count as zero, and zero-unit lines are skipped without error.
        If unidades = 0 Then Return ""
        ' A missing VAT rate is an error naming the line number, which makes BuildFiscalInfo
        ' return no record.
        If linea.IsNull("IVA") Then Return String.Format("LÍNEA {0} SIN IVA", linea.Linea)
        Dim regimen As VellaLio.Taxes.ES.RegimenIvaID = regimenIva
        ' Only a positive forced regime overrides; zero or null keeps the document's regime.
        If Not linea.IsNull("RegimenIvaForzado") AndAlso linea.RegimenIvaForzado > 0 Then regimen = CType(linea.RegimenIvaForzado, VellaLio.Taxes.ES.RegimenIvaID)
        ' Other missing numbers become zero and a missing description empty; Producto_Servicio
        ' equal to 1 marks a service and anything else a product, and the operation mode is always
        ' the non-exempt one without reverse charge.
        info.Lineas.Add(New FraCoreInfo_Linea With {
            .Descripcion = If(linea.IsNull("Descripcion"), "", linea.Descripcion),
            .Cantidad = unidades,
            .Precio = If(linea.IsNull("Precio"), 0D, linea.Precio),
            .IVA_Incluido = Not linea.IsNull("IVA_Incluido") AndAlso linea.IVA_Incluido,
            .PorcentajeIVA = linea.IVA,
            .PorcentajeRE = 0D,
            .Total_Sin_Dto_Linea = If(linea.IsNull("Total_Sin_Dto_Linea"), 0D, linea.Total_Sin_Dto_Linea),
            .Total_Real_Linea = If(linea.IsNull("Total_Real_Linea"), 0D, linea.Total_Real_Linea),
            .ProductoServicio = If(Not linea.IsNull("Producto_Servicio") AndAlso linea.Producto_Servicio = 1D, VellaLio.Taxes.ProductOrService.Service, VellaLio.Taxes.ProductOrService.Product),
            .IvaModo = VellaLio.Taxes.ES.ModoOperacionIvaID.T00_NoExentaSinInversionSujetoPasivo,
            .IvaRegimen = regimen})
        Return ""
    End Function

    ''' <summary>Adds one VAT rate of the header to the breakdown (rates with no base are left out).</summary>
    Private Shared Sub AnyadirTipoIva(ByVal desglose As List(Of FraCoreInfo_DesgloseIva), ByVal base As Decimal, ByVal porcentaje As Decimal, ByVal cuota As Decimal,
                           ByVal porcentajeRE As Decimal, ByVal cuotaRE As Decimal)
        ' A rate is left out only when both base and quota are zero: a 0% rate with base 100 is
        ' kept, and negative amounts are kept too.
        If base = 0D AndAlso cuota = 0D Then Return
        desglose.Add(New FraCoreInfo_DesgloseIva With {.BaseImponible = base, .PorcentajeIVA = porcentaje, .CuotaIVA = cuota, .PorcentajeRE = porcentajeRE, .CuotaRE = cuotaRE})
    End Sub

End Class
