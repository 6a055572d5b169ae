''' <summary>
''' Dialog copying till prices into price lists; InitializeComponent builds its controls.
''' </summary>
Public Class CopyPricesForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Variables De La Clase "

    'Creación del Foco
    Private WithEvents zClsFoco As New CapaUtil.zClsFoco

#End Region 'Variables De La Clase

End Class
