' Colour table for a ToolStripProfessionalRenderer, as MenuStripRENVEREL installs at construction.
' It paints selected and pressed menu items flat orange with dark orange borders, and gives
' drop-down menus and their image margin a grey background.
Imports System.Drawing
Imports System.Windows.Forms

Public Class PaletaColoresMenuGeneralLateral
    Inherits ProfessionalColorTable

    Private ColorOpcionSeleccionada As Color = Color.Orange
    Private ColorBordeOpcionSeleccionada As Color = Color.DarkOrange
    Public Shared ColorBordeRectangulo As Color = Color.FromArgb(115, 111, 104)
    ''' <summary>
    ''' Black at alpha 64, so a fill with it darkens what lies beneath without hiding it.
    ''' </summary>
    Public Shared ColorFondoRectangulo As Color = Color.FromArgb(64, Color.Black)
    ''' <summary>
    ''' This colour is Shared, so changing it recolours the drop-down background and image margin of
    ''' every instance.
    ''' </summary>
    Public Shared ColorFondoSubmenu As Color = Color.FromArgb(170, 170, 170)
    Public Shared ColorLetra As Color = Color.FromArgb(30, 30, 30)
    Public Shared ColorLetraDeshabilitada As Color = Color.FromArgb(250, 250, 250)


    ''' <summary>
    ''' The menu border uses the same dark orange as the item border, so an open menu and its
    ''' highlighted item share one outline colour.
    ''' </summary>
    Public Overrides ReadOnly Property MenuBorder() As Color
        Get
            Return Me.ColorBordeOpcionSeleccionada
        End Get
    End Property


    ''' <summary>
    ''' Begin, middle and end all return one colour, so a pressed item is a solid fill with no
    ''' visible gradient.
    ''' </summary>
    Public Overrides ReadOnly Property MenuItemPressedGradientBegin() As Color
        Get
            Return ColorOpcionSeleccionada
        End Get
    End Property

    Public Overrides ReadOnly Property MenuItemPressedGradientMiddle() As Color
        Get
            Return ColorOpcionSeleccionada
        End Get
    End Property

    Public Overrides ReadOnly Property MenuItemPressedGradientEnd() As Color
        Get
            Return ColorOpcionSeleccionada
        End Get
    End Property

    ''' <summary>
    ''' Begin and end both return the same orange, so a hovered item also shows as a solid fill.
    ''' </summary>
    Public Overrides ReadOnly Property MenuItemSelectedGradientBegin() As Color
        Get
            Return ColorOpcionSeleccionada
        End Get
    End Property

    Public Overrides ReadOnly Property MenuItemSelectedGradientEnd() As Color
        Get
            Return ColorOpcionSeleccionada
        End Get
    End Property

    Public Overrides ReadOnly Property MenuItemBorder() As Color
        Get
            Return Me.ColorBordeOpcionSeleccionada
        End Get
    End Property

    Public Overrides ReadOnly Property MenuItemSelected() As Color
        Get
            Return ColorOpcionSeleccionada
        End Get
    End Property

    Public Overrides ReadOnly Property ToolStripDropDownBackground() As Color
        Get
            Return ColorFondoSubmenu
        End Get
    End Property

    ''' <summary>
    ''' All three image-margin stops use the submenu grey, so the icon column blends into the
    ''' drop-down background.
    ''' </summary>
    Public Overrides ReadOnly Property ImageMarginGradientBegin() As Color
        Get
            Return ColorFondoSubmenu
        End Get
    End Property

    Public Overrides ReadOnly Property ImageMarginGradientEnd() As Color
        Get
            Return ColorFondoSubmenu
        End Get
    End Property


    Public Overrides ReadOnly Property ImageMarginGradientMiddle() As Color
        Get
            Return ColorFondoSubmenu
        End Get
    End Property

End Class
