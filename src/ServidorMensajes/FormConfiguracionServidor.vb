' Lets an authorised user set the IP and port of the message server configuration and choose
' whether the program starts with Windows through the machine-wide Run registry key. On load it
' asks for a numeric password, offers to delete any client configuration (only one kind may exist
' per PC), then loads the existing server configuration or creates a new one and records its
' starting IP and port. Saving compares the fields with those starting values, validates them,
' stores them through ClsConfiguracionSM, then applies any change to the startup checkbox. The
' registry key is opened in OnLoad and stays open until OnFormClosed.
Imports System.Windows.Forms
Imports CapaUtil
Imports Microsoft.Win32
Imports Traducs.Traducs
Imports System.Text.RegularExpressions

Public Class FormConfiguracionServidor
    Inherits FormBaseVisualConPie

    'los valores iniciales si hay ya configuración
    Dim mIPinicial As String
    Dim mPuertoInicial As String

    Private Const keyName As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
    Private Const nombreValor As String = "ServidorDeMensajesRENVEREL"
    ''' <summary>
    ''' Written by the save button without reopening. It is closed in OnFormClosed.
    ''' </summary>
    Dim claveRegistry As RegistryKey
    ''' <summary>
    ''' The startup state read at load; the registry is written only when the checkbox differs from
    ''' it.
    ''' </summary>
    Dim ValorInicialEjecutarAlInicio As Boolean

    Dim mConfig As ClsConfiguracionSM
    Dim mConfigClienteBorrada As Boolean

    Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
        If claveRegistry IsNot Nothing Then
            claveRegistry.Close()
            claveRegistry = Nothing
        End If
        ' The caller sees OK when the client setup was removed.
        If mConfigClienteBorrada Then
            Me.DialogResult = DialogResult.OK
        End If
        MyBase.OnFormClosed(e)
    End Sub

    ''' <summary>
    ''' Passes the form itself with forward set to False, so the search runs backwards through tab
    ''' stops and wraps around.
    ''' </summary>
    Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
        MyBase.OnKeyUp(e)
        If e.KeyData = Keys.Enter Then
            SelectNextControl(Me, False, True, True, True)
        End If
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        Me.Icon = My.Resources.iconosmconectado

        MyBase.OnLoad(e)

        'los valores iniciales si hay ya configuración
        mIPinicial = ""
        mPuertoInicial = ""

        'siempre pedir un password para saber que la pone es allguien autorizado
        Dim clave As String = ""
        Dim bCancelado As Boolean = False
        ' Cancelling or entering a wrong value shows a message and closes the form before any
        ' configuration is read.
        zInterCU.TecladoNumericoContrasenya(clave, bCancelado, "", Traduc(14480), True, Traduc(14481), "*"c, Nothing)
        If bCancelado = True Or clave <> "17520" Then
            zInterCU.MessageBoxOk(Traduc(10283), MessageBoxIcon.Hand)
            Me.Close()
            Exit Sub
        End If

        'si hay una configuración de cliente hay que borrarla: Solo puede haber una por PC
        Try
            Dim ConfigCliente As ClsConfiguracionSM = ClsConfiguracionSM.ObtenerConfiguracionExistente(ClsConfiguracionSM.enumTipoMensajeria.Cliente)
            If ConfigCliente IsNot Nothing Then
                If zInterCU.MessageBoxQuestion(Traduc(14479), MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                    Me.Close()
                    Exit Sub
                End If
                ConfigCliente.BorrarConfiguracion()
                ' Remembers the removal so the form closes as OK and the caller sees it.
                mConfigClienteBorrada = True
            End If

            ' Yields Nothing when no server configuration is stored; the new object is not saved
            ' until the save button succeeds.
            mConfig = ClsConfiguracionSM.ObtenerConfiguracionExistente(ClsConfiguracionSM.enumTipoMensajeria.Servidor)

            If mConfig Is Nothing Then
                mConfig = New ClsConfiguracionSM(ClsConfiguracionSM.enumTipoMensajeria.Servidor)
            Else
                mIPinicial = mConfig.IpEP.Address.ToString()
                mPuertoInicial = mConfig.IpEP.Port.ToString
            End If

            txt_ip.Text = mIPinicial
            txt_puerto.Text = mPuertoInicial

        Catch ex As Exception
            zInterCU.MessageBoxOk(ex.Message)
            Me.Close()
            Exit Sub
        End Try

        ' 'Ejecutar al iniciar Windows'

        CheckBoxEjecutarAlInicio.Enabled = False
        Try
            ' Opening this key for writing under LocalMachine needs administrator rights. A denied
            ' permission leaves the checkbox disabled; the form is still translated.
            claveRegistry = Registry.LocalMachine.OpenSubKey(keyName, True)

            ' Only the presence of the value is checked, not the path it holds.
            CheckBoxEjecutarAlInicio.Checked = (claveRegistry.GetValue(nombreValor) IsNot Nothing)

            ValorInicialEjecutarAlInicio = CheckBoxEjecutarAlInicio.Checked

            CheckBoxEjecutarAlInicio.Enabled = True

        Catch ex As System.Security.SecurityException
            'Se ha denegado el permiso
            TraducirFormulario()
            Exit Sub
        End Try

        TraducirFormulario()
    End Sub

    Private Sub btn_grabar_Click(sender As Object, e As EventArgs) Handles btn_grabar.Click
        If mIPinicial = txt_ip.Text.Trim AndAlso txt_puerto.Text.Trim = mPuertoInicial Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Else
            Try
                If Not Regex.IsMatch(txt_ip.Text.Trim, "^(?:[0-9]{1,3}\.){3}[0-9]{1,3}$") Then
                    zInterCU.MessageBoxOk("IP incorrecta. inserte una IP del tipo 'XXX.XXX.XXX.XXX'")
                    Exit Sub
                End If

                Dim Puerto As Integer
                ' The bounds are inclusive, so "1025" and "64000" pass while "1024" fails.
                If Not Integer.TryParse(txt_puerto.Text.Trim, Puerto) OrElse Puerto < 1025 OrElse Puerto > 64000 Then
                    zInterCU.MessageBoxOk("Puerto incorrecto. Debe ser un número entre 1025 y 64000")
                    Exit Sub
                End If

                If zInterCU.MessageBoxQuestion(Traduc(5262), MessageBoxDefaultButton.Button1) <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If

                ' A False result shows a message and keeps the form open, skipping the startup
                ' step.
                If Not mConfig.GuardarConfiguracion("Admin", txt_ip.Text.Trim, txt_puerto.Text.Trim) Then
                    zInterCU.MessageBoxOk(Traduc(14478))
                    Exit Sub
                End If

                Me.DialogResult = Windows.Forms.DialogResult.OK
            Catch ex As Exception
                zInterCU.MessageBoxOk(Traduc(5263) & ex.Message)
                Exit Sub
            End Try

        End If

        ' Any early Exit Sub above also skips this step.
        If CheckBoxEjecutarAlInicio.Enabled AndAlso CheckBoxEjecutarAlInicio.Checked <> ValorInicialEjecutarAlInicio Then
            Try
                If CheckBoxEjecutarAlInicio.Checked Then
                    ' The value holds the full path of the running executable, built from its
                    ' folder and assembly name.
                    claveRegistry.SetValue(nombreValor, My.Application.Info.DirectoryPath & "\" & My.Application.Info.AssemblyName & ".exe", RegistryValueKind.String)
                Else
                    ' A failure here, as with the write above, is reported and the form still
                    ' closes.
                    claveRegistry.DeleteValue(nombreValor)
                End If
            Catch ex As Exception
                zInterCU.MessageBoxOk(Traduc(14439))
            End Try

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The form closes as OK only if a client configuration was also deleted at load.
    ''' </summary>
    Private Sub ButtonBorrar_Click(sender As Object, e As EventArgs) Handles ButtonBorrar.Click
        If zInterCU.MessageBoxQuestion(Traduc(14465), MessageBoxDefaultButton.Button1) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        mConfig.BorrarConfiguracion()
        Me.Close()
    End Sub

    Private Sub ButtonSalir_Click(sender As Object, e As EventArgs) Handles ButtonSalir.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Also called on the denied-permission path so the form is translated either way.
    ''' </summary>
    Protected Sub TraducirFormulario()
        'botones de pie y titulo
        btn_grabar.Text = Traduc(575)
        ButtonSalir.Text = Traduc(577)
        ButtonBorrar.Text = Traduc(876)


        Label4.Text = Traduc(12102)
        CheckBoxEjecutarAlInicio.Text = Traduc(14438)

        gp_conex.Text = Traduc(2215)
        Label3.Text = Traduc(2216)
        Me.Text = Traduc(2217)
    End Sub
End Class
