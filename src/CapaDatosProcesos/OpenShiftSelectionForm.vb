' Form that paints through its base footer form and uses a flag to tell its first paint from later
' ones.
Imports CapaRecursos
Imports AlvaLio

Public Class OpenShiftSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private EsCajering As Boolean

    Dim bolPrimeraEjecucionFormulario As Boolean


    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

        MyBase.OnPaint(e)

        ' The flag starts False, so only the first paint gets past this line and sets it; later
        ' paints stop here.
        If bolPrimeraEjecucionFormulario Then Exit Sub
        bolPrimeraEjecucionFormulario = True

    End Sub

End Class
