Imports VellaLio.Taxes.SharedRenverelNet.DTOs
Imports CapaDatos
Imports CapaUtil
Imports ControlFiscal

Partial Public Class FiscalInvoiceBuilder

    ''' <summary>
    ''' Returns (record, "") on success, (Nothing, "") when the sale needs no fiscal record, and
    ''' (Nothing, message) when the data is invalid.
    ''' </summary>
    Public Shared Function BuildFiscalInfo(ByVal documento As DocumentoVenta, ByVal regimenIva As VellaLio.Taxes.ES.RegimenIvaID, datosRectificacion As Object, Optional ByVal incluirTodasLineas As Boolean = False, Optional ByVal refrescarCliente As Boolean = False) As (info As FraCoreInfo, errorDesc As String)
        ' A missing document or header is treated as "nothing to report" rather than as an error.
        If documento Is Nothing OrElse documento.Cabecera Is Nothing Then Return (Nothing, "")

        Dim flags As DocumentoVenta.DocumentFlags = Nothing
        Dim tipoOrigen As ModTiposTpv.TiposDocumento = CType(0, ModTiposTpv.TiposDocumento)
        If datosRectificacion IsNot Nothing Then flags = CType(datosRectificacion, DocumentoVenta.DocumentFlags) : tipoOrigen = flags.haf

        Dim tipoDocCliente As Decimal = documento.Cabecera.TipoDocumento_Cliente
        Dim nifCliente As String = documento.Cabecera.CIF_Cliente
        Dim paisCliente As Integer = documento.Cabecera.PaisResidencia_Cliente
        Dim nombreCliente As String = bjzd(documento.Cabecera)
        ' A customer only counts when both a document type above zero and a NIF are present.
        ' Otherwise the recipient block is left empty.
        Dim tieneCliente As Boolean = tipoDocCliente > 0 AndAlso String.IsNullOrEmpty(nifCliente) = False

        Dim tipoDocumento As ModTiposTpv.TiposDocumento = hpj(documento.Cabecera.Tipo)
        Dim tipoFiscal = hpj(tipoDocumento, tieneCliente, tipoOrigen)
        ' Item2 False means this document type produces no fiscal record, so the function returns
        ' without an error.
        If Not tipoFiscal.Item2 Then Return (Nothing, "")

        If String.IsNullOrEmpty(documento.Cabecera.Num_Habitacion_Hotel) = False Then Return (Nothing, "") ' Sólo deben indicarse en las facturas reales, no en las pro-forma

        Dim failModel As New FraCoreInfo
        failModel.NIF_Emisor = documento.Cabecera.VendedorNIF
        failModel.TipoDocumento = tipoFiscal.Item1

        If tieneCliente Then
            ' With refrescarCliente, the customer file is reloaded before validation. The header
            ' is overwritten too, so the sale itself keeps the corrected data.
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
                    nombreCliente = bjzd(documento.Cabecera)
                End If
            End If

            Dim participante As New ControlFiscal.ParticipanteFiscal
            participante.AsignarDesdeTipoDocumento_Cliente(nifCliente, tipoDocCliente, paisCliente)

            ' The customer file is reloaded only when it was not already reloaded above.
            ' Validation is then retried once.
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
                        nombreCliente = cliente.Nombre_Fiscal

                        participante.AsignarDesdeTipoDocumento_Cliente(nifCliente, tipoDocCliente, paisCliente)
                    End If
                End If

                ' If the data is still invalid after the reload, the whole build stops with the
                ' validation text.
                If participante.ValorID_Error <> "" Then Return (Nothing, String.Format("ERROR EN LOS DATOS DEL CLIENTE: {0}", participante.ValorID_Error))
            End If

            failModel.Destinatario_TipoID = hpj(participante.TipoID)
            failModel.Destinatario_ValorID = participante.ValorID
            failModel.Destinatario_Descripcion = nombreCliente
            failModel.Destinatario_CodigoPostal = documento.Cabecera.CP_Cliente
            failModel.Destinatario_Direccion = documento.Cabecera.Direccion_Cliente
            failModel.Destinatario_PaisAlfa2 = participante.IsoPaisIso2Letras
        End If

        ' The offset is taken once, so that the operation date uses the same offset as this run.
        Dim offset As TimeSpan = DateTimeOffset.Now.Offset

        failModel.Serie = documento.Cabecera.Serie
        ' Convert.ToInt32 throws rather than truncating when the number does not fit an Int32.
        failModel.Numero = Convert.ToInt32(documento.Cabecera.Numero)
        failModel.FechaEmision = DateTimeOffset.Now
        failModel.FechaOperacion = hpj(documento.Cabecera, offset)
        failModel.Descripcion = "Factura TPV"
        failModel.ImporteTotal = documento.Cabecera.Total_Documento
        If tipoDocumento = ModTiposTpv.TiposDocumento.FacturaRectificativa Then
            failModel.FacturaRectificada_Serie = flags.hag
            failModel.FacturaRectificada_Numero = Convert.ToInt32(flags.hah)
            failModel.FacturaRectificada_Fecha = flags.hak
            failModel.FacturaRectificada_Base = flags.han
            failModel.FacturaRectificada_CuotaIVA = flags.hao
            failModel.FacturaRectificada_CuotaRE = flags.hap
            failModel.FacturaRectificada_ImporteTotal = flags.haq
        End If

        ' A ticket to correct takes its lines from the documents named in
        ' Serie_Albaran/Num_Albaran, unless incluirTodasLineas asks for the ticket's own lines.
        If incluirTodasLineas OrElse tipoDocumento <> ModTiposTpv.TiposDocumento.TicketARectificar Then
            For Each row As DsDocumentos.Documentos_LineasRow In documento.Lin(1).Select()
                Dim errorLinea As String = hpj(failModel, regimenIva, row)
                ' The first line error aborts the build, so no partial record is returned.
                If errorLinea <> "" Then Return (Nothing, errorLinea)
            Next
        Else
            Dim claves As New HashSet(Of String)
            For Each row As DsDocumentos.Documentos_LineasRow In documento.Lin(1).Select()
                ' The key doubles as the row filter. Quotes are doubled to escape them, and a
                ' Nothing series becomes ''. For example, "A'1" with 7 gives Serie='A''1' AND
                ' Numero=7.
                Dim key As String = String.Format("Serie='{0}' AND Numero={1}", If(row.Serie_Albaran, "").Replace("'", "''"), row.Num_Albaran)
                ' Several lines can share one source document. The set loads each document only
                ' once, so its lines are not added twice.
                If Not claves.Contains(key) Then
                    claves.Add(key)
                    Dim adaptador As New zTableAdapter
                    Dim lineasAlbaran As New DsDocumentos.Documentos_LineasDataTable
                    adaptador.Fill(lineasAlbaran, "*", "Documentos_Lineas", key, "", False, True, "")

                    For Each lineaAlbaran As DsDocumentos.Documentos_LineasRow In lineasAlbaran.Select()
                        Dim errorLinea As String = hpj(failModel, regimenIva, lineaAlbaran)
                        If errorLinea <> "" Then Return (Nothing, errorLinea)
                    Next
                End If
            Next
        End If

        ' Only the five header VAT slots are reported. A sixth rate would have no slot.
        failModel.DesgloseIva = New List(Of FraCoreInfo_DesgloseIva)
        hpj(failModel.DesgloseIva, documento.Cabecera.Base1, documento.Cabecera.IVA1, documento.Cabecera.Importe_IVA1, 0D, 0D)
        hpj(failModel.DesgloseIva, documento.Cabecera.Base2, documento.Cabecera.IVA2, documento.Cabecera.Importe_IVA2, 0D, 0D)
        hpj(failModel.DesgloseIva, documento.Cabecera.Base3, documento.Cabecera.IVA3, documento.Cabecera.Importe_IVA3, 0D, 0D)
        hpj(failModel.DesgloseIva, documento.Cabecera.Base4, documento.Cabecera.IVA4, documento.Cabecera.Importe_IVA4, 0D, 0D)
        hpj(failModel.DesgloseIva, documento.Cabecera.Base5, documento.Cabecera.IVA5, documento.Cabecera.Importe_IVA5, 0D, 0D)

        Return (failModel, "")
    End Function

End Class
