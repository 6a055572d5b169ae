' Shows a form whose result starts as No; the exit label reveals a question panel and sets the
' question label's Activo flag, the yes label returns Yes and closes the form, and the no label
' clears the flag and hides the panel again.
Imports Traducs

Public Class FormBloqueoPorRed
    Public Sub New()

        ' Esta llamada es exigida por el Diseñador de Windows Forms.
        InitializeComponent()
        ' Any way of closing other than the yes label leaves No as the result.
        DialogResult = DialogResult.No
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        PanelPregunta.Visible = False
        TraducirFormulario()
    End Sub

    Private Sub LabelSiSalir_Click(sender As Object, e As EventArgs) Handles LabelSiSalir.Click
        ' Set before Close so the caller receives Yes.
        DialogResult = Windows.Forms.DialogResult.Yes
        TellaNoLabelParpadeoPregunta.Activo = False
        PanelPregunta.Visible = False
        Hide()
        Refresh()
        Close()
        Application.DoEvents()
    End Sub

    Private Sub LabelSalirApp_Click(sender As Object, e As EventArgs) Handles LabelSalirApp.Click
        TellaNoLabelParpadeoPregunta.Activo = True
        PanelPregunta.BringToFront()
        PanelPregunta.Visible = True
    End Sub

    Private Sub LabelNOSalir_Click(sender As Object, e As EventArgs) Handles LabelNOSalir.Click
        TellaNoLabelParpadeoPregunta.Activo = FALSE
        PanelPregunta.Visible = FALSE
    End Sub


    ''' <summary>
    ''' Each label's text is looked up in Traducs by numeric id.
    ''' </summary>
    Protected Sub TraducirFormulario()

        TellaNoLabelParpadeoPregunta.Text = Traducs.Traducs.Traduc(17544)
        LabelNOSalir.Text = Traducs.Traducs.Traduc(3187)
        UltraLabel1.Text = Traducs.Traducs.Traduc(17545)
        LabelSalirApp.Text = Traducs.Traducs.Traduc(17546)
        LabelSiSalir.Text = Traducs.Traducs.Traduc(3188)

    End Sub

    
End Class
