' Paints a dark-to-light orange vertical gradient behind panels and gives menu strips a
' professional renderer whose selection, pressed and drop-down colours come from the shared
' fields. ArreglaPanel only attaches a Paint handler, so the gradient shows at the panel's next
' repaint, while RenderizarMenuStrip replaces the renderer at once. Both read the Public Shared
' colours at paint time, so reassigning a field changes later painting of every themed control.
Imports System.Drawing.Drawing2D

Public Class zClsEsteticaBDP

    ''' <summary>
    ''' These fields are shared and writable, and FondoPanel and FondosBDP read them on each paint,
    ''' so a change applies to all themed controls at their next redraw.
    ''' </summary>
    Public Shared BDP_NaranjaOscuro As Color = Color.FromArgb(212, 81, 0)
    Public Shared BDP_NaranjaClaro As Color = Color.FromArgb(255, 191, 87)
    Public Shared BDP_AzulOscuro As Color = Color.DarkSlateBlue
    Public Shared BDP_SeleccionBegin As Color = Color.FromArgb(227, 239, 255)
    Public Shared BDP_SeleccionMedium As Color = Color.FromArgb(161, 197, 249)
    Public Shared BDP_SeleccionEnd As Color = Color.FromArgb(123, 164, 224)

    Public Shared Sub ArreglaPanel(ByVal p As Panel)
        ' Each call adds another handler, so calling it twice on one panel paints the same
        ' gradient twice per repaint.
        AddHandler p.Paint, AddressOf FondoPanel
    End Sub

    Public Shared Sub RenderizarMenuStrip(ByVal ms As MenuStrip)
        ms.Renderer = New ToolStripProfessionalRenderer(New FondosBDP)
    End Sub

    Private Shared Sub FondoPanel(ByVal sender As Object, ByVal e As PaintEventArgs)
        Dim p As Panel = sender
        Dim g As Graphics = e.Graphics
        ' The gradient always spans from y 0 to p.Height whatever the clip, so partial repaints
        ' line up with the full panel; FillRectangle only covers the visible clip.
        Using b As New LinearGradientBrush(New Point(0, 0), New Point(0, p.Height), BDP_NaranjaOscuro, BDP_NaranjaClaro)
        g.FillRectangle(b, g.VisibleClipBounds)
        End Using
    End Sub


    ''' <summary>
    ''' Colour table for ToolStripProfessionalRenderer: only the overridden properties change and
    ''' the rest keep the professional defaults. The transparent image margin lets the drop-down
    ''' background show through the icon column.
    ''' </summary>
    Private Class FondosBDP
        Inherits ProfessionalColorTable

        Public Sub New()
            MyBase.New()
        End Sub ' New

        Public Overrides ReadOnly Property MenuItemSelectedGradientBegin() As Color
            Get
                Return BDP_SeleccionBegin
            End Get
        End Property

        Public Overrides ReadOnly Property MenuItemSelectedGradientEnd() As Color
            Get
                Return BDP_SeleccionEnd
            End Get
        End Property

        Public Overrides ReadOnly Property MenuItemPressedGradientBegin() As Color
            Get
                Return BDP_SeleccionBegin
            End Get
        End Property

        Public Overrides ReadOnly Property MenuItemPressedGradientMiddle() As Color
            Get
                Return BDP_SeleccionMedium
            End Get
        End Property

        Public Overrides ReadOnly Property MenuItemPressedGradientEnd() As Color
            Get
                Return BDP_SeleccionEnd
            End Get
        End Property

        Public Overrides ReadOnly Property ToolStripDropDownBackground() As Color
            Get
                Return BDP_AzulOscuro
            End Get
        End Property
        Public Overrides ReadOnly Property MenuItemSelected() As Color
            Get
                Return BDP_SeleccionMedium
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginGradientBegin() As Color
            Get
                Return Color.Transparent
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginGradientMiddle() As Color
            Get
                Return Color.Transparent
            End Get
        End Property
        Public Overrides ReadOnly Property ImageMarginGradientEnd() As Color
            Get
                Return Color.Transparent
            End Get
        End Property

    End Class

End Class
