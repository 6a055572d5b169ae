Public Class SummaryTotals


    ''' <summary>
    ''' One entry per half of the two-part article, base first: its profile row (Nothing outside a
    ''' profile), its article row and the main department it was ordered under. Same fields as the
    ''' line entry in SalesTotals, but a separate type.
    ''' </summary>
    Private Structure SummaryLine
        Public ProfileRow As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
        Public ArticleRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
        Public LineAmount As Decimal
    End Structure

    ''' <summary>
    ''' This array stays Nothing until it is assigned, so any read must handle that case before
    ''' using Length or indexing.
    ''' </summary>
    Private summaryLines() As SummaryLine

    Private description As String

    Public ReadOnly Property SummaryNet() As Decimal
        Get
            Return CDec(Field(1, "Cod_Depto_Venta", "Cod_Depto_Venta"))
        End Get
    End Property
    Public ReadOnly Property SummaryGross() As Decimal
        Get
            Return summaryLines(1).LineAmount
        End Get
    End Property
    Public ReadOnly Property SummaryCash() As Decimal
        Get
            Return CDec(Field(0, "Nivel_Impresion", "Nivel_Impresion"))
        End Get
    End Property
    Public ReadOnly Property SummaryCard() As Decimal
        Get
            Return CDec(Field(0, "Tipo_Agrupacion_General", "Tipo_Agrupacion_General"))
        End Get
    End Property
    Public ReadOnly Property SummaryVoucher() As Decimal
        Get
            Return CDec(Field(0, "PMC", "PMC"))
        End Get
    End Property
    Public ReadOnly Property SummaryTax() As Decimal
        Get
            Return CDec(Field(1, "PMC", "PMC"))
        End Get
    End Property
    Public ReadOnly Property SummaryDiscount() As Decimal
        Get
            Return CDec(Field(0, "UPC", "UPC"))
        End Get
    End Property
    Public ReadOnly Property SummaryTip() As Decimal
        Get
            Return CDec(Field(1, "UPC", "UPC"))
        End Get
    End Property
    Public ReadOnly Property SummaryChange() As Decimal
        Get
            Return CDec(Field(0, "Puntos_Extras", "Puntos_Extra"))
        End Get
    End Property
    Public ReadOnly Property SummaryRefund() As Decimal
        Get
            Return CDec(Field(0, "Puntos_Necesarios_Art_Regalo", "Puntos_Necesarios_Articulo_Regalo"))
        End Get
    End Property
    Public ReadOnly Property SummaryRounding() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryBalance() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryPaid() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryDue() As Decimal
        Get

        End Get
    End Property

    ''' <summary>
    ''' A column of component i (0 the base, 1 the auxiliary): from its profile row when it has one,
    ''' else from its article row.
    ''' </summary>
    Private Function Field(ByVal i As Integer, ByVal profileColumn As String, ByVal articleColumn As String) As Object
        If summaryLines(i).ProfileRow IsNot Nothing Then Return summaryLines(i).ProfileRow(profileColumn)
        Return summaryLines(i).ArticleRow(articleColumn)
    End Function

    ''' <summary>
    ''' Adds the next component of the two-part article. False, with ErrorMessage set, when the
    ''' article could not be read.
    ''' </summary>
    Public Function AddComponent(ByVal profileRow As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal articleRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow, ByVal mainDepartment As Decimal) As Boolean
        If profileRow Is Nothing AndAlso articleRow Is Nothing Then
            description = Traducs.Traducs.Traduc(4360)
            Return False
        End If
        Dim line As New SummaryLine With {.ProfileRow = profileRow, .ArticleRow = articleRow, .LineAmount = mainDepartment}
        If summaryLines Is Nothing Then
            summaryLines = New SummaryLine() {line}
        Else
            ReDim Preserve summaryLines(summaryLines.Length)
            summaryLines(summaryLines.Length - 1) = line
        End If
        Return True
    End Function

    ''' <summary>
    ''' Empties the two-part article.
    ''' </summary>
    Public Sub Clear()
        summaryLines = Nothing
        description = ""
    End Sub

    Public ReadOnly Property ErrorMessage As String
        Get
            Return description
        End Get
    End Property

    Public ReadOnly Property ProfileRow As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
        Get
            Return summaryLines(0).ProfileRow
        End Get
    End Property

    Public ReadOnly Property ArticleRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
        Get
            Return summaryLines(0).ArticleRow
        End Get
    End Property

    Public ReadOnly Property Plu As Decimal
        Get
            Return CDec(Field(0, "Cod_Articulo", "Codigo"))
        End Get
    End Property

    Public ReadOnly Property SecondHalfPlu As Decimal
        Get
            Return CDec(Field(1, "Cod_Articulo", "Codigo"))
        End Get
    End Property

    Public ReadOnly Property BaseDescription As String
        Get
            Return CStr(Field(0, "Descripcion_Abreviada", "Descripcion_Abreviada"))
        End Get
    End Property

    Public ReadOnly Property AuxDescription As String
        Get
            Return CStr(Field(1, "Descripcion_Abreviada", "Descripcion_Abreviada"))
        End Get
    End Property

    ''' <summary>
    ''' The two components' descriptions, base first.
    ''' </summary>
    Public ReadOnly Property CombinedDescription As String
        Get
            Return CStr(Field(0, "Descripcion", "Descripcion")).Trim & " " & CStr(Field(1, "Descripcion", "Descripcion")).Trim
        End Get
    End Property

    Public ReadOnly Property Department As Decimal
        Get
            Return CDec(Field(0, "Cod_Depto_Venta", "Cod_Depto_Venta"))
        End Get
    End Property

    Public ReadOnly Property MainDepartment As Decimal
        Get
            Return summaryLines(0).LineAmount
        End Get
    End Property

    ''' <summary>
    ''' The base's VAT code and rate.
    ''' </summary>
    Public ReadOnly Property Tax As KeyValuePair(Of Decimal, Decimal)
        Get
            Return New KeyValuePair(Of Decimal, Decimal)(CDec(Field(0, "Cod_Iva_Venta", "Codigo_IVA_Venta")), CDec(Field(0, "Iva", "Iva")))
        End Get
    End Property

    Public ReadOnly Property AuxPrinters As String
        Get
            Return CStr(Field(0, "Impresoras_Aux", "Impresora_Aux"))
        End Get
    End Property

    Public ReadOnly Property HasPoints As Boolean
        Get
            Return CBool(Field(0, "Articulo_Con_Puntos", "Es_Articulo_Con_Puntos"))
        End Get
    End Property

    Public ReadOnly Property IsGift As Boolean
        Get
            Return CBool(Field(0, "Articulo_Regalo", "Es_Articulo_Regalo"))
        End Get
    End Property

    Public ReadOnly Property BreakdownCode As Decimal
        Get
            Return CDec(Field(0, "CodigoAsocFastFood", "CodigoAsocFastFood"))
        End Get
    End Property

    Public ReadOnly Property SecondHalfBreakdownCode As Decimal
        Get
            Return CDec(Field(1, "CodigoAsocFastFood", "CodigoAsocFastFood"))
        End Get
    End Property

    ''' <summary>
    ''' The points per amount of the two halves, weighted by their theoretical prices (0 when
    ''' both prices are 0).
    ''' </summary>
    Public Function PointsPerAmount(ByVal baseTheoretical As Decimal, ByVal auxTheoretical As Decimal) As Decimal
        Return Weighted("Puntos_Por_Cada_X_Importe", baseTheoretical, auxTheoretical)
    End Function

    ''' <summary>
    ''' The gift points per points of the two halves, weighted the same way; 0 when the line earns
    ''' no points per amount.
    ''' </summary>
    Public Function GiftPointsPerPoints(ByVal baseTheoretical As Decimal, ByVal auxTheoretical As Decimal, ByVal pointsPerAmount As Decimal) As Decimal
        If pointsPerAmount = 0 Then Return 0
        Return Weighted("Puntos_Regalar_Y_Puntos", baseTheoretical, auxTheoretical)
    End Function

    Private Function Weighted(ByVal column As String, ByVal baseTheoretical As Decimal, ByVal auxTheoretical As Decimal) As Decimal
        If baseTheoretical + auxTheoretical = 0 Then Return 0
        Return (CDec(Field(0, column, column)) * baseTheoretical + CDec(Field(1, column, column)) * auxTheoretical) / (baseTheoretical + auxTheoretical)
    End Function

    ''' <summary>
    ''' The base's share of a combined line's price: in proportion to the two theoretical prices
    ''' (half each when both are 0); the auxiliary's share (isAux) is what is left of the price.
    ''' For example, 9.00 with theoretical prices 4 and 2 gives 6.00 and 3.00.
    ''' </summary>
    Public Shared Function Precio_Base_Combinado(ByVal price As Decimal, ByVal baseTheoretical As Decimal, ByVal auxTheoretical As Decimal, ByVal isAux As Boolean, ByVal basePrice As Decimal) As Decimal
        If isAux Then Return price - basePrice
        If baseTheoretical + auxTheoretical = 0 Then Return price / 2
        Return price * baseTheoretical / (baseTheoretical + auxTheoretical)
    End Function

    Public Shared Function Precio_Aux_Combinado(ByVal price As Decimal, ByVal baseTheoretical As Decimal, ByVal auxTheoretical As Decimal, ByVal isAux As Boolean, ByVal basePrice As Decimal) As Decimal
        Return Precio_Base_Combinado(price, baseTheoretical, auxTheoretical, isAux, basePrice)
    End Function

End Class
