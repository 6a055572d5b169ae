' Closes the form when either button is clicked, passing OK or Cancel to the caller through
' DialogResult according to the clicked button's mode.
#Region "Imports"


Imports CapaDatos
Imports CapaDatos_Stocks
Imports CapaUtil
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

#End Region

Public Class ButtonClickForm

#Region " Variables privadas"

    Private mavarintFilaMarca As Integer

#End Region

#Region "Eventos"

#Region " Control Click en botones"

    Private Sub TellaNoBotonClick(ByVal sender As System.Object, ByVal e As CapaUtil.CMBotonClickedEventArgs) Handles PrimaryClickButton.Clicked, SecondaryClickButton.Clicked

        ' Any other mode leaves DialogResult unchanged, but the form still closes below.
        Select Case e.Mode
            Case Is = ModoControl.Aceptar
                Me.DialogResult = DialogResult.OK
            Case Is = ModoControl.Cancelar
                Me.DialogResult = DialogResult.Cancel

        End Select

        Me.Close()

    End Sub

#End Region

#End Region

End Class
