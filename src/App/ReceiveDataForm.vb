' Lets the user pick a folder, which defaults to AvFichExec under the application directory, and
' check that it exists. It then passes the work to a communications handler, giving this form as
' the handler's log sink. On Load, a background thread creates the message list and clears the
' label, so the list must exist before a read starts. Reading runs only when the drives checkbox
' is ticked. Afterwards, one closing line reports whether the origin folder exists. Messages are
' kept both in a string list and appended to the label text.
Imports CapaDatos
Imports CapaDatos_Stocks
Imports System.IO
Imports ControlFiscal

Public Class ReceiveDataForm
    Implements CapaUtil.ILog

    'Label Log
    Private log As List(Of String)

#Region "Eventos Form"

    Private Sub Recuperar_Datos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MyBase.HelpButton = False

        'Log
        Dim t As New System.Threading.Thread(AddressOf InicializarLog)
        t.Start()


        'Asignamos la ruta de recuperacion automaticamente
        Me.OriginPathEditor.Text = My.Application.Info.DirectoryPath & "\AvFichExec\"

        ' The log panel stays hidden until a read starts.
        LogPanel.Hide()

    End Sub

    Private Sub btn_ruta_Click(sender As Object, e As EventArgs) Handles BrowseButton.Click
        ObtenerRuta()

    End Sub

    Private Sub btn_leer_datos_Click(sender As Object, e As EventArgs) Handles ReadDataButton.Click
        LeerDatos()
    End Sub

#End Region

