<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PieChartDialog
    Inherits CapaUtil.FormBaseVisualConPie

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrimaryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SecondaryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TertiaryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel As Infragistics.Win.Misc.UltraLabel

End Class
