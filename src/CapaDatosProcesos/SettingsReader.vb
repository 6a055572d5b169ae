Imports CapaDatos

''' <summary>
''' Reads the translations the web link services show an order in: menu group descriptions
''' (GruposMenu, DescripcionIdioma2 to 4), article descriptions (Articulos_Idiomas_Lineas) and
''' comments (Comentarios_Lineas_Idiomas) of a language. Only texts that are filled in are
''' returned, so callers keep their own text where no translation exists.
''' </summary>
Public Class SettingsReader

    ''' <summary>
    ''' The descriptions of the menu groups in the language. GruposMenu holds languages 2 to 4;
    ''' language 1 is the groups' own description, so it (like any other code) gives no entries.
    ''' </summary>
    Public Function loadDescriptoresLenguaje(ByVal Grupos As List(Of Decimal), ByVal Idioma As Integer) As DeliveryItemList
        If Grupos Is Nothing OrElse Grupos.Count = 0 OrElse Idioma < 2 OrElse Idioma > 4 Then Return New DeliveryItemList(New List(Of DecimalCodeName)())

        Dim Parametros As New List(Of SqlClient.SqlParameter)
        Dim Tabla As New DsGruposMenu.GruposMenuDataTable
        Dim Ta As New CapaUtil.zTableAdapter
        Ta.MostrarMensajesError = False
        Ta.FillConParametros(Tabla, "*", "GruposMenu", "Codigo IN (" & ListaParametros("@Grupo", Grupos, Parametros) & ")", Parametros, "Codigo", True)
        If Ta.ErrorCodigo <> 0 Then Return New DeliveryItemList(DeliveryItemList.DeliveryItemListKind.qError)

        Dim Columna As String = "DescripcionIdioma" & Idioma
        Dim Salida As New List(Of DecimalCodeName)
        For Each Fila As DataRow In Tabla.Rows
            Dim Texto As String = Texto_De(Fila, Columna)
            If Texto <> "" Then Salida.Add(New DecimalCodeName(CDec(Fila("Codigo")), Texto))
        Next
        Return New DeliveryItemList(Salida)
    End Function

    ''' <summary>
    ''' The articles' descriptions in the language, one bundle per article: Plu, Descripcion (the
    ''' general description), TextValue1-3 the graphic lines, TextValue4 the extended and
    ''' TextValue5 the additional description, TextValue6-14 the descriptions of proportions 1-9
    ''' (the general one where a proportion has none). Articles without a general description in
    ''' the language are left out.
    ''' </summary>
    Public Function ObtenerDescripcionesArticulos(ByVal Plus As IEnumerable(Of Decimal), ByVal Idioma As Decimal) As ListCommandB
        Dim Lista As List(Of Decimal) = Plus.Distinct().ToList()
        If Lista.Count = 0 Then Return New ListCommandB(New List(Of GatewayTextBundle)())

        Dim Parametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Idioma", Idioma)}
        Dim Tabla As New DsArticulosIdiomas.Articulos_Idiomas_LineasDataTable
        Dim Ta As New CapaUtil.zTableAdapter
        Ta.MostrarMensajesError = False
        Ta.FillConParametros(Tabla, "*", "Articulos_Idiomas_Lineas",
                             "Codigo_Idioma = @Idioma AND Articulo IN (" & ListaParametros("@Plu", Lista, Parametros) & ")", Parametros, "Articulo, Linea", True)
        If Ta.ErrorCodigo <> 0 Then Return New ListCommandB(-1)

        Dim Salida As New List(Of GatewayTextBundle)
        For Each Fila As DataRow In Tabla.Rows
            Dim General As String = Texto_De(Fila, "Descripcion_General")
            If General = "" Then Continue For
            Dim Plu As Decimal = CDec(Fila("Articulo"))
            ' One bundle per article: a second line of the same language adds nothing.
            If Salida.Exists(Function(b) b.Plu = Plu) Then Continue For
            Dim Bundle As New GatewayTextBundle() With {
                .Plu = Plu,
                .Descripcion = General,
                .TextValue1 = Texto_De(Fila, "Desc_Grafico_Lin1_Vending"),
                .TextValue2 = Texto_De(Fila, "Desc_Grafico_Lin2_Vending"),
                .TextValue3 = Texto_De(Fila, "Desc_Grafico_Lin3_Vending"),
                .TextValue4 = Texto_De(Fila, "Descripcion_Ampliada"),
                .TextValue5 = Texto_De(Fila, "Descripcion_Adicional")}
            Dim Proporciones As String() = Enumerable.Range(1, 9).Select(Function(n) Texto_De(Fila, "Descripcion_Proporcion_" & n)).Select(Function(t) If(t = "", General, t)).ToArray()
            Bundle.TextValue6 = Proporciones(0)
            Bundle.TextValue7 = Proporciones(1)
            Bundle.TextValue8 = Proporciones(2)
            Bundle.TextValue9 = Proporciones(3)
            Bundle.TextValue10 = Proporciones(4)
            Bundle.TextValue11 = Proporciones(5)
            Bundle.TextValue12 = Proporciones(6)
            Bundle.TextValue13 = Proporciones(7)
            Bundle.TextValue14 = Proporciones(8)
            Salida.Add(Bundle)
        Next
        Return New ListCommandB(Salida)
    End Function

    ''' <summary>
    ''' The comments' texts in the language (comment code and translated text); comments without
    ''' a text in the language are left out.
    ''' </summary>
    Public Function ObtenerDescripcionesComentarios(ByVal Comentarios As IEnumerable(Of Decimal), ByVal Idioma As Decimal) As ListCommandA
        Dim Lista As List(Of Decimal) = Comentarios.Distinct().ToList()
        If Lista.Count = 0 Then Return New ListCommandA(New List(Of DecimalCodeDescription)())

        Dim Parametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Idioma", Idioma)}
        Dim Tabla As New DsComentarios.Comentarios_Lineas_IdiomasDataTable
        Dim Ta As New CapaUtil.zTableAdapter
        Ta.MostrarMensajesError = False
        Ta.FillConParametros(Tabla, "*", "Comentarios_Lineas_Idiomas",
                             "Codigo_Idioma = @Idioma AND Codigo IN (" & ListaParametros("@Comentario", Lista, Parametros) & ")", Parametros, "Codigo, Linea", True)
        If Ta.ErrorCodigo <> 0 Then Return New ListCommandA(-1)

        Dim Salida As New List(Of DecimalCodeDescription)
        For Each Fila As DataRow In Tabla.Rows
            Dim Texto As String = Texto_De(Fila, "Descripcion")
            Dim Codigo As Decimal = CDec(Fila("Codigo"))
            If Texto <> "" AndAlso Not Salida.Exists(Function(c) c.Comentario = Codigo) Then Salida.Add(New DecimalCodeDescription(Codigo, Texto))
        Next
        Return New ListCommandA(Salida)
    End Function

    ''' <summary>
    ''' "@p0, @p1, ..." for the values, each added to the parameters.
    ''' </summary>
    Private Shared Function ListaParametros(ByVal Prefijo As String, ByVal Valores As IEnumerable(Of Decimal), ByVal Parametros As List(Of SqlClient.SqlParameter)) As String
        Dim Nombres As New List(Of String)
        For Each Valor As Decimal In Valores
            Dim Nombre As String = Prefijo & Nombres.Count
            Nombres.Add(Nombre)
            Parametros.Add(New SqlClient.SqlParameter(Nombre, Valor))
        Next
        Return String.Join(", ", Nombres)
    End Function

    Private Shared Function Texto_De(ByVal Fila As DataRow, ByVal Columna As String) As String
        If Not Fila.Table.Columns.Contains(Columna) OrElse Fila.IsNull(Columna) Then Return ""
        Return CStr(Fila(Columna)).Trim()
    End Function

End Class
