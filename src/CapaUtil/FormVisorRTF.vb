' Read-only viewer that shows a file, an RTF string or plain text in one RichTextBox, using the
' same form for each. MostrarDocumento loads files and remembers the file name for printing.
' MostrarContenidoRTF can switch the footer to Aceptar/Rechazar mode and returns Respuesta, which
' the button handlers set before closing. ConfigurarBotones decides which footer buttons exist,
' and the KeyDown handler relies on that to route Escape. Empty content or a missing file shows
' nothing.
Imports Traducs

Public Class FormVisorRTF
    Inherits FormBaseVisualConPie
    ''' <summary>
    ''' Set only by MostrarDocumento, and only when the file exists; it is the name passed to
    ''' RTF.Imprimir.
    ''' </summary>
    Private mNombreFichero As String
    ''' <summary>
    ''' Reset to False on each MostrarContenidoRTF call. Aceptar and Salir set it True, Rechazar sets it False.
    ''' </summary>
    Private Respuesta As Boolean

    Public Sub New()
        Me.InitializeComponent()
        TraducirFormulario()
        ClsAutoScale.escalaForm(Me)
    End Sub

    Public Overloads Sub MostrarDocumentoTXT(ByVal NombreFichero As String, ByVal Titulo As String)
        Me.Text = Titulo
        Me.MostrarDocumento(NombreFichero, RichTextBoxStreamType.PlainText)
    End Sub

    Public Overloads Sub MostrarDocumento(ByVal NombreFichero As String, ByVal Tipo As RichTextBoxStreamType)

        ' Cleared before the existence check, so a missing file leaves no name behind and shows no
        ' form or message.
        mNombreFichero = ""
        ConfigurarBotones(False)

        If My.Computer.FileSystem.FileExists(NombreFichero) Then
            mNombreFichero = NombreFichero
            Try
                Me.RTF.Clear()
                Me.RTF.LoadFile(NombreFichero, Tipo)

                zInterCU.MostrarFormulario(Me, Nothing)
            Catch ex As Exception
                ' Loading errors are reported with the file name inserted into the translated
                ' text, and the form is not shown.
                zInterCU.MessageBoxRENVEREL(String.Format(Traduc(7439), NombreFichero), zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
            End Try

        End If

    End Sub
    Public Function MostrarContenidoRTF(ByVal ContenidoDocumento As String, ByVal Titulo As String, Optional ByVal AceptarRechazar As Boolean = False) As Boolean

        Me.Text = Titulo

        ' Empty content returns False at once, with no buttons changed and nothing displayed.
        If ContenidoDocumento = "" Then
            Return False
        End If

        ConfigurarBotones(AceptarRechazar)
        ' Reset so that closing the window without any footer button reports False.
        Respuesta = False

        Try

            Me.RTF.Clear()
            Me.RTF.Rtf = ContenidoDocumento

            zInterCU.MostrarFormulario(Me, Nothing)
        Catch ex As Exception
            zInterCU.MessageBoxRENVEREL(Traduc(7440), zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
        End Try
        Return Respuesta
    End Function

    Public Sub MostrarContenidoListaTXT(ByVal ListaContenido As List(Of String), ByVal Titulo As String)
        ' Items are joined with CRLF. An empty list gives an empty string, which
        ' MostrarContenidoTXT ignores.
        Me.MostrarContenidoTXT(String.Join(vbCrLf, ListaContenido.ToArray), Titulo)
    End Sub

    Public Sub MostrarContenidoTXT(ByVal ContenidoDocumento As String, ByVal Titulo As String)

        Me.Text = Titulo

        ' Empty text still changes the title but does not show the form.
        If ContenidoDocumento <> "" Then
            ConfigurarBotones(False)
            Me.RTF.Clear()

            Try

                Me.RTF.Text = ContenidoDocumento
                zInterCU.MostrarFormulario(Me, Nothing)
            Catch ex As Exception
                zInterCU.MessageBoxRENVEREL(Traduc(7440), zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
            End Try
        End If

    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Respuesta = True
        Me.Close()
    End Sub

    Private Sub btnRechazar_Click(sender As Object, e As EventArgs) Handles btnRechazar.Click
        Respuesta = False
        Me.Close()
    End Sub


    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Respuesta = True

        Me.Close()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Me.RTF.Imprimir(mNombreFichero)
    End Sub

    Private Sub ConfigurarBotones(ByVal AceptarRechazar As Boolean)
        btnSalir.Visible = Not AceptarRechazar
        ' Salir takes Aceptar's position because the two are never visible at the same time.
        btnSalir.Left = btnAceptar.Left
        btnAceptar.Visible = AceptarRechazar
        btnRechazar.Visible = AceptarRechazar
    End Sub


    Private Sub FormVisorRTF_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' In accept/reject mode Salir is hidden, so the key acts as Rechazar and the result is
        ' False.
        If e.KeyCode = Keys.Escape OrElse (e.KeyCode = Keys.F4 AndAlso e.Alt) Then
            e.Handled = True
            If Me.btnSalir.Visible Then
                btnSalir_Click(sender, e)
            Else
                btnRechazar_Click(sender, e)
            End If
        End If
    End Sub

    Protected Overridable Sub TraducirFormulario()
        Me.btnImprimir.Text = Traduc(837)        'Imprimir
        Me.btnSalir.Text = Traduc(608)          'Salir
        Me.btnAceptar.Text = Traduc(575)        'Aceptar
        Me.btnRechazar.Text = Traduc(15110)     'Rechazar
        ' This title only lasts until a Mostrar method replaces it with its Titulo argument.
        Me.Text = PrimeraEnMayusculas(Traduc(7495))        'Visualizador de documentos
    End Sub

    Private Sub FormVisorRTF_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' ReadOnly is applied once the form is shown, after the content has already been loaded.
        RTF.ReadOnly = True
    End Sub
End Class
