''' <summary>
''' Declares a form that inherits from CapaUtil.FormBaseVisualConPie and holds one
''' CapaUtil.LogEnUltraLabel field.
''' </summary>
Public Class DataUpdateForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Código generado por el Diseñador de Windows Forms "

    Private LogEnUltimoProceso As CapaUtil.LogEnUltraLabel

#End Region

End Class
