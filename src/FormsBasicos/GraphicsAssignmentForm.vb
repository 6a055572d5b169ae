' Lets the user give articles in the Articulos table a department graphic with its three caption
' lines, or take graphics off them. All edits happen in a working table and are written to the
' database only when the refresh button is pressed. Cargar_UG fills DtTablaGraficos, and the
' assign and clear routines change its rows and set each row's Modificado flag.
' Guardar_Graficos_PLUs_Numero then sends one UPDATE for each flagged row. The mode option
' switches the layout, and mode 1 offers to blank every article's graphic before falling back to
' mode 2.
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports CapaUtil
Imports CapaUtil.zPLU

Partial Public Class GraphicsAssignmentForm
    Inherits FormBaseVisualConPie
#Region "Declaraciones"
    Dim foco1 As New zClsFoco
    ''' <summary>
    ''' Working table shared by loading, editing and saving. It is taken from ArticlesDataSet in
    ''' Carga_Gestion, so it must be set before any load or save runs.
    ''' </summary>
    Private WithEvents DtTablaGraficos As CapaDatosProcesos.DsEntradaMasivaArticulos.ArticulosGraficosDataTable
    Dim Fila As UltraGridRow

    Private Sub FormModifGraficosPLUS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "Asignación de Gráficos"


        ItemList.DataSource = DeptBindingSource
        ItemList.DisplayMember = "descripcion"

        NewPlu.Codigo = "12"
    End Sub
    Private Sub Carga_Gestion() Handles MyBase.Load
        ' Loads the department data that DeptBindingSource, and through it ItemList, reads each
        ' graphic's Gr_Actual and Txt1 to Txt3 fields from.
        Dim ConDatosGestion As Boolean = DeptDataSet.Preparar_Datos_Gestion()

        ' Closing later clears this same table by name, so both refer to one object.
        DtTablaGraficos = ArticlesDataSet.Tables("ArticulosGraficos")
        ' Marks every loaded row as unchanged, so later edits start from a clean row state.
        ArticlesDataSet.AcceptChanges()


    End Sub

    Private Sub OptGraficosPLUS_SelectionChanged(sender As Object, e As EventArgs) Handles ModeOptions.ValueChanged
        ModificacionGraficos()
    End Sub
    Private Sub ModificacionGraficos()
        ' The range editors, their search buttons, the load button and the grid are shown only
        ' outside mode 1. Every line below copies GroupBox4's visibility.
        GroupBox4.Visible = Not ModeOptions.Value = 1
        ItemStartSearchButton.Visible = GroupBox4.Visible
        ItemEndSearchButton.Visible = GroupBox4.Visible
        PluStartEditor.Visible = GroupBox4.Visible
        PluEndEditor.Visible = GroupBox4.Visible
        Label7.Visible = GroupBox4.Visible
        Label8.Visible = GroupBox4.Visible
        DeptStartSearchButton.Visible = GroupBox4.Visible
        DeptEndSearchButton.Visible = GroupBox4.Visible
        DeptStartEditor.Visible = GroupBox4.Visible
        DeptEndEditor.Visible = GroupBox4.Visible
        Label4.Visible = GroupBox4.Visible
        Label6.Visible = GroupBox4.Visible
        LoadButton.Visible = GroupBox4.Visible
        ArticlesGrid.Visible = GroupBox4.Visible
        ' Hidden here first and turned back on only in the non-delete branch below.
        AssignPluButton.Visible = False
        ClearPluButton.Visible = Not ModeOptions.Value = 1
        ItemList.Visible = Not ModeOptions.Value = 1
        Label1.Visible = Not ModeOptions.Value = 1

        NewPlu.Visible = Not ModeOptions.Value = 1

        If IIf(ModeOptions.Value Is Nothing, "", ModeOptions.Value) = 1 Then 'borrar

            ' In mode 1 the grid drops below the range area and is shortened, leaving room for
            ' Label5 just above it.
            ArticlesGrid.Top = 155
            ArticlesGrid.Height = 486
            Label5.Visible = GroupBox4.Visible
            Label5.Top = ArticlesGrid.Top - 30

            ' Preparar_Borrar_Todo_PLUS only blanks and flags rows. Nothing reaches the database
            ' until the refresh button saves them.
            If MessageBox.Show("¿Desea borrar todos los artículos asignados a los gráficos PLUS?", "Avisos GDI+", MessageBoxButtons.YesNo) = vbYes Then
                Preparar_Borrar_Todo_PLUS()
            End If

            ' Mode 1 is a one-shot action, so the option returns to mode 2 whether or not the user
            ' confirmed.
            ModeOptions.Value = 2

        Else
            AssignPluButton.Visible = True
            ArticlesGrid.Top = 4
            ArticlesGrid.Height = 637
            Label5.Visible = False
        End If
        ' The grid stays hidden only while no mode has been chosen.
        ArticlesGrid.Visible = ModeOptions.Value IsNot Nothing
    End Sub

    Private Sub LBCodigo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemList.SelectedIndexChanged
        ' Shows the newly picked graphic in NewPlu, then hides the assign and clear buttons.
        Cargar_LB()
        Preparar_Ventana()
    End Sub

    Private Sub BtnCargar_Click(sender As Object, e As EventArgs) Handles LoadButton.Click
        Cargar_UG(True)
        Preparar_Ventana()
    End Sub

    ''' <summary>
    ''' Both buttons stay hidden until ModificacionGraficos runs again in a mode other than 1.
    ''' </summary>
    Private Sub Preparar_Ventana()
        AssignPluButton.Visible = False
        ClearPluButton.Visible = False
    End Sub

    Private Sub BtnAsignarPLU_Click(sender As Object, e As EventArgs) Handles AssignPluButton.Click
        Asignar_PLU_a_Articulos()

    End Sub
    Private Sub Cerrando(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Empties the working table when the form closes, so any rows still flagged but not saved
        ' are dropped.
        ArticlesDataSet.Tables("ArticulosGraficos").Clear()

    End Sub

    Private Sub BtnBorrarPLU_Click(sender As Object, e As EventArgs) Handles ClearPluButton.Click

        Preparar_Borrar_PLU_de_Articulos()
    End Sub

#End Region

#Region " Boton Ayuda "

    Private Sub btn_ayuda_ClickFoco(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        Ayudar()
    End Sub

    Private Sub Ayudar()
        ' The help file path is resolved against the application's startup folder, and the form's
        ' Name is used as the index keyword.
        Help.ShowHelp(Me, IO.Path.Combine(Application.StartupPath, CapaDatosProcesos.AppConfiguration.GetHelpFilePath()), HelpNavigator.KeywordIndex, Me.Name)

    End Sub

#End Region

#Region " Boton Borrar Pantalla "

    Private Sub btn_borrar_pantalla_ClickFoco(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearScreenButton.Click
        If MessageBox.Show("¿Desea borrar la pantalla?" _
                         , zClsTraducConfig.KdiAtencion, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
        End If
    End Sub
#End Region

#Region " Boton Actualizar "


    Private Sub btn_actualizar_ClickFoco(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
        ' Saving is the only step that writes the flagged rows to Articulos.
        Actualizar_nuevos_Graficos()
    End Sub

    Private Sub Actualizar_nuevos_Graficos()
        Guardar_Graficos_PLUs_Numero()
    End Sub


#End Region

#Region " Boton Salir "
    Private Sub btn_salir_ClickFoco(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        salir()
    End Sub

    Private Sub salir()
        ' Closing raises the Closing event, which clears the working table.
        Close()
    End Sub

#End Region


#Region " Gráficos de los artículos "

    ''' <summary>
    ''' The graphic picked in the list (a department's, as Preparar_Datos_Gestion loads them) is
    ''' the new one the articles take.
    ''' </summary>
    Private Sub Cargar_LB()
        ' NewPlu's picture is left empty when no graphic row is current or its Gr_Actual is
        ' DBNull.
        Dim Grafico As DataRowView = TryCast(DeptBindingSource.Current, DataRowView)
        If Grafico Is Nothing OrElse IsDBNull(Grafico("Gr_Actual")) Then
            NewPlu.Foto = ""
        Else
            NewPlu.Foto = CStr(Grafico("Gr_Actual"))
        End If
    End Sub

    ''' <summary>
    ''' Loads into the grid the articles of the PLU and department ranges (an empty bound is
    ''' open), with their graphic and its three caption lines; all of them when Rangos is False.
    ''' </summary>
    Private Sub Cargar_UG(ByVal Rangos As Boolean)
        Dim Parametros As New List(Of SqlClient.SqlParameter)
        Dim Filtro As String = ""
        If Rangos Then
            ' Each non-empty editor adds one AND clause with its own parameter. For example, a PLU
            ' start and a department end give "WHERE 1 = 1 AND A.Codigo >= @PluIni AND
            ' A.Cod_Depto_Venta <= @DepFin". The "1 = 1" lets every clause begin with AND.
            If PluStartEditor.Value IsNot Nothing Then Filtro &= " AND A.Codigo >= @PluIni" : Parametros.Add(New SqlClient.SqlParameter("@PluIni", PluStartEditor.Value))
            If PluEndEditor.Value IsNot Nothing Then Filtro &= " AND A.Codigo <= @PluFin" : Parametros.Add(New SqlClient.SqlParameter("@PluFin", PluEndEditor.Value))
            If DeptStartEditor.Value IsNot Nothing Then Filtro &= " AND A.Cod_Depto_Venta >= @DepIni" : Parametros.Add(New SqlClient.SqlParameter("@DepIni", DeptStartEditor.Value))
            If DeptEndEditor.Value IsNot Nothing Then Filtro &= " AND A.Cod_Depto_Venta <= @DepFin" : Parametros.Add(New SqlClient.SqlParameter("@DepFin", DeptEndEditor.Value))
        End If
        Using ta As New zTableAdapter
            ' The LEFT JOIN keeps articles with no matching department, whose description comes
            ' back null. Every row starts with Modificado false.
            ta.FillRawconParametros(DtTablaGraficos, "SELECT A.Codigo, A.Descripcion, A.Cod_Depto_Venta AS Departamento, D.Descripcion AS Desc_Departamento, " &
                                    "A.Descripcion_Graf_Lin_1 AS Desc_Graf_Lin1, A.Descripcion_Graf_Lin_2 AS Desc_Graf_Lin2, A.Descripcion_Graf_Lin_3 AS Desc_Graf_Lin3, " &
                                    "A.Ruta_Grafico, CAST(0 AS bit) AS Modificado FROM Articulos A LEFT JOIN Departamentos D ON D.Codigo = A.Cod_Depto_Venta " &
                                    "WHERE 1 = 1" & Filtro & " ORDER BY A.Codigo", True, True, Parametros)
        End Using
        ' Resets row states after the fill, so only the Modificado flag marks what will be saved.
        DtTablaGraficos.AcceptChanges()
    End Sub

    ''' <summary>
    ''' The rows picked in the grid, or the active one when none is picked.
    ''' </summary>
    Private Function FilasElegidas() As List(Of DataRow)
        Dim Filas As New List(Of DataRow)
        ' Collects the rows the user selected, skipping any grid row with no bound item.
        For Each FilaGrid As UltraGridRow In ArticlesGrid.Selected.Rows
            If FilaGrid.ListObject IsNot Nothing Then Filas.Add(CType(FilaGrid.ListObject, DataRowView).Row)
        Next
        ' Falls back to the active row only when nothing is selected. If neither exists, the list
        ' is empty and callers change nothing.
        If Filas.Count = 0 AndAlso ArticlesGrid.ActiveRow IsNot Nothing AndAlso ArticlesGrid.ActiveRow.ListObject IsNot Nothing Then
            Filas.Add(CType(ArticlesGrid.ActiveRow.ListObject, DataRowView).Row)
        End If
        Return Filas
    End Function

    ''' <summary>
    ''' The picked articles take the graphic of the list and its caption lines; Actualizar saves them.
    ''' </summary>
    Private Sub Asignar_PLU_a_Articulos()
        Dim Grafico As DataRowView = TryCast(DeptBindingSource.Current, DataRowView)
        ' With no current graphic row, no article is changed.
        If Grafico Is Nothing Then Exit Sub
        For Each Fila As DataRow In FilasElegidas()
            ' Values are copied as they are, so a DBNull in the graphic row becomes a DBNull in
            ' the article.
            Fila("Ruta_Grafico") = Grafico("Gr_Actual")
            Fila("Desc_Graf_Lin1") = Grafico("Txt1")
            Fila("Desc_Graf_Lin2") = Grafico("Txt2")
            Fila("Desc_Graf_Lin3") = Grafico("Txt3")
            Fila("Modificado") = True
        Next
    End Sub

    ''' <summary>
    ''' The picked articles lose their graphic; Actualizar saves it.
    ''' </summary>
    Private Sub Preparar_Borrar_PLU_de_Articulos()
        For Each Fila As DataRow In FilasElegidas()
            ' Only the graphic path is blanked. The caption lines keep their values and are
            ' written back unchanged on save.
            Fila("Ruta_Grafico") = ""
            Fila("Modificado") = True
        Next
    End Sub

    ''' <summary>
    ''' Every article is loaded and loses its graphic; Actualizar saves it.
    ''' </summary>
    Private Sub Preparar_Borrar_Todo_PLUS()
        ' Loads every article regardless of the range editors, so the blanking below reaches the
        ' whole table.
        Cargar_UG(False)
        For Each Fila As DataRow In DtTablaGraficos.Rows
            Fila("Ruta_Grafico") = ""
            Fila("Modificado") = True
        Next
    End Sub

    ''' <summary>
    ''' Writes the graphic and caption lines of the modified articles to Articulos.
    ''' </summary>
    Private Sub Guardar_Graficos_PLUs_Numero()
        Using ta As New zTableAdapter
            For Each Fila As DataRow In DtTablaGraficos.Rows
                ' Skips deleted rows and rows whose Modificado is DBNull or false. Only rows
                ' touched by assign or clear are sent.
                If Fila.RowState = DataRowState.Deleted OrElse IsDBNull(Fila("Modificado")) OrElse Not CBool(Fila("Modificado")) Then Continue For
                ' One UPDATE per article, keyed by Codigo, writing the path and all three caption
                ' lines together.
                ta.EjecutarEscalarConParametros("UPDATE Articulos SET Ruta_Grafico = @Ruta, Descripcion_Graf_Lin_1 = @Lin1, Descripcion_Graf_Lin_2 = @Lin2, Descripcion_Graf_Lin_3 = @Lin3 WHERE Codigo = @Codigo",
                    New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Ruta", Fila("Ruta_Grafico")), New SqlClient.SqlParameter("@Lin1", Fila("Desc_Graf_Lin1")),
                        New SqlClient.SqlParameter("@Lin2", Fila("Desc_Graf_Lin2")), New SqlClient.SqlParameter("@Lin3", Fila("Desc_Graf_Lin3")), New SqlClient.SqlParameter("@Codigo", Fila("Codigo"))})
                ' The flag is cleared as soon as its row is written. If a later UPDATE throws, the
                ' earlier rows are saved and unflagged while the remaining rows stay flagged.
                Fila("Modificado") = False
            Next
        End Using
        ' Reached only when every UPDATE succeeded, and marks all rows as unchanged.
        DtTablaGraficos.AcceptChanges()
    End Sub

#End Region

End Class
