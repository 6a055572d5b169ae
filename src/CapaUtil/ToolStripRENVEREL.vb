' A ToolStrip that is built with the professional renderer over PaletaColoresTooltipMtoCabecera
' and a hidden grip. PaletaColor replaces the renderer when a different value is assigned.
Imports System.Windows.Forms

Public Class ToolStripRENVEREL
	Inherits System.Windows.Forms.ToolStrip
	
    Public Enum EnumPaletaColores
        CabeceraMto
        PorDefecto
        Verde
        Azul
        Black
    End Enum
	
	''' <summary>
	''' The field starts as CabeceraMto to match the renderer set in the constructor, so assigning
	''' CabeceraMto again does nothing.
	''' </summary>
	Private _PaletaColores As EnumPaletaColores = EnumPaletaColores.CabeceraMto
    Private _RenderMode As ToolStripRenderMode

    Public Sub New()
        MyBase.New()

        'Incluya la llamada requerida por el Diseñador de Windows Forms.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent().

        RenderMode = ToolStripRenderMode.Professional

        Renderer = New ToolStripProfessionalRenderer(New PaletaColoresTooltipMtoCabecera)


        GripStyle = Windows.Forms.ToolStripGripStyle.Hidden

    End Sub

    <System.ComponentModel.Category("RENVEREL")> _
    <System.ComponentModel.DisplayName("Paleta de colores")> _
    <System.ComponentModel.Description("Paleta cambia la paleta de colores usada en el toolstrip")> _
    Public Property PaletaColor() As EnumPaletaColores
        Get
            Return _PaletaColores
        End Get
        Set(ByVal Value As EnumPaletaColores)
            If Value <> _PaletaColores Then
                Dim ppyColor As ProfessionalColorTable
                ' Every value currently yields PaletaColoresTooltipMtoCabecera.
                Select Case Value
                    Case EnumPaletaColores.CabeceraMto
                        ppyColor = New PaletaColoresTooltipMtoCabecera
                    Case Else
                        ppyColor = New PaletaColoresTooltipMtoCabecera
                End Select
                Me.Renderer = New System.Windows.Forms.ToolStripProfessionalRenderer(ppyColor)
                ' In the designer the control is repainted at once so the new palette shows.
                If Me.DesignMode Then Me.Invalidate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared here, this property hides ToolStrip.RenderMode. Its reads and writes, including the
    ''' one in the constructor, only touch _RenderMode.
    ''' </summary>
    Public Property RenderMode As ToolStripRenderMode
        Get
            Return _RenderMode
        End Get
        Set(value As ToolStripRenderMode)
            _RenderMode = value
        End Set
    End Property

End Class
