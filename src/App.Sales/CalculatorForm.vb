Imports System.ComponentModel

Public Class CalculatorForm

    Private totalEnValor As String
#Region "Creacion de la Calculadora"

    Private Sub Calculadora_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        redimensionar()
    End Sub

    ''' <summary>
    ''' The calculator keeps the width of the form inside its left margin on both sides.
    ''' </summary>
    Private Sub redimensionar()
        If Calculator Is Nothing Then Exit Sub
        Calculator.Width = Me.ClientSize.Width - 2 * Calculator.Left
    End Sub
    Private Sub Calculadora_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Not Me.DesignMode Then
            Calculator.Focus()
        End If
    End Sub

#End Region


    Private Sub Calculadora_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Calculator.PulsarIgual()
        totalEnValor = Calculator.LabCal
    End Sub

End Class
