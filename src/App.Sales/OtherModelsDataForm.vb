Imports CapaUtil.ClasesComunes

Public Class OtherModelsDataForm
    Inherits CapaUtil.FormBaseVisualConPie


#Region "Declaraciones"
    Private Loaded As Boolean

#End Region

#Region "Externas"

    Public Sub New()
        ' InitializeComponent adds controls into the inherited PanelPie and PanelPpal panels.
        MyBase.New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
#End Region

End Class
