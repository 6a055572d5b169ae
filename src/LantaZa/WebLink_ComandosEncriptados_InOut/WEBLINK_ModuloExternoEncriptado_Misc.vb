' Serializable data holders for exchanging point-of-sale data and dashboard grid contents.
' DashboardGridDataItem turns a list of DatosGrid records into rows of column-name/value pairs,
' matching each amount to a column definition by its Campo name. A request and response pair
' carries a paged, type-filtered query for one POS and the documents it returns. Each document
' holds line items, which can nest sub-items, plus payments and VAT breakdowns. Constructors start
' strings empty, dates at 1900-01-01 and lists empty.
Namespace WebLink_ComandosEncriptados_InOut

    <Serializable>
    Public Class DashboardGridDataItem

        Public Property Columns As List(Of RenverelGridColumn)
        Public Property Rows As List(Of VM_DatosFila)

        ''' <summary>
        ''' Gives empty lists so a deserialized or blank instance can be filled without null checks.
        ''' </summary>
        Public Sub New()
            Columns = New List(Of RenverelGridColumn)
            Rows = New List(Of VM_DatosFila)
        End Sub

        ''' <summary>
        ''' Builds one VM_DatosFila per input record. The columns decide which amounts appear and
        ''' under what name, and FormatoParaColumnas is passed to ToString for every amount.
        ''' </summary>
        Public Sub New(Datos As List(Of DatosGrid), columnas As List(Of RenverelGridColumn), FormatoParaColumnas As String)
            Columns = New List(Of RenverelGridColumn)
            Rows = New List(Of VM_DatosFila)

            ' Replaces the empty list just created, so Columns is the caller's own list object and
            ' later changes to either are shared.
            Me.Columns = columnas

            ' List.Find returns Nothing when no column matches. Tipo and Total are read on every
            ' row with no such check, so columnas must contain both.
            Dim CampoTipo As RenverelGridColumn = columnas.Find(Function(x) x.Campo = "Tipo")
            ' Only visible Importe columns are matched; a hidden one leaves this Nothing and that
            ' amount is left out of every row.
            Dim CampoImporte1 As RenverelGridColumn = columnas.Find(Function(x) x.Campo = "Importe1" And x.Hidden = False)
            Dim CampoImporte2 As RenverelGridColumn = columnas.Find(Function(x) x.Campo = "Importe2" And x.Hidden = False)
            Dim CampoImporte3 As RenverelGridColumn = columnas.Find(Function(x) x.Campo = "Importe3" And x.Hidden = False)
            Dim CampoTotal As RenverelGridColumn = columnas.Find(Function(x) x.Campo = "Total")

            For Each item In Datos
                Dim newfila = New VM_DatosFila()

                '' Nueva fila en el datagrid
                newfila.Valores.Add(New VM_DatosColumna With {.Valor = item.Tipo, .NombreColumna = CampoTipo.Campo})
                ' An amount is added only when it is above zero and its column is visible. For
                ' example, with Importe1 = 0 and Importe2 = 5 (visible), the row holds Tipo,
                ' Importe2 and Total, three values. Rows can therefore hold between two and five
                ' values.
                If item.Importe1 > 0 AndAlso CampoImporte1 IsNot Nothing Then
                    newfila.Valores.Add(New VM_DatosColumna With {.Valor = item.Importe1.ToString(FormatoParaColumnas), .NombreColumna = CampoImporte1.Campo})
                End If
                If item.Importe2 > 0 AndAlso CampoImporte2 IsNot Nothing Then
                    newfila.Valores.Add(New VM_DatosColumna With {.Valor = item.Importe2.ToString(FormatoParaColumnas), .NombreColumna = CampoImporte2.Campo})
                End If
                If item.Importe3 > 0 AndAlso CampoImporte3 IsNot Nothing Then
                    newfila.Valores.Add(New VM_DatosColumna With {.Valor = item.Importe3.ToString(FormatoParaColumnas), .NombreColumna = CampoImporte3.Campo})
                End If
                ' Total is added for every record, whatever its value, and always as the last
                ' value.
                newfila.Valores.Add(New VM_DatosColumna With {.Valor = item.Total.ToString(FormatoParaColumnas), .NombreColumna = CampoTotal.Campo})

                Rows.Add(newfila)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Input documentos por ID de TPV
    ''' </summary>
    <Serializable>
    Public Class wsInputGetPOSDocuments

        ''' <summary>
        ''' ActualPage starts at -1 rather than 0, and ItemsPerPage stays 0 unless the caller sets
        ''' it.
        ''' </summary>
        Public Sub New()
            Me.ActualPage = -1
            Me.DocummentTypes = New List(Of LantaZa.WebLink_Enums.EnumDocumentType)
        End Sub

        Public Property POSId As Integer
        ''' <summary>
        ''' Both date bounds are nullable, so either end of the range may be left unset.
        ''' </summary>
        Public Property InitialDate As DateTime?
        Public Property FinalDate As DateTime?
        Public Property ItemsPerPage As Integer
        Public Property ActualPage As Integer
        Public Property DocummentTypes As List(Of LantaZa.WebLink_Enums.EnumDocumentType)

    End Class

    ''' <summary>
    ''' Output documentos por ID de TPV
    ''' </summary>
    <Serializable>
    Public Class wsOutputGetPOSDocuments

        ''' <summary>
        ''' ErrorMessage starts empty and NumberItems starts at 0. Callers read an empty message as
        ''' no error having been recorded.
        ''' </summary>
        Public Sub New()
            Me.DocumentsTypesAvaliables = New List(Of LantaZa.WebLink_Enums.EnumDocumentType)
            Me.Documents = New List(Of POSDocument)
            Me.ErrorMessage = ""
        End Sub

        Public Property Documents As List(Of POSDocument)
        Public Property DocumentsTypesAvaliables As List(Of LantaZa.WebLink_Enums.EnumDocumentType)
        Public Property ErrorMessage As String
        Public Property NumberItems As Integer

    End Class

    <Serializable>
    Public Class POSDocument

        ''' <summary>
        ''' Unset dates hold 1900-01-01 instead of DateTime.MinValue, and numeric fields keep their
        ''' default of zero.
        ''' </summary>
        Public Sub New()
            Me.Serie = ""
            Me.DocumentNumber = ""
            Me.Date = New DateTime(1900, 1, 1)
            Me.OpeningTime = New DateTime(1900, 1, 1)
            Me.ClosingTime = New DateTime(1900, 1, 1)
            Me.OpeningEmployeeName = ""
            Me.ClosingEmployeeName = ""
            Me.CustomerName = ""
            Me.Items = New List(Of POSDocumentItem)
            Me.Payments = New List(Of POSDocumentPayment)
            Me.VAT = New List(Of POSDocumentVAT)
        End Sub

        Public Property Serie As String
        Public Property Number As Integer
        Public Property DocumentNumber As String
        Public Property [Date] As DateTime
        Public Property Shift As Integer
        Public Property POSId As Integer
        Public Property RoomId As Integer
        Public Property TableId As Integer
        Public Property OpeningTime As DateTime
        Public Property ClosingTime As DateTime
        Public Property OpeningEmployeeId As Integer
        Public Property OpeningEmployeeName As String
        Public Property ClosingEmployeeId As Integer
        Public Property ClosingEmployeeName As String
        Public Property CustomerId As Integer
        Public Property CustomerName As String
        Public Property TotalLineas As Decimal
        Public Property DiscountAmount As Decimal
        Public Property DiscountPercentage As Decimal
        Public Property SurchargeAmount As Decimal
        Public Property SurchargePercentage As Decimal
        Public Property Tip As Decimal
        Public Property Total As Decimal
        Public Property AmountDelivered As Decimal
        Public Property Change As Decimal
        Public Property TAVIncluded As Boolean
        Public Property Items As List(Of POSDocumentItem)
        Public Property Payments As List(Of POSDocumentPayment)
        Public Property VAT As List(Of POSDocumentVAT)

        Public Property VATBase As Decimal
        Public Property VATAmount As Decimal

        ''' <summary>
        ''' The constructor does not create this list, so it stays Nothing until assigned.
        ''' </summary>
        Public Property FieldsToShow As List(Of RenverelGridColumn)

    End Class

    <Serializable>
    Public Class POSDocumentItem

        Public Sub New()
            Me.Description = ""
            Me.EmployeeName = ""
            ' Sub-items use the same type, so an item can contain a tree of nested items.
            Me.Subitems = New List(Of POSDocumentItem)
        End Sub

        Public Property Description As String
        Public Property Units As Decimal
        Public Property Price As Decimal
        Public Property Supplement As Decimal
        Public Property DiscountAmount As Decimal
        Public Property DiscountPercentage As Decimal
        Public Property Total As Decimal
        Public Property VatPct As Decimal
        Public Property EmployeeId As Integer
        Public Property EmployeeName As String

        Public Property Subitems As List(Of POSDocumentItem)

    End Class

End Namespace
