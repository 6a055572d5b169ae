''' <summary>
''' Shows the licence text in a modal dialog and reports whether the user accepted it.
''' AceptarAvisoLegal loads the RTF resource, ignoring load failures, then blocks in ShowDialog and
''' returns the flag set by whichever button closed the form. The checkbox toggles whether Accept is
''' enabled. Closing the form any other way leaves the flag unchanged, which is False on a first
''' call.
''' </summary>
Public Class FormAvisoLegal
    Private HeAceptado As Boolean
    Public Function AceptarAvisoLegal() As Boolean
        Try
            RTF.Clear()
            RTF.Rtf = My.Resources.AcuerdoLicenciaAcercaDe()
        Catch ex As Exception
        End Try
        Me.ShowDialog()
        Return HeAceptado
    End Function

    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        HeAceptado = True
        Me.Close()
    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        HeAceptado = False
        Me.Close()
    End Sub

    Private Sub chkAceptoLicencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAceptoLicencia.CheckedChanged
        cmdAceptar.Enabled = chkAceptoLicencia.Checked
    End Sub
End Class
