Public Class FormBaseVisualConPie

    Sub New()
        InitializeComponent()

    End Sub

    <System.ComponentModel.Category("BDP")>
    <System.ComponentModel.DisplayName("AlturadePieYCabecera")>
    <System.ComponentModel.Description("Establece la misma Altura en el pie y de la cabecera ")>
    Public Property AlturaCabeceraYPie() As Integer
        'Propiedad altura
        Get
            Return Me.CaptionBarHeight
        End Get
        Set(value As Integer)
            ' The getter reads only CaptionBarHeight, so setting that property directly leaves the
            ' footer height out of step.
            Me.CaptionBarHeight = value
            Me.PanelPie.Height = value
        End Set
    End Property

    ''' <summary>
    ''' Initialisation of a screen on this base: the footer takes the caption bar's height again.
    ''' </summary>
    Public Sub Inicializar()
        Me.PanelPie.Height = Me.CaptionBarHeight
    End Sub
End Class
