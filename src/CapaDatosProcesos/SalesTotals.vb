''' <summary>
''' Collects the two components of a combined article in the order they are added, base at index 0
''' and auxiliary at 1. Its properties read one component's column through Field, which prefers the
''' profile row and falls back to the article row. Every getter indexes articleLines directly, so
''' reading before any AddComponent, or after Clear, throws. Reading a component-1 property with
''' only one component added is out of range. The shared price functions split a combined line's
''' price between the two components.
''' </summary>
Public Class SalesTotals


    ''' <summary>
    ''' One entry per article of the combined piece, base first: its profile row (Nothing when it
    ''' is sold outside a profile), its article row and the main department it was ordered under.
    ''' </summary>
    Private Structure ArticleLine
        ''' <summary>
        ''' Nothing when the component is sold outside a profile; Field then reads ArticleRow.
        ''' </summary>
        Public ProfileRow As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
        Public ArticleRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
        ''' <summary>
        ''' Holds the mainDepartment passed to AddComponent. MainDepartment and GrossTotal read it
        ''' back.
        ''' </summary>
        Public LineAmount As Decimal
    End Structure

    ''' <summary>
    ''' Grows by one per successful AddComponent and is Nothing after Clear. Entries past index 1
    ''' are kept but no property reads them.
    ''' </summary>
    Private articleLines() As ArticleLine
    Private description As String
    Private accumulatedTotal As Decimal

    Public ReadOnly Property NetTotal() As Decimal
        Get
            Return CDec(Field(1, "Cod_Depto_Venta", "Cod_Depto_Venta"))
        End Get
    End Property
    Public ReadOnly Property GrossTotal() As Decimal
        Get
            Return articleLines(1).LineAmount
        End Get
    End Property
    Public ReadOnly Property CashTotal() As Decimal
        Get
            Return CDec(Field(0, "Nivel_Impresion", "Nivel_Impresion"))
        End Get
    End Property
    Public ReadOnly Property CardTotal() As Decimal
        Get
            Return CDec(Field(0, "Tipo_Agrupacion_General", "Tipo_Agrupacion_General"))
        End Get
    End Property
    Public ReadOnly Property VoucherTotal() As Decimal
        Get
            Return CDec(Field(0, "PMC", "PMC"))
        End Get
    End Property
    Public ReadOnly Property TaxTotal() As Decimal
        Get
            Return CDec(Field(1, "PMC", "PMC"))
        End Get
    End Property
    Public ReadOnly Property DiscountTotal() As Decimal
        Get
            Return CDec(Field(0, "UPC", "UPC"))
        End Get
    End Property
    Public ReadOnly Property TipTotal() As Decimal
        Get
            Return CDec(Field(1, "UPC", "UPC"))
        End Get
    End Property
    ''' <summary>
    ''' The column is Puntos_Extras in the profile table and Puntos_Extra in the article table, so
    ''' both names are passed.
    ''' </summary>
    Public ReadOnly Property ChangeTotal() As Decimal
        Get
            Return CDec(Field(0, "Puntos_Extras", "Puntos_Extra"))
        End Get
    End Property
    Public ReadOnly Property RefundTotal() As Decimal
        Get
            Return CDec(Field(0, "Puntos_Por_Cada_X_Importe", "Puntos_Por_Cada_X_Importe"))
        End Get
    End Property
    Public ReadOnly Property RoundingTotal() As Decimal
        Get
            Return CDec(Field(0, "Puntos_Regalar_Y_Puntos", "Puntos_Regalar_Y_Puntos"))
        End Get
    End Property
    Public ReadOnly Property BalanceDue() As Decimal
        Get
            ' The profile and article tables name this column differently.
            Return CDec(Field(0, "Puntos_Necesarios_Art_Regalo", "Puntos_Necesarios_Articulo_Regalo"))
        End Get
    End Property

    ''' <summary>
    ''' A column of component i (0 the base, 1 the auxiliary): from its profile row when it has one,
    ''' else from its article row.
    ''' </summary>
    Private Function Field(ByVal i As Integer, ByVal profileColumn As String, ByVal articleColumn As String) As Object
        ' Profile and article columns can differ in name, for example Cod_Articulo against Codigo.
        ' A DBNull value makes the CDec, CStr or CBool of the caller throw InvalidCastException.
        If articleLines(i).ProfileRow IsNot Nothing Then Return articleLines(i).ProfileRow(profileColumn)
        Return articleLines(i).ArticleRow(articleColumn)
    End Function

    ''' <summary>
    ''' Adds the next component of the combined piece. False, with ErrorMessage set, when the
    ''' article could not be read.
    ''' </summary>
    Public Function AddComponent(ByVal profileRow As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal articleRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow, ByVal mainDepartment As Decimal) As Boolean
        ' With no row at all nothing is added, so the next successful component takes this index.
        If profileRow Is Nothing AndAlso articleRow Is Nothing Then
            description = Traducs.Traducs.Traduc(4360)
            Return False
        End If
        Dim line As New ArticleLine With {.ProfileRow = profileRow, .ArticleRow = articleRow, .LineAmount = mainDepartment}
        If articleLines Is Nothing Then
            articleLines = New ArticleLine() {line}
        Else
            ' ReDim to the old Length adds one slot. An array of one entry becomes two, and the
            ' new line goes to index 1.
            ReDim Preserve articleLines(articleLines.Length)
            articleLines(articleLines.Length - 1) = line
        End If
        Return True
    End Function

    ''' <summary>
    ''' Empties the combined piece.
    ''' </summary>
    Public Sub Clear()
        ' Also clears a message left by a failed AddComponent. A later successful AddComponent
        ' does not clear it.
        articleLines = Nothing
        description = ""
        accumulatedTotal = 0
    End Sub

    Public ReadOnly Property ErrorMessage As String
        Get
            Return description
        End Get
    End Property

    Public ReadOnly Property ProfileRow As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
        Get
            Return articleLines(0).ProfileRow
        End Get
    End Property

    Public ReadOnly Property ArticleRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
        Get
            Return articleLines(0).ArticleRow
        End Get
    End Property

    Public ReadOnly Property Plu As Decimal
        Get
            Return CDec(Field(0, "Cod_Articulo", "Codigo"))
        End Get
    End Property

    Public ReadOnly Property AuxPlu As Decimal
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
            ' Each half is trimmed before one space joins them, so "Pizza " and " Cola" give
            ' "Pizza Cola".
            Return CStr(Field(0, "Descripcion", "Descripcion")).Trim & " " & CStr(Field(1, "Descripcion", "Descripcion")).Trim
        End Get
    End Property

    Public ReadOnly Property TicketDescription As String
        Get
            Return CStr(Field(0, "Descripcion_Ticket", "Descripcion_Ticket")).Trim & " " & CStr(Field(1, "Descripcion_Ticket", "Descripcion_Ticket")).Trim
        End Get
    End Property

    Public ReadOnly Property Department As Decimal
        Get
            Return CDec(Field(0, "Cod_Depto_Venta", "Cod_Depto_Venta"))
        End Get
    End Property

    Public ReadOnly Property MainDepartment As Decimal
        Get
            Return articleLines(0).LineAmount
        End Get
    End Property

    ''' <summary>
    ''' The base's VAT code and rate.
    ''' </summary>
    Public ReadOnly Property Tax As KeyValuePair(Of Decimal, Decimal)
        Get
            ' The key is the VAT code and the value is the rate, both from the base only.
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

    ''' <summary>
    ''' The base's share of a combined line's price: in proportion to the two theoretical prices
    ''' (half each when both are 0); the auxiliary's share (isAux) is what is left of the price.
    ''' For example, 9.00 with theoretical prices 4 and 2 gives 6.00 and 3.00.
    ''' </summary>
    Public Shared Function Precio_Base_Combinado(ByVal price As Decimal, ByVal baseTheoretical As Decimal, ByVal auxTheoretical As Decimal, ByVal isAux As Boolean, ByVal basePrice As Decimal) As Decimal
        ' The auxiliary takes the price less the base's share computed first, so the two shares
        ' always add up to the price. For example, 10 with theoretical prices 1 and 2 gives
        ' 3.3333333333333333333333333333 and 6.6666666666666666666666666667.
        If isAux Then Return price - basePrice
        ' Avoids dividing by zero when neither theoretical price is known.
        If baseTheoretical + auxTheoretical = 0 Then Return price / 2
        Return price * baseTheoretical / (baseTheoretical + auxTheoretical)
    End Function

    Public Shared Function Precio_Aux_Combinado(ByVal price As Decimal, ByVal baseTheoretical As Decimal, ByVal auxTheoretical As Decimal, ByVal isAux As Boolean, ByVal basePrice As Decimal) As Decimal
        ' Same computation with the same arguments. The auxiliary's share comes out only when
        ' isAux is True and basePrice holds the base's share.
        Return Precio_Base_Combinado(price, baseTheoretical, auxTheoretical, isAux, basePrice)
    End Function

End Class