#Region "Procesamos"


    Private Sub LeerDatos()
        Try

            Dim todook As Boolean = False
            Dim sRutaOrigen As String = ""

            If Me.DrivesCheckBox.Checked = True Then
                sRutaOrigen = Me.OriginPathEditor.Text
                todook = ValidarRutaOrigen(sRutaOrigen)


                If todook Then
                    LogPanel.Show()
                    ' Clears the list only. The label keeps text from earlier runs, because
                    ' ActualizarLog appends to it.
                    log.Clear()

                    Me.Cursor = Cursors.WaitCursor

                    '*** Ejecutamos--------------------------------------------
                    ActualizarLog("RECIBIR DATOS COMUNICACIONES", enuLog.INICIO)
                    ActualizarLog("Estamos recuperando los datos de las comunicaciones.", enuLog.EJECUCION)
                    ActualizarLog("Procesando los datos...", enuLog.EJECUCION)


                    ProcesarUnidades()

                End If


            End If

            If todook Then

                ' The list is emptied again after processing, so it holds only the closing lines,
                ' while the label still accumulates everything.
                log.Clear()
                ActualizarLog("RECIBIR DATOS COMUNICACIONES", enuLog.EJECUCION)
                Me.Cursor = Cursors.Default

                'Comprobamos que existe ruta
                Dim oDir As New System.IO.DirectoryInfo(sRutaOrigen)

                If oDir.Exists Then
                    ActualizarLog("Comunicaciones recuperadas correctamente.", enuLog.INFO)
                Else
                    ActualizarLog("NO SE HA PODIDO ACCEDER A LAS COMUNICACIONES.", enuLog.ERROR)
                End If

            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CapaUtil.zInterCU.MessageBoxOk(ex.Message, MessageBoxIcon.Warning, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
        End Try
    End Sub


    ''' <summary>
    ''' The handler gets the executable name and this form as its ILog, so its progress comes back
    ''' through AnyadirMensaje. Its missing-file text is the same string LeerDatos shows when the
    ''' folder is gone.
    ''' </summary>
    Private Sub ProcesarUnidades()
        Try

            Dim archivo As String = "UTILCOM.EXE"

            Dim c As CapaDatosProcesos.ClsManejadorComunicaciones = New CapaDatosProcesos.ClsManejadorComunicaciones
            c.ErrorArchivoNoExistente = "NO SE HA PODIDO ACCEDER A LAS COMUNICACIONES."

            c.ProcesarUnidades(archivo, Me)

        Catch ex As Exception
            ' Passes the exception up to LeerDatos, which shows its message.
            Throw
        End Try
    End Sub

#End Region

#Region "Funciones"

    Private Sub ObtenerRuta()
        Try
            ' Any dialog result other than Cancel copies the chosen folder into the editor.
            If FolderDialog.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                Me.OriginPathEditor.Text = Me.FolderDialog.SelectedPath
            End If

        Catch ex As Exception
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' Returns False and shows a warning for a blank or whitespace-only path, or for a folder that
    ''' doesn't exist. An exception raised while checking, such as from a malformed path, also gives
    ''' False along with its message.
    ''' </summary>
    Private Function ValidarRutaOrigen(ByVal vsRuta As String) As Boolean
        Dim resultado As Boolean = True

        Try
            If Trim(vsRuta) = Nothing Then
                CapaUtil.zInterCU.MessageBoxOk("No ha indicado ninguna ruta para recuperar los datos de las comunicaciones.", MessageBoxIcon.Warning, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                resultado = False
            End If

            ' The existence check runs only once the blank check has passed.
            If resultado = True Then
                Dim oDir As DirectoryInfo = New DirectoryInfo(vsRuta)
                If oDir.Exists = False Then
                    CapaUtil.zInterCU.MessageBoxOk("La ruta indicada para recuperar los datos de las comunicaciones No ha sido localizada.", MessageBoxIcon.Warning, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    resultado = False
                End If
            End If

        Catch ex As Exception
            CapaUtil.zInterCU.MessageBoxOk("Error al validar la ruta de recuperación de datos de las comunicaciones:" & vbCrLf & ex.Message, MessageBoxIcon.Warning, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Return False
        End Try

        Return resultado
    End Function


#End Region

#Region "Log"

    Public Sub InicializarLog() Implements CapaUtil.ILog.Activar
        log = New List(Of String)
        If Me.ProcessingLabel.InvokeRequired Then
            Me.ProcessingLabel.BeginInvoke(New Action(Sub() Me.ProcessingLabel.Text = ""))
        Else
            Me.ProcessingLabel.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' INFO adds one entry, and every other type adds an empty line first to separate sections. For
    ''' example, INICIO "A" followed by INFO "B" leaves the list as "", "A", "B". Each message is
    ''' also appended to the label after a line break.
    ''' </summary>
    Public Sub ActualizarLog(mensaje As String, tipo As enuLog)
        Select Case tipo
            Case enuLog.INFO
                log.Add(mensaje)
            Case Else
                log.Add("")
                log.Add(mensaje)
        End Select

        Me.ProcessingLabel.Text = Me.ProcessingLabel.Text & vbCrLf & mensaje
    End Sub


    ''' <summary>
    ''' The ILog the communications handler writes to: a plain note of this screen's log.
    ''' </summary>
    Public Sub AnyadirMensaje(Mensaje As String) Implements CapaUtil.ILog.AnyadirMensaje
        ActualizarLog(Mensaje, enuLog.INFO)
    End Sub

    ''' <summary>
    ''' Formats before logging, so "{0} files" with 3 logs "3 files".
    ''' </summary>
    Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements CapaUtil.ILog.AnyadirMensaje
        ActualizarLog(String.Format(format, args), enuLog.INFO)
    End Sub

    ''' <summary>
    ''' Clears only the list. The label text stays.
    ''' </summary>
    Public Sub Borrar() Implements CapaUtil.ILog.Borrar
        log.Clear()
    End Sub

    ''' <summary>
    ''' Stored only; nothing in this class reads it.
    ''' </summary>
    Public Property MaxMensajes As Integer = -1 Implements CapaUtil.ILog.MaxMensajes

    ''' <summary>
    ''' True once InicializarLog has created the list.
    ''' </summary>
    Public ReadOnly Property Activo As Boolean Implements CapaUtil.ILog.Activo
        Get
            Return log IsNot Nothing
        End Get
    End Property

    Public Sub Desactivar() Implements CapaUtil.ILog.Desactivar
    End Sub
#End Region

End Class
