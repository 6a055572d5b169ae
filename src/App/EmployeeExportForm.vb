' A Windows form that takes two employee numbers and a destination folder. On load it shows a wait
' cursor and hides the sending label. On the first Shown event it applies footer colours, points
' both employee searches at the employees table, restores the cursor and prefills both numbers
' with the connected employee. The path button copies the folder dialog's selection into the path
' label.
Imports System.Data.SqlClient

Imports CapaUtil
Imports CapaDatos
Imports CapaRecursos


Public Class EmployeeExportForm

    Private Sub oColoresPaleta() Handles Me.CambioColoresPaletaEstandar
        ExportButton.ForeColor = cg.FormPie_Celda_ForeColor : HelpButton.ForeColor = cg.FormPie_Celda_ForeColor : ExitButton.ForeColor = cg.FormPie_Celda_ForeColor
    End Sub

    Private Sub fr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This wait cursor is reset only inside the first Shown pass, so loading and setup both
        ' appear busy.
        Me.Cursor = Cursors.WaitCursor
        If cg.ColocarImagenesForm Then Me.BackgroundImage = My.Resources.imgFondoCapital
        SendingLabel.Visible = False
    End Sub

    Private Sub fr_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyClass.Shown
        ' The guard makes the colours, search tables and defaults apply once rather than on every
        ' Shown event.
        If zPrimerShown(Me) Then
            oColoresPaleta()
            EmployeeSearch1.Cfg02_TablaSQL = Tablas.Empleados
            EmployeeSearch2.Cfg02_TablaSQL = Tablas.Empleados
            zDocusatInicializar()

            Me.Cursor = Cursors.Default
            If cg.EmpleadoConectado > 0 Then
                EmployeeNumeric1.Value = cg.EmpleadoConectado
                EmployeeNumeric2.Value = cg.EmpleadoConectado
            Else
                EmployeeNumeric1.Focus()
            End If


        End If


    End Sub

#Region "TRATAMIENTO BOTONES"

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExportButton.Click


    End Sub

#End Region

#Region " SWITCH ENTER CON FOCUS "

    Dim ClsFC As New zClsFoco
    Private Sub EnterComoTab(ByVal sender As Object, ByVal e As System.EventArgs)
        ClsFC.AplicarFoco(sender)
    End Sub

#End Region

#Region "VALIDACIONES Y AYUDA"

    Private Sub Me_Help_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyClass.HelpRequested
        MostrarAyuda(Me, sender)
    End Sub

#End Region

#Region "SUBRUTINAS, FUNCIONES, ..."


#End Region

#Region "FUNCIONES AUXILIARES"

    Private Sub RutaBoton1_Click(sender As Object, e As EventArgs) Handles PathButton.Click

        ' The dialog result is not checked, so cancelling copies the unchanged SelectedPath into
        ' the label.
        FolderDialog.ShowDialog()
        PathLabel.Text = FolderDialog.SelectedPath
    End Sub
#End Region

End Class
