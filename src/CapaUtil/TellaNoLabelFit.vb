Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Public Class TellaNoLabelFit
    Inherits Label

#Region "Variables locales"
    Private _AjusteDinamico As Boolean
    Private _SizeInicial As Single = 10
    Private _FontStyleInicial As FontStyle

    Private _NecesitaAjustar As Boolean

#End Region
    Sub New()
        _SizeInicial = 10
        _FontStyleInicial = FontStyle.Regular
        _NecesitaAjustar = True
        ResetUseMnemonic()
    End Sub

#Region "L&O"
    Public Shadows Property Font() As Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal Value As Font)
            MyBase.Font = Value

            If Not _AjusteDinamico Then
                'Fuente en diseñador
                _SizeInicial = MyBase.Font.Size
                _FontStyleInicial = MyBase.Font.Style
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gets/sets the string used to initialize the control.
    ''' </summary>
    Public Shadows Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal Value As String)
            MyBase.Text = Value
            _NecesitaAjustar = True
        End Set
    End Property

    ''' <summary>
    ''' Activate a flag if the control need resize
    ''' </summary>
    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        _NecesitaAjustar = True
    End Sub

    ''' <summary>
    ''' Resize control if necesary
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If Me._NecesitaAjustar Then
            _NecesitaAjustar = False
            AjustaReduccionFuente()
            _NecesitaAjustar = False
        End If

        MyBase.OnPaint(e)
    End Sub

    ''' <summary>
    ''' Resize text is necesary to fit label size avoid the "..." sign and keeping the font size.
    ''' </summary>
    Private Sub AjustaReduccionFuente()
        _AjusteDinamico = True

        Using graf As Graphics = Me.CreateGraphics()
            Dim nDim As Boolean = True
            Me.Font = New Font(MyBase.Font.FontFamily,
                               _SizeInicial,
                               _FontStyleInicial)

            Do
                If CInt(graf.MeasureString(Me.Text, MyBase.Font).Width) > Me.Size.Width AndAlso MyBase.Font.Size - 0.25F > 0 Then
                    Dim nFntSize = MyBase.Font.Size - 0.25F
                    MyBase.Font = New Font(MyBase.Font.FontFamily,
                                            nFntSize,
                                            _FontStyleInicial)

                Else
                    nDim = False 'Sale de la bucle
                End If
            Loop While nDim

            graf.Dispose()
        End Using
        _AjusteDinamico = False
    End Sub

    ''' <summary>
    ''' Pinta la ctrl
    ''' </summary>
    Private Sub ActualizarVisualizacion()
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' If it has a &amp;, underline the char.
    ''' </summary>
    <DefaultValue(False)> _
    Public Shadows Property UseMnemonic() As Boolean
        Get
            Return MyBase.UseMnemonic
        End Get
        Set(value As Boolean)
            MyBase.UseMnemonic = value
        End Set
    End Property

    Protected Sub ResetUseMnemonic()
        Me.UseMnemonic = False
    End Sub

    Protected Function ShouldSerializeUseMnemonic() As Boolean
        Return False
    End Function
#End Region

#Region "Recursos"
#Region "IDiposable"
    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ' Métodos de IDisposable
    ' Visual Basic agrega un código en Finalize() para implementar la interfaz Dispose.
    ' No lo cambie.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            zLiberarRecursos()
        End If
        Me.disposedValue = True

        ' Aquí llamamos al código de finalización del formulario heredado mío
        ' Si añado "Implements System.ComponentModel.IDisposable", necesito añadir esta llamada
        MyBase.Dispose(disposing)
    End Sub

    Private Sub zLiberarRecursos()
        If Me.DataBindings IsNot Nothing Then
            Me.DataBindings.Clear()
        End If
    End Sub

#End Region
#End Region

End Class
