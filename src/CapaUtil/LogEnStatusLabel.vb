' Shows the latest log message in a status-bar label, replacing the text on each call instead of
' accumulating it. The public constructor always passes False for visibility control, so through
' it Activar and Desactivar only change the Activo flag. Writing never consults that flag. Only
' the private constructor can tie the label's Visible property to activation.
Imports System.Windows.Forms

Public Class LogEnStatusLabel
    Implements ILog

    Private mLabelLog As ToolStripStatusLabel
    Private mActivo As Boolean
    Private mControlarVisibilidad As Boolean


    Public Property MaxMensajes As Integer Implements ILog.MaxMensajes

    Public Sub New(pLabelLog As ToolStripStatusLabel)
        Me.New(pLabelLog, False)
    End Sub

    Private Sub New(pLabelLog As ToolStripStatusLabel, controlarVisibilidadConActivacion As Boolean)
        mLabelLog = pLabelLog
        mActivo = True
        mControlarVisibilidad = controlarVisibilidadConActivacion
    End Sub
    Public ReadOnly Property Activo As Boolean Implements ILog.Activo
        Get
            Return mActivo
        End Get
    End Property

    Public Sub Activar() Implements ILog.Activar
        mActivo = True
        If mControlarVisibilidad Then
            mLabelLog.Visible = True
        End If
    End Sub

    Public Sub Borrar() Implements ILog.Borrar
        mLabelLog.Text = ""
    End Sub

    Public Sub Desactivar() Implements ILog.Desactivar
        mActivo = False
        If mControlarVisibilidad Then
            mLabelLog.Visible = False
        End If
    End Sub

    Public Sub AnyadirMensaje(Mensaje As String) Implements ILog.AnyadirMensaje
        ' Overwrites the label text instead of appending to it, so an empty or Nothing message
        ' blanks the label.
        mLabelLog.Text = Mensaje
    End Sub

    Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements ILog.AnyadirMensaje
        Try
            Me.AnyadirMensaje(String.Format(format, args))
        Catch ex As FormatException
            Me.AnyadirMensaje(format)
        End Try
    End Sub
End Class
