Public Class FormBaseVisualConPieAS
    Inherits FormBaseVisualAS

    Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub


    <System.ComponentModel.Category("RENVEREL")> '"Category":Asigna una categoría a la propiedad; también puedes crear una categoría nueva.
    <System.ComponentModel.DisplayName("AlturadePieYCabecera")> '"DisplayName":Muestra el nombre que desea mostrar en Visual Studio.NET
    <System.ComponentModel.Description("Establece la misma Altura en el pie y de la cabecera ")> '"Description":Se usa para mostrar la descripción de la propiedad o evento
    Public Property AlturaCabeceraYPie() As Integer
        Get
            Return CaptionBarHeight
        End Get
        Set(value As Integer)
            ' Keeps the footer panel and the caption bar the same height. Setting CaptionBarHeight
            ' directly leaves the footer unchanged.
            MyBase.CaptionBarHeight = value
            PanelPie.Height = value
        End Set
    End Property


End Class
