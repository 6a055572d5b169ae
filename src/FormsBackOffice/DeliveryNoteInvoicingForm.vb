' Steers keyboard focus through the form's input controls and maps integer selection codes to
' fixed negative values. The key handler relies on the FocusHandler field to move between
' controls, so that field must be set before any key press arrives. The function is Shared and
' needs no form instance.
Imports CapaRecursos
Imports CapaDatos_Gestion
Imports Traducs.clsTraduccion

Partial Public Class DeliveryNoteInvoicingForm
    Inherits CapaUtil.FormBaseVisual


#Region " Declaraciones "
    Dim vSerieFDB As CapaDatos.DsSeries.SeriesDataTable
    Private vImprimirPresupuesto As Boolean
    Private vImporteTotal As Decimal
    Private vAlbaranes As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
    Private vLector As System.IO.StreamReader

#End Region


    ''' <summary>
    ''' Enter (vbCr) advances focus with Siguiente and line feed (vbLf) steps back with Anterior.
    ''' The per-index cases are empty, so every index gets the same move, and other keys are
    ''' ignored.
    ''' </summary>
    Private Sub FormFacturacionSelecAlbaranesGestion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Select Case e.KeyChar
            Case vbCr 'PULSO ENTER
                Select Case Me.FocusHandler.IL_Indice
                    Case 1 'CodCliente
                    Case 2 'Serie Final
                    Case 3 'Serie Inicial
                    Case 4 'Serie Destino
                End Select
                Me.FocusHandler.Siguiente()

            Case vbLf
                Select Case Me.FocusHandler.IL_Indice
                    Case 1
                    Case 2
                    Case 3
                    Case 4
                End Select
                Me.FocusHandler.Anterior()

            Case Else
        End Select
    End Sub


#Region " TraduccionDeFormularios "

#End Region


#Region " Inicializar Controles "

#End Region

#Region " Activar Controles "

#End Region

#Region " Propiedades "

    ''' <summary>
    ''' Declared WithEvents so its events can be handled here. If it is still Nothing when a key
    ''' arrives, the Siguiente or Anterior call throws NullReferenceException.
    ''' </summary>
    Private WithEvents FocusHandler As CapaUtil.zClsFoco


#End Region

#Region " Metodos "

    ''' <summary>
    ''' Each of the eight listed inputs has its own fixed result. For example, 97 returns -9 and 89
    ''' returns -62. Any other input, including 0, returns -1, so the result is always negative.
    ''' </summary>
    Friend Shared Function MapSelectionCode(ByVal x As Integer) As Integer
        Select Case x
            Case 97
                Return -9
            Case 94
                Return -12
            Case 99
                Return -8
            Case 93
                Return -10
            Case 89
                Return -62
            Case 96
                Return -3
            Case 98
                Return -5
            Case 90
                Return -61
            Case Else
                Return -1
        End Select
    End Function

#End Region


End Class
