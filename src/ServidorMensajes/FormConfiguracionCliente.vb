' Lets the user view and change the messaging client's connection settings: local id, server IP
' and port. On load it closes straight away if a server configuration already exists. Otherwise it
' loads the existing client configuration or creates an empty one, and remembers the initial
' values it shows. Saving does nothing when those values are unchanged; otherwise it validates
' them, asks for confirmation, stores them through the configuration object and restarts the
' messaging manager as a client.
Imports Traducs.Traducs
Imports CapaUtil
Imports CapaUtil.zmsgbox
Imports System.Data.OleDb
Imports ServidorMensajes.ClsConfiguracionSM

Public Class FormConfiguracionCliente
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Initial values as text, filled in OnLoad. They stay empty when no client configuration
    ''' exists yet, and btn_grabar_Click compares the trimmed textboxes against them to detect that
    ''' nothing changed.
    ''' </summary>
    Private mIPinicial As String = ""
    Private mPuertoInicial As String = ""
    Private mIdLocalInicial As String = ""
    ''' <summary>
    ''' Created or loaded in OnLoad and used later by both saving and deleting.
    ''' </summary>
    Private mConfig As ClsConfiguracionSM

    Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
        MyBase.OnKeyUp(e)
        ' Enter moves focus to the next tab stop, wrapping from the last control back to the
        ' first.
        If e.KeyData = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

    Protected Overrides Sub OnLoad(e As System.EventArgs)
        Me.Icon = My.Resources.iconosmconectado

        MyBase.OnLoad(e)

        mIPinicial = ""
        mPuertoInicial = ""

        mIdLocalInicial = ""
        Try
            ' comprueba el tipo de servidor
            If (ClsConfiguracionSM.ObtenerConfiguracionExistente(enumTipoMensajeria.Servidor) IsNot Nothing) Then
                zInterCU.MessageBoxOk(Traduc(14464), zMsgBox.EstiloBasico.Informativo, 0, False)
                Me.Close()
            Else
                mConfig = ClsConfiguracionSM.ObtenerConfiguracionExistente(ClsConfiguracionSM.enumTipoMensajeria.Cliente)
                If mConfig Is Nothing Then
                    mConfig = New ClsConfiguracionSM(ClsConfiguracionSM.enumTipoMensajeria.Cliente)
                Else
                    ' The address and port are stored as strings so they can be compared directly
                    ' with the textbox text when saving.
                    mIPinicial = mConfig.IpEP.Address.ToString
                    mPuertoInicial = mConfig.IpEP.Port.ToString
                    mIdLocalInicial = mConfig.IdLocal
                End If
                Me.Txt_IdLocal.Text = mIdLocalInicial
                Me.txt_ip.Text = mIPinicial
                Me.txt_puerto.Text = mPuertoInicial
            End If

        Catch ex As Exception
            zInterCU.MessageBoxOk(Traduc(5263) & ex.Message, zMsgBox.EstiloBasico.Informativo, 0, False)
            Me.Close()
        End Try

        TraducirFormulario()
    End Sub

    Private Sub btn_grabar_Click(sender As Object, e As EventArgs) Handles btn_grabar.Click
        Dim nuevoPuerto As Integer
        ' With no changes the dialog returns Cancel and closes without writing anything.
        If mIPinicial = txt_ip.Text.Trim AndAlso txt_puerto.Text.Trim = mPuertoInicial AndAlso Txt_IdLocal.Text.Trim = mIdLocalInicial Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Else
            Try
                If Txt_IdLocal.Text.Trim = "" Then
                    zInterCU.MessageBoxOk(Traduc(15823), zMsgBox.EstiloBasico.Informativo, 0, False)
                    Exit Sub
                End If
                ' verificamos el formato de la IP
                If Not System.Text.RegularExpressions.Regex.IsMatch(txt_ip.Text.Trim, "^(?:[0-9]{1,3}\.){3}[0-9]{1,3}$") Then
                    zInterCU.MessageBoxOk(Traduc(15824), zMsgBox.EstiloBasico.Informativo, 0, False)
                    Exit Sub
                End If

                ' verificamos que el puerto es correcto
                If Not Integer.TryParse(txt_puerto.Text.Trim, nuevoPuerto) OrElse nuevoPuerto < 1025 OrElse nuevoPuerto > 64000 Then
                    zInterCU.MessageBoxOk(Traduc(15825), zMsgBox.EstiloBasico.Informativo, 0, False)
                    Exit Sub
                End If

                If zInterCU.MessageBoxQuestion(Traduc(5262), MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Informativo, 0, False) <> DialogResult.Yes Then
                    'desistimos
                    Exit Sub
                End If

                If Not mConfig.GuardarConfiguracion(Txt_IdLocal.Text.Trim, txt_ip.Text.Trim, txt_puerto.Text.Trim) Then
                    zInterCU.MessageBoxOk(Traduc(14478), zMsgBox.EstiloBasico.Informativo, 0, False)
                    Exit Sub
                End If

                ' The manager is closed first and then started again as a client, so the saved
                ' settings take effect.
                ClsGestorMensajeria.Cerrar()
                ClsGestorMensajeria.IniciarCliente()

                ' Validation failures and errors leave through Exit Sub and keep the form open;
                ' only success and the no-change path reach Close.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Catch ex As Exception
                zInterCU.MessageBoxOk(Traduc(5263) & ex.Message, zMsgBox.EstiloBasico.Informativo, 0, False)
                Exit Sub
            End Try
        End If

        Me.Close()
    End Sub

    Private Sub ButtonBorrar_Click(sender As Object, e As EventArgs) Handles ButtonBorrar.Click
        If zInterCU.MessageBoxQuestion(Traduc(14465), MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Informativo, 0, False) <> DialogResult.Yes Then
            'desistimos
            Exit Sub
        End If

        ' The configuration is deleted only after the user confirms.
        mConfig.BorrarConfiguracion()

        Me.Close()
    End Sub

    Private Sub ButtonSalir_Click(sender As Object, e As EventArgs) Handles ButtonSalir.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Captions come from the translation table by numeric id and are applied after loading.
    ''' </summary>
    Private Sub TraducirFormulario()
        btn_grabar.Text = Traduc(575)       'ACEPTAR
        ButtonBorrar.Text = Traduc(876)
        ButtonSalir.Text = Traduc(577)      'Cancelar
        Label4.Text = Traduc(12102)         ' Ip Servidor
        Label1.Text = Traduc(14440)         ' nombre en conversación
        gp_conex.Text = Traduc(2215)        ' Parametros de Conexión
        Label3.Text = Traduc(2216)          ' puerto
        Me.Text = Traduc(14463)     'Configuración Cliente de Mensajería
    End Sub

    Private Sub Ayuda_Click(sender As Object, e As EventArgs) Handles Ayuda.Click
        zClsAyuda.Mostrar(721)
    End Sub
End Class
