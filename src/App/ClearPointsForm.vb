Partial Public Class ClearPointsForm
    Inherits CapaUtil.FormBaseVisualConPie
    Private _Foco As CapaUtil.zClsFoco
    Private _concepto As String
#Region "Eventos del foco"
    ''' <summary>
    ''' Runs during Load, before the form is first shown, so the check never appears and then
    ''' vanishes; any nonzero count leaves it as the Designer set it.
    ''' </summary>
    Private Sub ClearPointsForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Hides the clear-all option when WebPuntosCabecera holds no rows.
        If New CapaUtil.zTableAdapter().EjecutarEscalarInt("SELECT COUNT(*) FROM WebPuntosCabecera ") = 0 Then
            ' Hiding does not change the check's Checked value.
            Me.ClearAllCheck.Visible = False
        End If
    End Sub

#End Region


End Class
