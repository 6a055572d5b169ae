' Shows the latest log message in an Infragistics UltraLabel, overwriting the text each time. When
' the constructor flag is True, Activar and Desactivar also show and hide the label. Writing
' ignores the Activo flag either way.
Imports System.Windows.Forms
Imports Infragistics.Win.Misc

Public Class LogEnUltraLabel
    Implements ILog

    Private mLabelLog As UltraLabel
    Private mActivo As Boolean
    Private mControlarVisibilidad As Boolean


    Public Property MaxMensajes As Integer Implements ILog.MaxMensajes

    Public Sub New(pLabelLog As UltraLabel, controlarVisibilidadConActivacion As Boolean)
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
        ' Refresh repaints the label at once, so the message appears even while a long operation
        ' keeps the UI thread from processing paint messages.
        mLabelLog.Text = Mensaje : mLabelLog.Refresh()
    End Sub

    Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements ILog.AnyadirMensaje
        Try
            Me.AnyadirMensaje(String.Format(format, args))
        Catch ex As FormatException
            Me.AnyadirMensaje(format)
        End Try
    End Sub
End Class
