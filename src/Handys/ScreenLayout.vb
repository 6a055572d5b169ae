''' <summary>
''' Administra las ventanas Calculadora, Filtro, Procesos, teclas F, Símbolos Especiales, Localizador y Shortcuts sobre el Handy.
''' </summary>
''' <remarks></remarks>
Public Class ScreenLayout

#Region "Declaraciones"

    ''' <summary>
    ''' Identificador de la ventana que se va a presentar en el Handy.
    ''' </summary>
    <Flags()> _
    Public Enum LayoutFlags As Integer
        ''' <summary>Sin ventanas abiertas</summary>
        ''' <remarks></remarks>
        None = 0
        ''' <summary>
        ''' Each value is one bit, so Visible Or Focused = 3. None is 0, which makes HasFlag(None)
        ''' always True. Test for no flags with = None.
        ''' </summary>
        Visible = 1
        Focused = 2
    End Enum

    ''' <summary>
    ''' Constante para calcular el espaciado utilizado en la calculadora.
    ''' </summary>
    ''' <remarks></remarks>
    Public Const Scale As Single = 2.25F

    Private _flags As LayoutFlags

    ''' <summary>
    ''' Valor asignado en la creación para indicar si la ventana se va a repintar en la siguiente iteración.
    ''' </summary>
    ''' <remarks></remarks>
    Private _repaint As Integer

    ''' <summary>
    ''' Ancho y alto del botón que se presenta en la ventana.
    ''' </summary>
    ''' <remarks></remarks>
    Private _buttonSize As Integer

    ''' <summary>
    ''' Separación entre botones (horizontal y vertical).
    ''' </summary>
    ''' <remarks></remarks>
    Private _buttonSpacing As Integer

    ''' <summary>
    ''' Alto de la fila del botón.
    ''' </summary>
    ''' <remarks></remarks>
    Private _rowHeight As Single

    ''' <summary>
    ''' Topes en el translate.
    ''' </summary>
    Private _translateLimit As Integer

    Private _options As OmanTerminal.OmanOptions
#End Region

#Region "Propiedades"

    ''' <summary>
    ''' Rows, Columns and Pages are read-only, so only ScreenLayout can set them.
    ''' </summary>
    Public ReadOnly Property Rows As Integer

    Public ReadOnly Property Columns As Integer

    Public ReadOnly Property Pages As Integer

#End Region

End Class
