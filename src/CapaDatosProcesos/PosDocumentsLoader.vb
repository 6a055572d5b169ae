' Wraps the outcome of reading a page of point-of-sale documents and turns it into the web link's
' wsOutputGetPOSDocuments answer. PosDocumentsLoader acts both as a result set (status, message,
' PaymentBatch) and as a request handler (error code, error text, FillDocuments). The status-only
' constructor carries just a PosDocumentScope and an empty type list. The other constructor holds
' a PaymentBatch of DsDocumentos tables with employee and tender lists, and marks the status
' Current. FillDocuments reads that batch header by header, joining payments, lines and four kinds
' of sub-line rows by Serie and Numero, so it needs the constructor that supplies documents.
Imports Newtonsoft.Json
Imports System.Net.Http
Imports BrabeRo
Imports BrabeRo.BdpDojo
Imports CapaDatos
Imports CapaUtil
Imports ControlFiscal.UserInterface
Imports Traducs.Traducir
Imports LantaZa
Imports LantaZa.WebLink_Enums
Imports LantaZa.WebLink_ComandosEncriptados_InOut
Imports CapaDatos.DsIxverenciones


Partial Public Class PosDocumentsLoader
    Implements IResultSet(Of PosDocumentsLoader.PosDocumentScope, PaymentBatch), IRequestHandler(Of WebLink_ComandosEncriptados_InOut.wsOutputGetPOSDocuments)

    ''' <summary>
    ''' Load status; its integer value is also the error code sent back, with Current (0) meaning
    ''' success.
    ''' </summary>
    Public Enum PosDocumentScope
        TwoBack = -2
        OneBack = -1
        Current = 0
        OneAhead = 1

        ''' <summary>
        ''' Shares the value -1 with OneBack, so the two cannot be told apart once stored in
        ''' _header.
        ''' </summary>
        ErrorRecuperarDatosTablas = OneBack
    End Enum


    ''' <summary>
    ''' Status fixed at construction; both interfaces derive their answers from it.
    ''' </summary>
    Private ReadOnly _header As PosDocumentScope
    ''' <summary>
    ''' Documents, employees, tenders and total count; stays Nothing when only a status is given.
    ''' </summary>
    Private ReadOnly _body As PaymentBatch

    ''' <summary>
    ''' Document types reported to the client as available; empty when only a status is given.
    ''' </summary>
    Private ReadOnly _documentsType As List(Of EnumDocumentType)

    ''' <summary>
    ''' A loader that only reports Estado, with no documents.
    ''' </summary>
    Public Sub New(ByVal Estado As PosDocumentScope)
        _header = Estado
        _documentsType = New List(Of EnumDocumentType)
    End Sub

    ''' <summary>
    ''' The status is Current, so GetErrorCode gives 0 and GetErrorText gives "".
    ''' </summary>
    Public Sub New(ByVal Documentos As DsDocumentos, ByVal Empleados As List(Of BrabeRo.WebLink_Comandos_InOut.Employee), ByVal FormasPago As List(Of BrabeRo.WebLink_Comandos_InOut.Tender),
                   ByVal TotalDocumentos As Long, ByVal Tipos As List(Of EnumDocumentType))
        _header = PosDocumentScope.Current
        _body = New PaymentBatch(Documentos, Empleados, FormasPago, TotalDocumentos)
        _documentsType = Tipos
    End Sub

    ''' <summary>
    ''' The status of the load (Current when the documents were read), its message ("" when they
    ''' were) and the page of documents read.
    ''' </summary>
    Public Function GetStatus() As PosDocumentScope Implements IResultSet(Of PosDocumentScope, PaymentBatch).GetStatus
        Return _header
    End Function

    ''' <summary>
    ''' Same text as GetErrorText, so a successful load has an empty message.
    ''' </summary>
    Public Function GetMessage() As String Implements IResultSet(Of PosDocumentScope, PaymentBatch).GetMessage
        Return GetErrorText()
    End Function

    Public Function GetData() As PaymentBatch Implements IResultSet(Of PosDocumentScope, PaymentBatch).GetData
        Return _body
    End Function

    ''' <summary>
    ''' The status as the error code the web link answers with (0 when the documents were read).
    ''' </summary>
    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of WebLink_ComandosEncriptados_InOut.wsOutputGetPOSDocuments).GetErrorCode
        ' The enum's integer value is reused as the code: TwoBack becomes -2 and Current becomes
        ' 0.
        Return CType(CInt(_header), ErrorMessages.ErrorCode)
    End Function

    Public Function GetErrorText() As String Implements IRequestHandler(Of WebLink_ComandosEncriptados_InOut.wsOutputGetPOSDocuments).GetErrorText
        If _header = PosDocumentScope.Current Then Return ""
        ' The enum name serves as the text. For -1, which OneBack and ErrorRecuperarDatosTablas
        ' share, Enum.ToString decides which of the two names appears.
        Return _header.ToString()
    End Function

    ''' <summary>
    ''' Builds one POSDocument per header row with its VAT breakdown, payments, lines and nested
    ''' sub-items. Employee and tender names come from _body.Empleados and _body.FormasPago by Id, and an
    ''' unknown Id gives an empty name.
    ''' </summary>
    Public Sub FillDocuments(documents As WebLink_ComandosEncriptados_InOut.wsOutputGetPOSDocuments) Implements IRequestHandler(Of WebLink_ComandosEncriptados_InOut.wsOutputGetPOSDocuments).FillDocuments
        ' The total passed to the constructor, not the number of header rows in this batch.
        documents.NumberItems = _body.TotalDocumentos
        documents.DocumentsTypesAvaliables = _documentsType
        Dim iFilaCab As Integer

        ' Select() with no filter returns every header row; it is called again inside the loop to
        ' fetch the row at the current index.
        For iFilaCab = 0 To _body.Documentos.Documentos_Cabecera.Select().Length - 1
            Dim drCa As DsDocumentos.Documentos_CabeceraRow = _body.Documentos.Documentos_Cabecera.Select()(iFilaCab)

            Dim pos As New WebLink_ComandosEncriptados_InOut.POSDocument With {
                    .Serie = drCa.Serie,
                    .Number = drCa.Numero,
                    .DocumentNumber = drCa.Numero_Documento,
                    .[Date] = drCa.Fecha,
                    .Shift = drCa.Turno,
                    .POSId = drCa.Terminal,
                    .RoomId = drCa.Salon,
                    .TableId = drCa.Mesa,
                    .OpeningTime = drCa.Hora_Apertura
                }

            ' The closing time is the hours, minutes and seconds of Hora_Cierre added to Fecha.
            ' Fecha at midnight with Hora_Cierre 14:35:20 gives 14:35:20 on that day, while
            ' OpeningTime is copied as it is.
            pos.ClosingTime = drCa.Fecha.AddHours(drCa.Hora_Cierre.Hour).AddMinutes(drCa.Hora_Cierre.Minute).AddSeconds(drCa.Hora_Cierre.Second)

            pos.OpeningEmployeeId = drCa.Empleado_Apertura
            ' Any checks for a match first so Find never yields Nothing here; an unknown Id gives
            ' "".
            pos.OpeningEmployeeName = If(_body.Empleados.Any(Function(n) n.Id = drCa.Empleado_Apertura), _body.Empleados.Find(Function(n) n.Id = drCa.Empleado_Apertura).Name, "")

            pos.ClosingEmployeeId = drCa.Empleado_Cierre
            pos.ClosingEmployeeName = If(_body.Empleados.Any(Function(n) n.Id = drCa.Empleado_Cierre), _body.Empleados.Find(Function(n) n.Id = drCa.Empleado_Cierre).Name, "")

            pos.CustomerId = drCa.Codigo_Cliente
            pos.CustomerName = drCa.Nombre_Cliente

            pos.TotalLineas = drCa.Total_Lineas

            pos.DiscountAmount = drCa.Dto_Importe
            pos.DiscountPercentage = drCa.Dto_Pct

            pos.SurchargeAmount = drCa.Recargo_Importe
            pos.SurchargePercentage = drCa.Recargo_Pct

            pos.Tip = drCa.Propina
            pos.Total = drCa.Total_Con_Propina

            pos.AmountDelivered = drCa.Importe_Entregado
            pos.Change = drCa.Cambio

            pos.TAVIncluded = drCa.IVA_Incluido
            ' The totals add all five slots, while the VAT list only takes slots whose base is not
            ' zero. Base1 100 with IVA1 21 and Importe_IVA1 21, all others 0, gives VATBase 100,
            ' VATAmount 21 and one VAT entry.
            pos.VATBase = drCa.Base1 + drCa.Base2 + drCa.Base3 + drCa.Base4 + drCa.Base5
            pos.VATAmount = drCa.Importe_IVA1 + drCa.Importe_IVA2 + drCa.Importe_IVA3 + drCa.Importe_IVA4 + drCa.Importe_IVA5
            If drCa.Base1 <> 0 Then pos.VAT.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentVAT With {.[Percentage] = drCa.IVA1, .Base = drCa.Base1, .Amount = drCa.Importe_IVA1})
            If drCa.Base2 <> 0 Then pos.VAT.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentVAT With {.[Percentage] = drCa.IVA2, .Base = drCa.Base2, .Amount = drCa.Importe_IVA2})
            If drCa.Base3 <> 0 Then pos.VAT.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentVAT With {.[Percentage] = drCa.IVA3, .Base = drCa.Base3, .Amount = drCa.Importe_IVA3})
            If drCa.Base4 <> 0 Then pos.VAT.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentVAT With {.[Percentage] = drCa.IVA4, .Base = drCa.Base4, .Amount = drCa.Importe_IVA4})
            If drCa.Base5 <> 0 Then pos.VAT.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentVAT With {.[Percentage] = drCa.IVA5, .Base = drCa.Base5, .Amount = drCa.Importe_IVA5})

            Dim iFilaPago As Integer
            ' Payments belong to the header by Serie, quoted through zSQL.Cadena, and by
            ' Numero. The same filter is rerun to fetch each row by index.
            For iFilaPago = 0 To _body.Documentos.Documentos_Pagos.Select(String.Format("Serie = {0} AND Numero = {1}", CapaUtil.zSQL.Cadena(drCa.Serie), drCa.Numero)).Length - 1
                Dim drPago As DsDocumentos.Documentos_PagosRow = _body.Documentos.Documentos_Pagos.Select(String.Format("Serie = {0} AND Numero = {1}", CapaUtil.zSQL.Cadena(drCa.Serie), drCa.Numero))(iFilaPago)
                ' Each payment's tender name is looked up in _body.FormasPago the same way
                ' employee names are, and an unknown tender gives "".
                pos.Payments.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentPayment() With {
                                 .TenderId = drPago.Forma_Pago,
                                 .TenderName = If(_body.FormasPago.Any(Function(n) n.Id = drPago.Forma_Pago), _body.FormasPago.Find(Function(n) n.Id = drPago.Forma_Pago).Name, ""),
                                 .Amount = drPago.Importe_Pago,
                                 .Date = drPago.Fecha_Pago
                                 })
            Next

            Dim iFilaLinea As Integer
            ' Lines match the header with the same Serie and Numero filter as payments, rerun for
            ' each index.
            For iFilaLinea = 0 To _body.Documentos.Documentos_Lineas.Select(String.Format("Serie = {0} AND Numero = {1}", CapaUtil.zSQL.Cadena(drCa.Serie), drCa.Numero)).Length - 1
                Dim drLinea As DsDocumentos.Documentos_LineasRow = _body.Documentos.Documentos_Lineas.Select(String.Format("Serie = {0} AND Numero = {1}", CapaUtil.zSQL.Cadena(drCa.Serie), drCa.Numero))(iFilaLinea)
                ' Every line starts with an empty Subitems list, which one of the two branches
                ' below fills.
                Dim item As New WebLink_ComandosEncriptados_InOut.POSDocumentItem With {
                    .Description = drLinea.Descripcion,
                    .Units = drLinea.Unidades,
                    .Price = drLinea.Precio,
                    .Supplement = drLinea.Suplemento,
                    .DiscountAmount = drLinea.Dto1_Importe,
                    .DiscountPercentage = drLinea.Dto1_Pct,
                    .Total = drLinea.Total_Linea,
                    .VatPct = drLinea.IVA,
                    .EmployeeId = drLinea.Empleado,
                    .EmployeeName = If(_body.Empleados.Any(Function(n) n.Id = drLinea.Empleado), _body.Empleados.Find(Function(n) n.Id = drLinea.Empleado).Name, ""),
                    .Subitems = New List(Of WebLink_ComandosEncriptados_InOut.POSDocumentItem)
                }

                ' The item is added first; its sub-items are appended to the same object
                ' afterwards.
                pos.Items.Add(item)

                Dim search As String
                ' Headers of Tipo 4 take their sub-items from SubLineasAlbaran, matched on the
                ' header's CodSerie and CodNumero. Every other type reads the detail tables
                ' directly by this line's number.
                If drCa.Tipo = 4 Then

                    'Search the external sublines
                    search = $"CodSerie = {zSQL.Cadena(drCa.Serie)} and CodNumero = {drCa.Numero} "

                    Dim rows As DataRow() = _body.Documentos.SubLineasAlbaran.Select(search)


                    ' Each subline becomes a sub-item with its own prices, discount, VAT and
                    ' employee, and gets a second level of sub-items of its own.
                    For Each oSubline As DsDocumentos.SubLineasAlbaranRow In rows
                        Dim subitem As New WebLink_ComandosEncriptados_InOut.POSDocumentItem With {
                                .Description = oSubline.Descripcion,
                                .Units = oSubline.Unidades,
                                .Price = oSubline.Precio,
                                .Supplement = oSubline.Suplemento,
                                .DiscountAmount = oSubline.Dto1_Importe,
                                .DiscountPercentage = oSubline.Dto1_Pct,
                                .Total = oSubline.Total_Linea,
                                .VatPct = oSubline.IVA,
                                .EmployeeId = oSubline.Empleado,
                                .EmployeeName = If(_body.Empleados.Any(Function(n) n.Id = oSubline.Empleado), _body.Empleados.Find(Function(n) n.Id = oSubline.Empleado).Name, "")
                            }
                        item.Subitems.Add(subitem)

                        'Search the internal sublines
                        search = $"Serie = {zSQL.Cadena(oSubline.Serie)} and  Numero = {oSubline.Numero} and Linea_Documentos = {oSubline.Linea}"

                        subitem.Subitems = New List(Of WebLink_ComandosEncriptados_InOut.POSDocumentItem)

                        ' Menu rows carry only a supplement, which fills Price, Supplement and
                        ' Total; VAT, discount and employee stay at 0.
                        For Each oSubitemInternal As DsDocumentos.Documentos_MenusRow In _body.Documentos.Documentos_Menus.Select(search)

                            subitem.Subitems.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentItem With {
                               .Description = oSubitemInternal.Descripcion,
                               .Units = oSubitemInternal.Unidades,
                               .Price = oSubitemInternal.Suplemento,
                               .Supplement = oSubitemInternal.Suplemento,
                               .DiscountAmount = 0,
                               .DiscountPercentage = 0,
                               .Total = oSubitemInternal.Suplemento,
                               .VatPct = 0,
                               .EmployeeId = 0,
                               .EmployeeName = ""
                           })
                        Next

                        ' Fast food rows pass description and units only, and every amount is 0.
                        For Each oSubitemInternal As DsDocumentos.Documentos_FastfoodRow In _body.Documentos.Documentos_Fastfood.Select(search)

                            subitem.Subitems.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentItem With {
                                                   .Description = oSubitemInternal.Descripcion,
                                                   .Units = oSubitemInternal.Unidades,
                                                   .Price = 0,
                                                   .Supplement = 0,
                                                   .DiscountAmount = 0,
                                                   .DiscountPercentage = 0,
                                                   .Total = 0,
                                                   .VatPct = 0,
                                                   .EmployeeId = 0,
                                                   .EmployeeName = ""
                                                   })
                        Next

                        ' Only supplements with Suplemento_de_Menu = 0 are listed, so those
                        ' flagged as menu supplements are left out.
                        For Each oSubitemInternal As DsDocumentos.Documentos_SuplementosRow In _body.Documentos.Documentos_Suplementos.Select(search & " AND Suplemento_de_Menu = 0")

                            subitem.Subitems.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentItem With {
                                                   .Description = oSubitemInternal.Descripcion,
                                                   .Units = oSubitemInternal.Unidades,
                                                   .Price = oSubitemInternal.Precio,
                                                   .Supplement = 0,
                                                   .DiscountAmount = 0,
                                                   .DiscountPercentage = 0,
                                                   .Total = oSubitemInternal.Total_Linea,
                                                   .VatPct = oSubitemInternal.IVA,
                                                   .EmployeeId = 0,
                                                   .EmployeeName = ""
                                                   })
                        Next

                        ' Pack rows keep their price and line total but no VAT or supplement.
                        For Each oSubitemInternal As DsDocumentos.Documentos_PacksRow In _body.Documentos.Documentos_Packs.Select(search)

                            subitem.Subitems.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentItem With {
                                                   .Description = oSubitemInternal.Descripcion,
                                                   .Units = oSubitemInternal.Unidades,
                                                   .Price = oSubitemInternal.Precio,
                                                   .Supplement = 0,
                                                   .DiscountAmount = 0,
                                                   .DiscountPercentage = 0,
                                                   .Total = oSubitemInternal.Total_Linea,
                                                   .VatPct = 0,
                                                   .EmployeeId = 0,
                                                   .EmployeeName = ""
                                                   })
                        Next


                    Next

                Else


                    ' Sub-items of other document types come from the same four tables, keyed by
                    ' the header's Serie and Numero and this line's Linea.
                    search = $"Serie = {zSQL.Cadena(drCa.Serie)} and Numero = {drCa.Numero} and Linea_Documentos = {drLinea.Linea}"

                    item.Subitems = New List(Of WebLink_ComandosEncriptados_InOut.POSDocumentItem)
                    ' One sub-item per menu row, priced by its supplement as in the Tipo 4 branch.
                    For Each oMenuSubLine As DsDocumentos.Documentos_MenusRow In _body.Documentos.Documentos_Menus.Select(search)

                        item.Subitems.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentItem With {
                           .Description = oMenuSubLine.Descripcion,
                           .Units = oMenuSubLine.Unidades,
                           .Price = oMenuSubLine.Suplemento,
                           .Supplement = oMenuSubLine.Suplemento,
                           .DiscountAmount = 0,
                           .DiscountPercentage = 0,
                           .Total = oMenuSubLine.Suplemento,
                           .VatPct = 0,
                           .EmployeeId = 0,
                           .EmployeeName = ""
                       })
                    Next

                    ' Fast food rows again carry description and units with zero amounts.
                    For Each oFastFoodSubLine As DsDocumentos.Documentos_FastfoodRow In _body.Documentos.Documentos_Fastfood.Select(search)

                        item.Subitems.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentItem With {
                                               .Description = oFastFoodSubLine.Descripcion,
                                               .Units = oFastFoodSubLine.Unidades,
                                               .Price = 0,
                                               .Supplement = 0,
                                               .DiscountAmount = 0,
                                               .DiscountPercentage = 0,
                                               .Total = 0,
                                               .VatPct = 0,
                                               .EmployeeId = 0,
                                               .EmployeeName = ""
                                               })
                    Next

                    ' Menu supplements are excluded here as well; the rest keep price, line total
                    ' and VAT.
                    For Each oSupplementSubLine As DsDocumentos.Documentos_SuplementosRow In _body.Documentos.Documentos_Suplementos.Select(search & " AND Suplemento_de_Menu = 0")

                        item.Subitems.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentItem With {
                                               .Description = oSupplementSubLine.Descripcion,
                                               .Units = oSupplementSubLine.Unidades,
                                               .Price = oSupplementSubLine.Precio,
                                               .Supplement = 0,
                                               .DiscountAmount = 0,
                                               .DiscountPercentage = 0,
                                               .Total = oSupplementSubLine.Total_Linea,
                                               .VatPct = oSupplementSubLine.IVA,
                                               .EmployeeId = 0,
                                               .EmployeeName = ""
                                               })
                    Next

                    ' Pack rows keep price and line total, with VAT and supplement at 0.
                    For Each oPackSubLine As DsDocumentos.Documentos_PacksRow In _body.Documentos.Documentos_Packs.Select(search)

                        item.Subitems.Add(New WebLink_ComandosEncriptados_InOut.POSDocumentItem With {
                                               .Description = oPackSubLine.Descripcion,
                                               .Units = oPackSubLine.Unidades,
                                               .Price = oPackSubLine.Precio,
                                               .Supplement = 0,
                                               .DiscountAmount = 0,
                                               .DiscountPercentage = 0,
                                               .Total = oPackSubLine.Total_Linea,
                                               .VatPct = 0,
                                               .EmployeeId = 0,
                                               .EmployeeName = ""
                                               })
                    Next

                End If
            Next


            ' Each document is added only after its VAT entries, payments, items and sub-items are
            ' built.
            documents.Documents.Add(pos)
        Next

    End Sub

End Class
