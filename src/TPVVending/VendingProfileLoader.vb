' Builds the in-memory set of departments, subdepartment links, articles and price proportions
' that a vending screen draws from, for one profile and optionally one department, and then
' answers lookups against it. LoadProfile reads base tables and the profile's views through
' CapaUtil.zTableAdapter. It merges them so that items the profile places keep their positions
' while the rest sit at position 0. It then prunes departments and subdepartments left without
' articles and expands each article's active proportions into numbered rows. The finished set is
' copied as the previous load, and the profile's hot items are read last. The lookup functions
' only read articlesData, so they return empty arrays or Nothing until LoadProfile has run.
Imports System.Transactions
Imports CapaDatos
Imports CapaDatos.DsArticulos
Imports CapaDatos.DsArticulosPlus
Imports CapaDatos_Stocks
Imports CapaUtil.zCompararTexto
Imports CapaUtil.zConversiones
Imports CapaUtil.zDecimales
Imports CapaUtil.zTraduccion


Partial Public Class VendingProfileLoader
    Implements IDisposable
    ''' <summary>
    ''' The working set, emptied and rebuilt by each LoadProfile call and read by every lookup
    ''' function.
    ''' </summary>
    Private articlesData As DsArticulosTPVVending
    ''' <summary>
    ''' A snapshot taken at the end of each load; the earlier snapshot is disposed before being
    ''' replaced.
    ''' </summary>
    Private previousArticlesData As DsArticulosTPVVending

    Private profileCode As Decimal

    ''' <summary>
    ''' Above 0 restricts departments and articles to that one department; exactly 0 also loads the
    ''' subdepartment links.
    ''' </summary>
    Private departmentCode As Decimal

    'Cargar Artículos Calientes
    Private hotItems As DsArticulosJalsavelnda.VistaJalsavelndaGruposDeMenuPerfilDataTable
    Private hotItemsCopy As DsArticulosJalsavelnda.VistaJalsavelndaGruposDeMenuPerfilDataTable

    Private isLoaded As Boolean
    ''' <summary>
    ''' Taken once in the constructor; LoadProfile applies the profile's style to it before reading
    ''' any data.
    ''' </summary>
    Private ReadOnly vendingStyle As ClsEstiloVending
    Private ReadOnly context As CapaDatosProcesos.PosTerminalConfig

    ''' <summary>
    ''' The vending articles of profile Perfil on the terminal Contexto; with a Departamento above 0
    ''' only that department (the terminal's single department) is loaded.
    ''' </summary>
    Public Sub New(ByVal Perfil As Decimal, ByVal Contexto As CapaDatosProcesos.PosTerminalConfig, ByVal Departamento As Decimal)
        profileCode = Perfil
        context = Contexto
        departmentCode = Departamento
        articlesData = New DsArticulosTPVVending
        hotItems = New DsArticulosJalsavelnda.VistaJalsavelndaGruposDeMenuPerfilDataTable
        vendingStyle = ClsEstiloVending.ObtenEstilo()
    End Sub

    ''' <summary>
    ''' The load just made becomes the loaded profile; a copy is kept as the previous one.
    ''' </summary>
    Private Sub LoadProfile(ByVal Datos As DsArticulosTPVVending)
        ' Disposing the earlier copy first means only one previous snapshot is held at a time.
        If previousArticlesData IsNot Nothing Then previousArticlesData.Dispose()
        previousArticlesData = CType(Datos.Copy(), DsArticulosTPVVending)
        isLoaded = True
    End Sub

    ''' <summary>
    ''' The profile's department of that code, or Nothing when the profile doesn't show it.
    ''' </summary>
    Public Function Departamentos_VendingPerfil(ByVal Codigo As Decimal) As DsArticulosTPVVending.VistaVendingDepartamentosPerfilRow
        ' The code is formatted straight into a DataTable filter, e.g. Codigo 7 gives
        ' "Cod_Departamento = 7"; with several matches only the first is returned.
        Dim Filas() As DataRow = articlesData.VistaVendingDepartamentosPerfil.Select(String.Format("Cod_Departamento = {0}", Codigo))
        If Filas.Length = 0 Then Return Nothing
        Return CType(Filas(0), DsArticulosTPVVending.VistaVendingDepartamentosPerfilRow)
    End Function

    ''' <summary>
    ''' The profile's articles of a sales department, in their screen order.
    ''' </summary>
    ''' <summary>
    ''' The departments the loaded profile shows.
    ''' </summary>
    Public Function Departamentos() As DsArticulosTPVVending.VistaVendingDepartamentosPerfilRow()
        ' An empty filter returns every current row sorted by Posicion ascending, so departments
        ' the profile doesn't place (Posicion 0) come before placed ones, e.g. positions 2, 0, 1
        ' come back as 0, 1, 2.
        Return articlesData.VistaVendingDepartamentosPerfil.Select("", "Posicion").Cast(Of DsArticulosTPVVending.VistaVendingDepartamentosPerfilRow)().ToArray()
    End Function

    ''' <summary>
    ''' Articles the profile doesn't place keep Posicion_Pantalla 0 and so sort ahead of the placed
    ''' ones.
    ''' </summary>
    Public Function VistaVendingArticulos_PerfilDepartamento(ByVal Departamento As Decimal) As DsArticulosTPVVending.VistaVendingArticulosPerfilRow()
        Return articlesData.VistaVendingArticulosPerfil.Select(String.Format("Cod_Depto_Venta = {0}", Departamento), "Posicion_Pantalla").Cast(Of DsArticulosTPVVending.VistaVendingArticulosPerfilRow)().ToArray()
    End Function

    ''' <summary>
    ''' The profile's article of that code, or Nothing when the profile doesn't hold it.
    ''' </summary>
    Public Function VistaVendingArticulos_PerfilArticulo(ByVal Articulo As Decimal) As DsArticulosTPVVending.VistaVendingArticulosPerfilRow
        Dim Filas() As DataRow = articlesData.VistaVendingArticulosPerfil.Select(String.Format("Cod_Articulo = {0}", Articulo))
        If Filas.Length = 0 Then Return Nothing
        Return CType(Filas(0), DsArticulosTPVVending.VistaVendingArticulosPerfilRow)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If articlesData IsNot Nothing Then articlesData.Dispose()
        If previousArticlesData IsNot Nothing Then previousArticlesData.Dispose()
        If hotItems IsNot Nothing Then hotItems.Dispose()
        If hotItemsCopy IsNot Nothing Then hotItemsCopy.Dispose()
    End Sub

    ''' <summary>
    ''' The public overload does the whole load and then hands the result to the private
    ''' LoadProfile(Datos) overload for the snapshot.
    ''' </summary>
    Public Sub LoadProfile()

        Dim zta As New CapaUtil.zTableAdapter

        ' Clearing every table first keeps a repeated load from piling up rows, above all the
        ' proportion rows that are added below rather than filled.
        articlesData.Clear()

        'Estilo Predeterminados
        vendingStyle.LoadProfileStyle(profileCode, False)


        'Departamentos(subdepartamentos)
        Dim DtDeparamentos As New DsArticulosTPVVending.VistaVendingDepartamentosPerfilDataTable
        Dim ztaDepartamentos As New CapaUtil.zTableAdapter


        ' Base table and view name the department by different columns, so each gets its own
        ' filter; e.g. profile 5 and department 12 give "Perfil = '5' AND Cod_Departamento ='12'"
        ' for the view and "codigo ='12'" for the base table.
        Dim FiltroDepartamentos As String = String.Format("Perfil = '{0}'", profileCode)
        Dim Wheredep As String = ""
        If departmentCode > 0 Then
            Wheredep = String.Format("codigo ='{0}'", departmentCode)
            FiltroDepartamentos &= String.Format(" AND Cod_Departamento ='{0}'", departmentCode)
        End If
        ' The base read stamps every department with the profile code and Posicion 0, so
        ' departments absent from the profile view still exist but count as not placed.
        zta.Fill(articlesData.VistaVendingDepartamentosPerfil, String.Format("{0} as Perfil,0 as Posicion,Codigo as Cod_Departamento, Descripcion, Nivel_Impresion, Tipo_Agrupacion_General, Con_SubDepartamentos, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Ruta_Grafico_Vending, Color_Fondo_Vending, Color_Letra1_Vending, Tamanyo_PLUS_Vending, Color_Fondo_Vending_Packs, Color_Letra1_Vending_Packs, Color_Borde_Vending, Color_Borde_Vending_Packs", profileCode), "Departamentos", Wheredep, "", True)
        ztaDepartamentos.Fill(DtDeparamentos, "*", "VistaVendingDepartamentosPerfil", FiltroDepartamentos, "", True)
        ' DataTable.Merge matches rows by the table's primary key where one is set, so a
        ' department the profile view places replaces its base row and brings its own Posicion.
        articlesData.VistaVendingDepartamentosPerfil.Merge(DtDeparamentos)

        ' With a single department this table is not filled and stays empty after the Clear above.
        If departmentCode = 0 Then
            Dim ztaSubdepartamentos As New CapaUtil.zTableAdapter
            ztaSubdepartamentos.Fill(articlesData.VistaVendingDepartamentosAsociadosPerfil, "*", "VistaVendingDepartamentosAsociadosPerfil", String.Format("Perfil = '{0}'", profileCode), "", True)
        End If


        'Artículos
        Dim DtArticulos As New DsArticulosTPVVending.VistaVendingArticulosPerfilDataTable
        Dim ztaArticulosSinStock As New CapaUtil.zTableAdapter
        Dim ztaArticulos As New CapaUtil.zTableAdapter

        Dim FiltroArticulos As String = String.Format("Perfil = '{0}'", profileCode)
        Dim WhereArt As String = ""
        ' With a department, both article reads also require Entrada = '1', so the base read and
        ' the view read cover the same articles.
        If departmentCode > 0 Then
            WhereArt = String.Format("Cod_Depto_Venta ='{0}' AND Entrada = '1'", departmentCode)
            FiltroArticulos &= String.Format(" AND Cod_Depto_Venta ='{0}' AND Entrada = '1'", departmentCode)
        End If

        'Solo necesitamos artículos con stock para saber si queda stock o no
        ztaArticulosSinStock.Fill(DtArticulos, "*", "VistaVendingArticulosPerfil", FiltroArticulos, "", True)

        'Todos los artículos sin filtrar por FiltroArticulos que incluye stock
        ztaArticulos.Fill(articlesData.VistaVendingArticulosPerfil, String.Format("{0} as Perfil,0 as Posicion_Pantalla,VistaVendingArticulos.*", profileCode), "VistaVendingArticulos", WhereArt, "", True)

        ' As with departments, articles the profile view places bring their own Posicion_Pantalla
        ' over the base rows' 0.
        articlesData.VistaVendingArticulosPerfil.Merge(DtArticulos)


        'ESTILOS DEL VENDING
        For Each Articulo As DsArticulosTPVVending.VistaVendingArticulosPerfilRow In articlesData.VistaVendingArticulosPerfil.Select()
            ' Only null colours are replaced, so colours set on the article itself win over the
            ' style's PLU defaults.
            If Articulo.IsColor_Letra1_VendingNull Then Articulo.Color_Letra1_Vending = TPVVending.ClsEstiloVending.ObtenEstilo().PLUColorLetra
            If Articulo.IsColor_Precio_VendingNull Then Articulo.Color_Precio_Vending = TPVVending.ClsEstiloVending.ObtenEstilo().PLUColorLetraPrecio
            If Articulo.IsColor_Borde_VendingNull Then Articulo.Color_Borde_Vending = TPVVending.ClsEstiloVending.ObtenEstilo().PLUColorBorde
        Next

        'Eliminando Subdepartamentos (Que no traen artículos con stock)
        For Each Depart As DsArticulosTPVVending.VistaVendingDepartamentosAsociadosPerfilRow In articlesData.VistaVendingDepartamentosAsociadosPerfil.Select()
            ' A link is dropped when its subdepartment has no article rows at all, whether placed
            ' or not.
            If articlesData.VistaVendingArticulosPerfil.Select(String.Format("Cod_Depto_Venta = '{0}'", Depart.SubDepartamento)).Length = 0 Then
                Depart.Delete()
            End If
        Next
        ' AcceptChanges removes the rows marked Deleted, so later Select and GetChildRows calls no
        ' longer see them.
        articlesData.VistaVendingDepartamentosAsociadosPerfil.AcceptChanges()


        'Proporciones
        Dim ztaProporciones As New CapaUtil.zTableAdapter
        ztaProporciones.Fill(articlesData.VistaVendingProporciones, "*", "VistaVendingProporciones", String.Format("Perfil = '{0}'", profileCode), "", True)


        Dim Descripcion_Proporcion_1 As String

        For Each Departamento As DsArticulosTPVVending.VistaVendingDepartamentosPerfilRow In articlesData.VistaVendingDepartamentosPerfil.Select

            ' A department with subdepartments survives only if at least one linked subdepartment
            ' has a placed article; links without one are deleted even when the department stays,
            ' e.g. links A (articles at positions 3 and 4) and B (articles only at 0) keep the
            ' department and drop B.
            If Departamento.Con_Subdepartamentos Then

                Dim ConArticulos As Boolean = False

                For Each Departamentoasociado As DsArticulosTPVVending.VistaVendingDepartamentosAsociadosPerfilRow In Departamento.GetChildRows("VistaVendingDepartamentosPerfil_VistaVendingDepartamentosAsociadosPerfil")
                    If articlesData.VistaVendingArticulosPerfil.Select(String.Format("Cod_Depto_Venta = '{0}' AND Posicion_Pantalla >0", Departamentoasociado.SubDepartamento)).Length > 0 Then
                        ConArticulos = True
                    Else
                        Departamentoasociado.Delete()
                    End If
                Next

                If Not ConArticulos Then
                    Departamento.Delete()
                End If
            Else

                ' A placed department with no placed article but some unplaced ones is demoted to
                ' Posicion 0 instead of being removed; it is deleted only when it has no articles
                ' at all.
                If Departamento.Posicion > 0 Then

                    If articlesData.VistaVendingArticulosPerfil.Select(String.Format("Cod_Depto_Venta = '{0}' AND Posicion_Pantalla >0", Departamento.Cod_Departamento)).Length = 0 Then

                        If articlesData.VistaVendingArticulosPerfil.Select(String.Format("Cod_Depto_Venta = '{0}' AND Posicion_Pantalla =0", Departamento.Cod_Departamento)).Length = 0 Then
                            Departamento.Delete()
                        Else
                            Departamento.Posicion = 0
                        End If
                    End If

                Else
                    ' An unplaced department is kept while it has any article, placed or not.
                    If articlesData.VistaVendingArticulosPerfil.Select(String.Format("Cod_Depto_Venta = '{0}'", Departamento.Cod_Departamento)).Length = 0 Then
                        Departamento.Delete()
                    End If
                End If

            End If


        Next
        articlesData.VistaVendingDepartamentosPerfil.AcceptChanges()

        'Desdoblando Proporciones
        For Each ArticuloProporcion As DsArticulosTPVVending.VistaVendingProporcionesRow In articlesData.VistaVendingProporciones.Select
            Descripcion_Proporcion_1 = ArticuloProporcion.Descripcion_Proporcion_1
            ' Proportion 1 always exists for every proportion row and falls back to the article's
            ' own description when its own is empty.
            If String.IsNullOrEmpty(ArticuloProporcion.Descripcion_Proporcion_1) Then
                Descripcion_Proporcion_1 = ArticuloProporcion.Descripcion
            Else
                Descripcion_Proporcion_1 = ArticuloProporcion.Descripcion_Proporcion_1
            End If

            articlesData.ProporcionesVending.AddProporcionesVendingRow(ArticuloProporcion.Cod_Articulo, 1, Descripcion_Proporcion_1,
                                                         ArticuloProporcion.PVP1, ArticuloProporcion.PVP2, ArticuloProporcion.PVP3, ArticuloProporcion.PVP4, ArticuloProporcion.PVP5)

            ' Proportions 2 to 9 are added only when their Activar_Proporcion flag is set and keep
            ' their own number, so an article with just proportion 3 active yields rows 1 and 3.
            For i As Integer = 2 To 9
                Dim index As String = i.ToString
                If ArticuloProporcion.Item(String.Format("Activar_Proporcion_{0}", index)) Then
                    Descripcion_Proporcion_1 = ArticuloProporcion.Item(String.Format("Descripcion_Proporcion_{0}", index))

                    Dim PVP1_Proporcion_1 As Decimal = FPrecio(ArticuloProporcion.Item(String.Format("PVP1_Proporcion_{0}", index)))
                    Dim PVP2_Proporcion_1 As Decimal = FPrecio(ArticuloProporcion.Item(String.Format("PVP2_Proporcion_{0}", index)))
                    Dim PVP3_Proporcion_1 As Decimal = FPrecio(ArticuloProporcion.Item(String.Format("PVP3_Proporcion_{0}", index)))
                    Dim PVP4_Proporcion_1 As Decimal = FPrecio(ArticuloProporcion.Item(String.Format("PVP4_Proporcion_{0}", index)))
                    Dim PVP5_Proporcion_1 As Decimal = FPrecio(ArticuloProporcion.Item(String.Format("PVP5_Proporcion_{0}", index)))

                    articlesData.ProporcionesVending.AddProporcionesVendingRow(ArticuloProporcion.Cod_Articulo, i, Descripcion_Proporcion_1,
                                                         PVP1_Proporcion_1, PVP2_Proporcion_1, PVP3_Proporcion_1, PVP4_Proporcion_1, PVP5_Proporcion_1)
                End If
            Next
        Next



        ' Every added, changed or deleted row is settled before the snapshot, so the copy holds no
        ' pending changes.
        articlesData.AcceptChanges()

        '***** ARTÍCULOS CALIENTES


        LoadProfile(articlesData)

        Dim ztaArticulosCalientes As New CapaUtil.zTableAdapter
        ' Hot items are filtered by profile only, whatever departmentCode is.
        ztaArticulosCalientes.Fill(hotItems, "*", "VistaJalsavelndaGruposDeMenuPerfil", String.Format("Perfil = '{0}'", profileCode), "", False)
        hotItems.AcceptChanges()

    End Sub

End Class
