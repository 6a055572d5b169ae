''' <summary>
''' Prints or e-mails a saved sales document using the invoice design of its series. Both paths read
''' the series through FiscalRegistry, load the design XML through zClsImpresion and run
''' ImprimirDisenyo over the header's own table and dataset. An empty result string means success,
''' and any other text is the failure message. SendDocument first resolves the address and the
''' terminal's mail account, then hands the design a mail configuration in place of a printer.
''' </summary>
Public Class ProductCatalogState

    Private _index As CatalogIndex
    Private _stores As StoreRegistry

    ''' <summary>
    ''' Prints a saved document with its series' invoice design, as the order entry screen does;
    ''' its number of prints goes up. A series without a design has nothing to print.
    ''' </summary>
    Public Function PrintDocument(ByVal document As DocumentoVenta, ByVal terminal As Decimal) As DocumentDispatchResult
        Dim serie As CapaDatos.DsSeriesTpv.SeriesTpvRow = FiscalRegistry.LeerSerieFiltrada(document.Cabecera.Serie)
        ' A missing series, a null design or a design of only spaces all count as nothing to
        ' print, not as a failure.
        If serie Is Nothing OrElse serie.IsNull("Diseno_Facturas") OrElse serie.Diseno_Facturas.Trim() = "" Then
            Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.NothingToDo)
        End If
        Dim impresion As CapaUtil.zClsImpresion = CapaUtil.zClsImpresion.CargarDisenyoDesdeXML(serie.Diseno_Facturas.Trim())
        ' A design that cannot be loaded fails, with the design text as its message.
        If impresion Is Nothing Then Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.Failed, serie.Diseno_Facturas)
        Dim resultado As String = impresion.ImprimirDisenyo(False, document.Cabecera.Table.DataSet, document.Cabecera.Table)
        If resultado <> "" Then Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.Failed, resultado)
        ' Only a successful run is counted, and the count is raised on the header row in memory.
        document.Cabecera.Num_Impresiones += 1
        Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.Done)
    End Function

    ''' <summary>
    ''' E-mails a saved document as a PDF of its series' invoice design, with the document mail
    ''' template, through the mail account of the terminal (Terminales.Codigo_Config_Email, a
    ''' Config_ComuPDF row). The address is the one given, else the customer's (OperatorCode) when
    ''' the customer asks for its documents (IsPrinted); without one there is nothing to send.
    ''' </summary>
    Public Function SendDocument(ByVal document As DocumentoVenta, ByVal terminal As Decimal, ByVal customerDocument As SalesDocumentBase, ByVal email As String) As DocumentDispatchResult
        ' The customer's address is used only when none was given and the customer document is
        ' enabled and asks for its documents. For example, "" with such a customer takes
        ' OperatorCode.
        If String.IsNullOrWhiteSpace(email) AndAlso customerDocument IsNot Nothing AndAlso customerDocument.IsEnabled AndAlso customerDocument.IsPrinted Then email = customerDocument.OperatorCode
        If String.IsNullOrWhiteSpace(email) Then Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.NothingToDo)
        Dim cuenta As New DataTable
        Dim adaptador As New CapaUtil.zTableAdapter
        ' The join finds the Config_ComuPDF row that the terminal points to through
        ' Codigo_Config_Email.
        adaptador.FillConParametros(cuenta, "Config_ComuPDF.*", "Config_ComuPDF INNER JOIN Terminales ON Terminales.Codigo_Config_Email = Config_ComuPDF.Codigo", "Terminales.Codigo = @Terminal",
                                    New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", terminal)}, "", True, True, "")
        ' The account is checked before the series, so a terminal without one reports NotAvailable
        ' even when the series has no design.
        If cuenta.Rows.Count = 0 Then Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.NotAvailable, Traducs.Traducs.Traduc(20332))
        Dim serie As CapaDatos.DsSeriesTpv.SeriesTpvRow = FiscalRegistry.LeerSerieFiltrada(document.Cabecera.Serie)
        If serie Is Nothing OrElse serie.IsNull("Diseno_Facturas") OrElse serie.Diseno_Facturas.Trim() = "" Then
            Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.NothingToDo)
        End If
        Dim fila As DataRow = cuenta.Rows(0)
        Try
            ' A TipoSeguridadSalida other than 0 turns SSL on, and an SmtpAut other than 0 adds
            ' the stored user and password.
            Dim cliente As New Net.Mail.SmtpClient(CStr(fila("ServidorSMTP")), CInt(fila("PuertoSMTP"))) With {.EnableSsl = CDec(fila("TipoSeguridadSalida")) <> 0}
            If CDec(fila("SmtpAut")) <> 0 Then cliente.Credentials = New Net.NetworkCredential(CStr(fila("UsuarioAut")), CStr(fila("PasswordAut")))
            Dim destino As New Net.Mail.MailAddressCollection
            For Each direccion As String In email.Split({";"c, ","c}, StringSplitOptions.RemoveEmptyEntries)
                destino.Add(direccion.Trim())
            Next
            Dim configuracion As New CapaUtil.zClsImpresion.ConfiguracionImpresora(document.Cabecera, cliente, destino, New Net.Mail.MailAddress(CStr(fila("Email"))),
                                                                                   CapaUtil.zClsImpresion.ConfiguracionImpresora.ObtenerNombreDocumentoPdfEnvioTPV(document.Cabecera.Numero_Documento))
            Dim impresion As CapaUtil.zClsImpresion = CapaUtil.zClsImpresion.CargarDisenyoDesdeXML(serie.Diseno_Facturas.Trim(), configuracion)
            If impresion Is Nothing Then Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.Failed, serie.Diseno_Facturas)
            Dim resultado As String = impresion.ImprimirDisenyo(False, document.Cabecera.Table.DataSet, document.Cabecera.Table)
            If resultado <> "" Then Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.Failed, resultado)
        Catch ex As Exception
            Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.Failed, ex.Message)
        End Try
        Return New DocumentDispatchResult(DocumentDispatchResult.DispatchStatus.Done)
    End Function

End Class
