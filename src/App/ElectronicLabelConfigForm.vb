' Form whose BorrarSalir button empties ConfigDataSet and then hides the form.
Imports System.Security.Cryptography
Imports CapaDatos
Imports CapaUtil

Public Class ElectronicLabelConfigForm

    Inherits CapaUtil.zFormBase

#Region " TellaNoFramework "

    Private Sub TBorrarSalir_Click(sender As Object, e As EventArgs) Handles BorrarSalir.Click

        ConfigDataSet.Clear()
        ' Hiding rather than closing keeps this form instance so it can be shown again.
        Me.Hide()

    End Sub

#End Region

End Class
