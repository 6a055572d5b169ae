Imports Traducs.Traducs

Public Class DisplayPantalla

    ''' <summary>
    ''' Set only by the zLinea2Concepto setter and never cleared. Once any value is assigned, even
    ''' an empty string, OnLoad leaves that label as it is.
    ''' </summary>
    Private mLinea2ConceptoAsignado As Boolean

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        ' Replaces the designer text on load. A zLinea2Concepto value set before the control loads
        ' is kept.
        If Not mLinea2ConceptoAsignado Then
            LiteralSubtotalLabelAutoFuente.Text = Traduc(4331)
        End If
    End Sub

    Public Property zLinea1Concepto() As String
        Get
            Return ConceptoLabelAutoFuente.Text
        End Get
        Set(ByVal value As String)
            ConceptoLabelAutoFuente.Text = value
        End Set
    End Property
    Public Property zLinea1Importe() As String
        Get
            Return PrecioUnitarioLabelAutoFuente.Text
        End Get
        Set(ByVal value As String)
            PrecioUnitarioLabelAutoFuente.Text = value
        End Set
    End Property
    Public Property zLinea1Moneda() As String
        Get
            Return MonedaUnidadLabelAutoFuente.Text
        End Get
        Set(ByVal value As String)
            MonedaUnidadLabelAutoFuente.Text = value
        End Set
    End Property

    Public Property zLinea2Concepto() As String
        Get
            Return LiteralSubtotalLabelAutoFuente.Text
        End Get
        Set(ByVal value As String)
            LiteralSubtotalLabelAutoFuente.Text = value
            mLinea2ConceptoAsignado = True
        End Set
    End Property
    Public Property zLinea2Importe() As String
        Get
            Return ImporteSubTotalLabelAutoFuente.Text
        End Get
        Set(ByVal value As String)
            ImporteSubTotalLabelAutoFuente.Text = value
        End Set
    End Property
    Public Property zLinea2Moneda() As String
        Get
            Return MonedaTotalLabelAutoFuente.Text
        End Get
        Set(ByVal value As String)
            MonedaTotalLabelAutoFuente.Text = value
        End Set
    End Property

End Class
