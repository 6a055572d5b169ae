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
    Private WithEvents DtTablaGraficos As CapaDatosProcesos.DsEntradaMasivaArticulos.ArticulosGraficosDataTable
    Dim Fila As UltraGridRow

    Private Sub FormModifGraficosPLUS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "Asignación de Gráficos"


        ItemList.DisplayMember = "descripcion"

        NewPlu.Codigo = "12"
    End Sub
    Private Sub Carga_Gestion() Handles MyBase.Load
        Dim ConDatosGestion As Boolean = DeptDataSet.Preparar_Datos_Gestion()

        DtTablaGraficos = ArticlesDataSet.Tables("ArticulosGraficos")
        ' Marks the loaded rows as unchanged, so later change tracking on the table only sees the
        ' user's edits.
        ArticlesDataSet.AcceptChanges()


    End Sub

    Private Sub OptGraficosPLUS_SelectionChanged(sender As Object, e As EventArgs)
        ModificacionGraficos()
    End Sub
    Private Sub ModificacionGraficos()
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
        ' ModeOptions values come from the designer: 1 is "Departamentos", 2 is "Artículos". Value
        ' 1 hides the range box, list and new-image preview.
        GroupBox4.Visible = Not ModeOptions.Value = 1
        AssignPluButton.Visible = False
        ClearPluButton.Visible = Not ModeOptions.Value = 1
        ItemList.Visible = Not ModeOptions.Value = 1
        Label1.Visible = Not ModeOptions.Value = 1

        NewPlu.Visible = Not ModeOptions.Value = 1

        If IIf(ModeOptions.Value Is Nothing, "", ModeOptions.Value) = 1 Then 'borrar

            ArticlesGrid.Top = 155
            ArticlesGrid.Height = 486
            Label5.Visible = GroupBox4.Visible
            ' The header label sits 30 pixels above the grid: with the grid top at 155, the label
            ' top is 125.
            Label5.Top = ArticlesGrid.Top - 30

            ' Only a Yes answer runs the full clear; No leaves every assignment as it is.
            If MessageBox.Show("¿Desea borrar todos los artículos asignados a los gráficos PLUS?", "Avisos GDI+", MessageBoxButtons.YesNo) = vbYes Then
                Preparar_Borrar_Todo_PLUS()
            End If

            ' Mode 1 is a one-shot action. Whatever the answer to the prompt, the option is set
            ' back to 2 so the form continues in article mode.
            ModeOptions.Value = 2

        Else
            Foot_Boton(categoria_Si, True)
            ArticlesGrid.Top = 4
            ArticlesGrid.Height = 637
            Label5.Visible = False
        End If
        ' The grid stays hidden until a mode is chosen; a Nothing value means no option is
        ' selected.
        ArticlesGrid.Visible = ModeOptions.Value IsNot Nothing
    End Sub

    Private Sub LBCodigo_SelectedIndexChanged(sender As Object, e As EventArgs)
        Cargar_LB()
        Preparar_Ventana()
    End Sub

    Private Sub BtnCargar_Click(sender As Object, e As EventArgs) Handles LoadButton.Click
        Cargar_UG(True)
        Preparar_Ventana()
    End Sub

    Private Sub Preparar_Ventana()
        AssignPluButton.Visible = False
        ClearPluButton.Visible = False
    End Sub

    Private Sub BtnAsignarPLU_Click(sender As Object, e As EventArgs)
        Asignar_PLU_a_Articulos()

    End Sub
    Private Sub Cerrando(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ArticlesDataSet.Tables("ArticulosGraficos").Clear()

    End Sub

    Private Sub BtnBorrarPLU_Click(sender As Object, e As EventArgs)

        Preparar_Borrar_PLU_de_Articulos()
    End Sub

#End Region

#Region " Boton Ayuda "

    Private Sub btn_ayuda_ClickFoco(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        Ayudar()
    End Sub

    Private Sub Ayudar()
        ' The help topic is looked up by Me.Name, which the designer sets to
        ' "FormModifGraficosPLUS", not by the class name.
        Clase_Manuales.Mostrar_Ayuda(Application.StartupPath, Me.Name)

    End Sub

#End Region

#Region " Boton Borrar Pantalla "

    Private Sub btn_borrar_pantalla_ClickFoco(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearScreenButton.Click
        If MessageBox.Show(Traduccion(Tr_Permiso_Plataformas.mens_wrn) _
                         , aviso, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
        End If
    End Sub
#End Region

#Region " Boton Actualizar "


    Private Sub btn_actualizar_ClickFoco(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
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
        Close()
    End Sub

#End Region

End Class
