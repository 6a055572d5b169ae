' Supplies colours for ToolStripProfessionalRenderer. Strips get a warm background gradient,
' selected buttons an orange fill with an orange-red border, and pressed buttons a WhiteSmoke fill
' with a black border. Every other overridden property returns the base value, so those parts look
' as in the default professional table. The selected-button colours are Shared and read on each
' call, so changing them recolours every strip that uses this table.
Imports System.Windows.Forms

Public Class PaletaColoresTooltipMtoCabecera
	Inherits ProfessionalColorTable
	
	''' <summary>
	''' These fields are Public Shared and writable, so one assignment affects all instances.
	''' </summary>
	Public Shared ColorBotonSeleccionadoBorde As Color = Color.OrangeRed
	Public Shared ColorBotonSeleccionadoFondo As Color = Color.Orange
	
       ''' <summary>
       ''' These ARGB literals have alpha FF, so both background colours are opaque.
       ''' </summary>
       Private _FondoInicio As Color = Color.FromArgb(&HFFFFE7B5)
       Private _FondoFin As Color = Color.FromArgb(&HFFFFD277)
       Private _BotonPulsadoBorde As Color = Color.Black
       Private _BotonPulsadoFondo As Color = Color.WhiteSmoke
	
	''' <summary>
	''' Overrides like this one only pass through to MyBase and change nothing.
	''' </summary>
	Public Overrides ReadOnly Property ButtonCheckedGradientBegin() As System.Drawing.Color
		Get
			Return MyBase.ButtonCheckedGradientBegin
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonCheckedGradientEnd() As System.Drawing.Color
		Get
			Return MyBase.ButtonCheckedGradientEnd
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonCheckedGradientMiddle() As System.Drawing.Color
		Get
			Return MyBase.ButtonCheckedGradientMiddle
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonCheckedHighlight() As System.Drawing.Color
		Get
			Return MyBase.ButtonCheckedHighlight
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonCheckedHighlightBorder() As System.Drawing.Color
		Get
			Return MyBase.ButtonCheckedHighlightBorder
		End Get
	End Property
	
	''' <summary>
	''' The same black field serves both the pressed border and the pressed highlight border.
	''' </summary>
	Public Overrides ReadOnly Property ButtonPressedBorder() As System.Drawing.Color
		Get
			Return _BotonPulsadoBorde
		End Get
	End Property
	
	''' <summary>
	''' Begin, middle and end are all WhiteSmoke, so pressed buttons show a flat fill.
	''' </summary>
	Public Overrides ReadOnly Property ButtonPressedGradientBegin() As System.Drawing.Color
		Get
			Return System.Drawing.Color.WhiteSmoke
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonPressedGradientEnd() As System.Drawing.Color
		Get
			Return System.Drawing.Color.WhiteSmoke
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonPressedGradientMiddle() As System.Drawing.Color
		Get
			Return Color.WhiteSmoke
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonPressedHighlight() As System.Drawing.Color
		Get
			Return MyBase.ButtonPressedHighlight
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonPressedHighlightBorder() As System.Drawing.Color
		Get
			Return _BotonPulsadoBorde
		End Get
	End Property
	
	Public Overrides ReadOnly Property CheckBackground() As System.Drawing.Color
		Get
			Return MyBase.CheckBackground
		End Get
	End Property
	
	Public Overrides ReadOnly Property CheckPressedBackground() As System.Drawing.Color
		Get
			Return MyBase.CheckPressedBackground
		End Get
	End Property
	
	Public Overrides ReadOnly Property CheckSelectedBackground() As System.Drawing.Color
		Get
			Return MyBase.CheckSelectedBackground
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonSelectedBorder() As System.Drawing.Color
		Get
			Return ColorBotonSeleccionadoBorde
		End Get
	End Property
	
	''' <summary>
	''' The same orange for begin, middle and end gives a flat selection fill.
	''' </summary>
	Public Overrides ReadOnly Property ButtonSelectedGradientBegin() As System.Drawing.Color
		Get
			Return ColorBotonSeleccionadoFondo
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonSelectedGradientEnd() As System.Drawing.Color
		Get
			Return ColorBotonSeleccionadoFondo
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonSelectedGradientMiddle() As System.Drawing.Color
		Get
			Return ColorBotonSeleccionadoFondo
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonSelectedHighlight() As System.Drawing.Color
		Get
			Return MyBase.ButtonSelectedHighlight
		End Get
	End Property
	
	Public Overrides ReadOnly Property ButtonSelectedHighlightBorder() As System.Drawing.Color
		Get
			Return MyBase.ButtonSelectedHighlightBorder
		End Get
	End Property
	
	Public Overrides ReadOnly Property GripDark() As System.Drawing.Color
		Get
			Return MyBase.GripDark
		End Get
	End Property
	
	Public Overrides ReadOnly Property GripLight() As System.Drawing.Color
		Get
			Return MyBase.GripLight
		End Get
	End Property
	
	Public Overrides ReadOnly Property ToolStripGradientBegin() As System.Drawing.Color
		Get
			Return _FondoInicio
		End Get
	End Property
	
	Public Overrides ReadOnly Property ToolStripGradientEnd() As System.Drawing.Color
		Get
			Return _FondoFin
		End Get
	End Property
	
	Public Overrides ReadOnly Property ToolStripGradientMiddle() As System.Drawing.Color
		Get
			' Each channel is averaged, and CInt makes the sum an Integer because a Byte plus a
			' Byte overflows above 255. With R 255/255, G 231/210 and B 181/119 the result is
			' (255, 220, 150) at alpha 255.
			Return Color.FromArgb(((_FondoInicio.R + CInt(_FondoFin.R)) \ 2), ((_FondoInicio.G + CInt(_FondoFin.G)) \ 2), ((_FondoInicio.B + CInt(_FondoFin.B)) \ 2))
		End Get
	End Property
	
	Public Overrides ReadOnly Property ToolStripContentPanelGradientBegin() As System.Drawing.Color
		Get
			Return MyBase.ToolStripContentPanelGradientBegin
		End Get
	End Property
End Class
