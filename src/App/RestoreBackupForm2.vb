' Restores a security database backup from a Windows form. The user can pick a backup file to fill
' the path box. The restore button then runs the restore routine over the transactions connection
' and writes the same footer text to the process label whatever the outcome. On success the form
' resets the backup cycle counters, informs the user and closes. On failure it only shows the
' failure message and stays open.
Option Strict Off
Option Explicit On

Imports System.IO
Imports Microsoft.Win32
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatos
Imports CapaComunicacionesEntornoSql
Imports Perifericos
Imports CapaProcesos

Public Class RestoreBackupForm2
    Inherits CapaUtil.FormBaseVisualConPie

    Private estadoFormulario As Boolean

    Private Sub FormCopiaSegRestoreBdpSecurity_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Para capturar el Esc y que no cierre el formulario
        If e.KeyValue = Keys.Escape Then e.Handled = True
    End Sub

    Private Sub btn_directorio_Click(sender As Object, e As EventArgs) Handles BrowseDirectoryButton.Click
        If Me.BackupFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            ' The text box gets the chosen file's parent directory, run through NProveedor, with
            ' the backup-folder constant appended, not the file name itself.
            Dim ruta As String = CapaUtil.UtilidadesCadena.NProveedor(System.IO.Directory.GetParent(Me.BackupFileDialog.FileName))
            Dim readValue As String

            readValue = ruta + CapaRecursos.ConstantesRegistro.NOMBRE_DIR_COPIAS

            Me.PathTextBox.Text = readValue
        End If
    End Sub

    Private Sub btn_back_Click(sender As System.Object, e As System.EventArgs) Handles RestoreButton.Click
        ' The three footer strings come from the bottom panel with fixed numeric arguments and are
        ' joined in this order for the label.
        Dim pasos As String = CapaUtil.FactoriaFormasPie.NewRichText(PanelPie, 20, 27)
        Dim azul As String = CapaUtil.FactoriaFormasPie.NewRichText(PanelPie, 2, 75, 12)
        Dim recuperado As String = CapaUtil.FactoriaFormasPie.NewRichText(PanelPie, 2, 78, 6)
        Dim respuesta As Boolean
        respuesta = FormsUtilidades.ConfiguracionBDP.RestaurarCopiaSeguridadBDP(BrabeRo.VariablesGlobales.gCnTransacciones)


        If respuesta = True Then
            ProcessLabel.Text = pasos + azul + recuperado


            ' Counters are reset only after a successful restore, and before the message, so they
            ' are already updated when the form closes.
            RestaurarcontadoresCopias(BrabeRo.VariablesGlobales.gBDPSecurity)
            Call CapaUtil.MensajesUsuario.InformarUsuario(Me, CapaRecursos.MensajesRecursos.InformeRestauraIniCorrecto)



            Me.Close()


        Else
            ProcessLabel.Text = pasos + azul + recuperado


            Call CapaUtil.MensajesUsuario.InformarUsuario(Me, CapaRecursos.MensajesRecursos.InformeRestauraNoCorrecto)
        End If


    End Sub


    ''' <summary>
    ''' Reads the highest counter for the given database and sets both cycle entries to one past it,
    ''' dated today as dd/MM/yyyy. For example, a maximum of 7 writes "8" to both A1 and R1.
    ''' </summary>
    Private Sub RestaurarcontadoresCopias(ByVal bdp As String)
        Dim maximo As Integer
        Dim maximo_cliente As Integer
        Dim maximo_servidor As Integer
        Dim ultima_fecha_servidor As String
        Dim ultima_fecha_cliente As String


        ultima_fecha_servidor = Format(Now, "dd/MM/yyyy")
        ultima_fecha_cliente = Format(Now, "dd/MM/yyyy")

        maximo = CapaDatos.Varios_Admin.FuncionesMantGestion.MAX_CONT_COPIAS(bdp, BrabeRo.VariablesGlobales.gCnAdmin)

        maximo_cliente = maximo + 1
        maximo_servidor = maximo + 1

        'MODIFICAMOS EL NUMERO A DE A1
        CapaDatos.Varios_Admin.FuncionesMantGestion.UPDATESciclosBbDDCopSeg(BrabeRo.VariablesGlobales.gBDPSecurity, "A1", CStr(maximo_cliente), ultima_fecha_cliente, BrabeRo.VariablesGlobales.gCnAdmin)
        'MODIFICAMOS EL NUMERO A DE R1
        CapaDatos.Varios_Admin.FuncionesMantGestion.UPDATESciclosBbDDCopSeg(BrabeRo.VariablesGlobales.gBDPSecurity, "R1", CStr(maximo_servidor), ultima_fecha_servidor, BrabeRo.VariablesGlobales.gCnAdmin)

    End Sub

    Private Sub btn_salir_Click(sender As System.Object, e As System.EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

    Private Sub AYUDA_Click(sender As System.Object, e As System.EventArgs) Handles HelpButton.Click
        ' Opens the help page at this form's help path.
        CapaUtil.FormBase.MostrarAYUDA(Me.RutaAyudaHTML)
    End Sub
End Class
