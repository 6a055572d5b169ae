Imports System.ComponentModel

Public Class CalculatorForm

    Private totalEnValor As String
#Region "Creacion de la Calculadora"

    Private Sub Calculadora_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        redimensionar()
    End Sub
    Private Sub Calculadora_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Not Me.DesignMode Then
            Calculator.txtIntro.Focus()
        End If
    End Sub

#End Region


    Private Sub Calculadora_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        totalEnValor = Calculator.CalcularTotal
    End Sub

End Class
