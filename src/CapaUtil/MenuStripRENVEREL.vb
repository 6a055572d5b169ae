''' <summary>
''' Menu strip that sets its own renderer and grip style when it is built, and offers a palette
''' property in its own designer category.
''' </summary>
Public Class MenuStripRENVEREL

    Private _PaletaColores As EnumPaletaColores
    Private _RenderMode As ToolStripRenderMode
    Private _PaletaAplicada As Boolean

    Public Sub New()

        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()

        ' Cojo las propiedades que me interesan, para que no me las muentan
        _PaletaColores = EnumPaletaColores.CabeceraMto
        RenderMode = ToolStripRenderMode.Professional
        ' The lateral palette is installed here; choosing a palette later replaces this renderer
        ' even when _PaletaColores already reads that value.
        Renderer = New ToolStripProfessionalRenderer(New PaletaColoresMenuGeneralLateral)
        GripStyle = ToolStripGripStyle.Hidden

    End Sub

    <ComponentModel.Category("RENVEREL")>
    <ComponentModel.DisplayName("Paleta de colores")>
    <ComponentModel.Description("Paleta cambia la paleta de colores usada en el toolstrip")>
    Public Property PaletaColor As EnumPaletaColores
        Get
            Return _PaletaColores
        End Get
        Set(ByVal value As EnumPaletaColores)
            ' A change of value, or the first choice of palette, builds a new renderer.
            If value <> _PaletaColores OrElse Not _PaletaAplicada Then
                _PaletaColores = value
                _PaletaAplicada = True
                Dim PaletaCol As ProfessionalColorTable
                Select Case value

                    Case EnumPaletaColores.CabeceraMto
                        PaletaCol = New PaletaColoresTooltipMtoCabecera

                    Case Else
                        PaletaCol = New PaletaColoresTooltipMtoCabecera

                End Select
                Me.Renderer = New ToolStripProfessionalRenderer(PaletaCol)
                ' In design mode the strip is repainted so the designer shows the new colours at
                ' once.
                If Me.DesignMode Then
                    Me.Invalidate()

                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' This property only stores the value in _RenderMode; drawing follows Renderer.
    ''' </summary>
    Public Property RenderMode As ToolStripRenderMode
        Get
            Return _RenderMode
        End Get
        Set(value As ToolStripRenderMode)
            _RenderMode = value
        End Set
    End Property

    Public Enum EnumPaletaColores
        CabeceraMto
    End Enum

End Class
