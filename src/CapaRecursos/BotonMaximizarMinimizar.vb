''' <summary>
''' A square button control that shows a minimize, maximize or help image and swaps it for a hover
''' image while the mouse is over it. Setting Tipo, resizing, and entering or leaving with the mouse
''' set a dirty flag and invalidate. The next OnPaint reads that flag to pick the background image.
''' Mouse clicks, and Enter or Space when focused, raise the class's own Click event, which is also
''' the designer's default event.
''' </summary>
<System.ComponentModel.DefaultEvent("Click")>
Public Class BotonMaximizarMinimizar
    Inherits UserControl

    ''' <summary>
    ''' Each value maps to one normal image and one hover image in OnPaint.
    ''' </summary>
    Public Enum TipoBoton
        Minimizar
        Maximizar
        Help
    End Enum

    <System.ComponentModel.Category("Mireto"),
    System.ComponentModel.Description("Tipo de botón (maximizar/minimizar)."),
    System.ComponentModel.DefaultValue(BotonMaximizarMinimizar.TipoBoton.Minimizar)>
    Public Property Tipo As BotonMaximizarMinimizar.TipoBoton
        Get
            Return xTipo
        End Get
        Set(ByVal Value As BotonMaximizarMinimizar.TipoBoton)
            ' Assigning the current value returns early, so no repaint is queued.
            If xTipo = Value Then Return
            xTipo = Value
            RedibujarControl()
        End Set
    End Property
    Private xTipo As BotonMaximizarMinimizar.TipoBoton = BotonMaximizarMinimizar.TipoBoton.Minimizar

    <System.ComponentModel.Category("Mireto"),
    System.ComponentModel.Description("Establece si el botón tiene foco o no."),
    System.ComponentModel.DefaultValue(False)>
    Public Property ConFoco As Boolean
        Get
            ' The value lives only in the Selectable control style, with no backing field; the
            ' constructor starts it False, matching DefaultValue.
            Return GetStyle(ControlStyles.Selectable)
        End Get
        Set(ByVal Value As Boolean)
            SetStyle(ControlStyles.Selectable, Value)
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"),
    System.ComponentModel.Description("Establece si el botón tiene un efecto visual al pasar el ratón por encima."),
    System.ComponentModel.DefaultValue(True)>
    Public Property ConHover As Boolean
        Get
            ' Changing this does not repaint, so a hover image already showing stays until the
            ' mouse leaves.
            Return Me.xConHover
        End Get
        Set(ByVal Value As Boolean)
            Me.xConHover = Value
        End Set
    End Property
    Private xConHover As Boolean = True

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Double-buffered user painting with transparent back color support; the 33×33 size is the
        ' default for the button images.
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.Opaque, False)
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        SetStyle(ControlStyles.Selectable, False)
        Me.Width = 33
        Me.Height = 33
    End Sub
    ''' <summary>
    ''' Dirty flag set by RedibujarControl and cleared by OnPaint, so BackgroundImage is reassigned
    ''' only after a change, not on every paint.
    ''' </summary>
    Private mRecalcularApariencia As Boolean

    Private Sub RedibujarControl()
        mRecalcularApariencia = True
        Invalidate()
    End Sub

    Protected Overloads Overrides Sub onResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        RedibujarControl()
    End Sub
    Protected Overloads Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        MyBase.OnMouseEnter(e)
        If ConHover Then
            ' xHover only becomes True while ConHover is True. With hover off, the normal image stays.
            xHover = True
            RedibujarControl()
        End If
    End Sub

    Protected Overloads Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        ' This tests xHover rather than ConHover, so a hover image is cleared even if ConHover was
        ' turned off while the mouse was over the control.
        If xHover Then
            xHover = False
            RedibujarControl()
        End If
    End Sub


    Private xHover As Boolean
    Protected Overloads Overrides Sub OnPaint(ByVal pe As PaintEventArgs)
        ' Example: Tipo = Maximizar with the mouse inside gives btn_maximizar_hover; after
        ' leaving, the next paint gives btn_maximizar.
        If mRecalcularApariencia Then
            mRecalcularApariencia = False
            If xHover = False Then
                Select Case xTipo
                    Case BotonMaximizarMinimizar.TipoBoton.Minimizar
                        Me.BackgroundImage = My.Resources.ResourcesBotonMaximizarMinimizar.btn_minimizar
                    Case BotonMaximizarMinimizar.TipoBoton.Maximizar
                        Me.BackgroundImage = My.Resources.ResourcesBotonMaximizarMinimizar.btn_maximizar
                    Case BotonMaximizarMinimizar.TipoBoton.Help
                        Me.BackgroundImage = My.Resources.ResourcesBotonMaximizarMinimizar.btn_Help
                End Select

            Else
                Select Case xTipo
                    Case BotonMaximizarMinimizar.TipoBoton.Minimizar
                        Me.BackgroundImage = My.Resources.ResourcesBotonMaximizarMinimizar.btn_minimizar_hover
                    Case BotonMaximizarMinimizar.TipoBoton.Maximizar
                        Me.BackgroundImage = My.Resources.ResourcesBotonMaximizarMinimizar.btn_maximizar_hover
                    Case BotonMaximizarMinimizar.TipoBoton.Help
                        Me.BackgroundImage = My.Resources.ResourcesBotonMaximizarMinimizar.btn_Help_hover
                End Select
            End If
            ' This queues one more paint; the flag is already False, so that paint only draws and
            ' does not choose an image again.
            Me.Invalidate()
        End If
        ' The base paint draws the BackgroundImage chosen above.
        MyBase.OnPaint(pe)
        Try
            DibujarControl(pe)
        Catch ex As Exception
        End Try
    End Sub

    Public Delegate Sub ClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Event Click As ClickEventHandler
    ''' <summary>
    ''' Raises this class's Click without calling MyBase.OnClick.
    ''' </summary>
    Protected Overloads Overrides Sub OnClick(ByVal e As EventArgs)
        RaiseEvent Click(Me, e)
    End Sub
    Protected Overloads Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        ' The KeyEventArgs is passed as the EventArgs of Click. The control takes focus only when
        ' ConFoco is True, so these keys normally reach it only in that case.
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Space Then
            RaiseEvent Click(Me, e)
            e.Handled = True
        End If
    End Sub

    Private Sub DibujarControl(ByVal pe As PaintEventArgs)


    End Sub
End Class
