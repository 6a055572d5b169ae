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

End Class
