Imports CapaUtil

Partial Public Class NetworkStateForm
    Inherits System.Windows.Forms.Form
    Implements zClsPowerResume.IEstadoRedListener

    ''' <summary>
    ''' WithEvents lets handlers bind to this form's events through Handles clauses.
    ''' </summary>
    Private WithEvents BlockingForm As FormBloqueoPorRed

    Private Delegate Sub MessageRowHandler(ByVal mensaje As DsMensajesHandy.MensajeRow, _
                            ByVal agrupacionDestino As Integer, _
                            ByVal tipoPlataformaDestino As Integer, _
                            ByVal esParaTodasLasAgrupaciones As Boolean)

    Private Delegate Sub IntegerCallback(ByVal estado As Integer)

    <System.ComponentModel.DefaultValue(0)> _
    Private Enum NetworkStatus
        Code0
        Code1
        Code2
        Code3
        Code4
        Code5
        Code6
        Code7
        Code8
        ''' <summary>
        ''' Code0 through Code8 take 0 to 8 by position, so no member has value 9; Code10 is pinned
        ''' to 10 explicitly.
        ''' </summary>
        Code10 = 10
    End Enum

    ''' <summary>
    ''' The network is back: the lock screen shown when it dropped closes.
    ''' </summary>
    Public Sub onRedReactivada() Implements zClsPowerResume.IEstadoRedListener.onRedReactivada
        If InvokeRequired Then
            BeginInvoke(New MethodInvoker(AddressOf onRedReactivada))
            Return
        End If
        If BlockingForm IsNot Nothing Then BlockingForm.Close()
    End Sub

    ''' <summary>
    ''' The network dropped: CapaUtil's lock screen covers the sales screen until it is back; the screen
    ''' closes when the user answers there that it is to end.
    ''' </summary>
    Public Sub onRedDesactivada() Implements zClsPowerResume.IEstadoRedListener.onRedDesactivada
        If InvokeRequired Then
            BeginInvoke(New MethodInvoker(AddressOf onRedDesactivada))
            Return
        End If
        If BlockingForm IsNot Nothing Then Return
        BlockingForm = New FormBloqueoPorRed
        Dim Salir As Boolean = (BlockingForm.ShowDialog(Me) = DialogResult.Yes)
        BlockingForm.Dispose()
        BlockingForm = Nothing
        If Salir Then Close()
    End Sub

End Class
