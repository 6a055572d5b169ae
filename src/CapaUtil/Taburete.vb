' A round stool control for a room-layout designer. It draws a circular outline with three legs
' 120 degrees apart, a two-layer gradient seat whose colour follows the occupied and voucher
' flags, an optional number, and a selection highlight. In edit mode a left-button drag moves the
' control, clamped inside its parent. OnPaintBackground paints the parent's background and content
' behind the control, so the round shape appears over the room. The selection, number, occupied,
' voucher and base-colour setters repaint only when the value actually changes.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Public Class Taburete
    Inherits Control
    Implements zIDisenyoSalonElemento

    ''' <summary>
    ''' Shared defaults that seed each new instance's colour fields.
    ''' </summary>
    Private Shared shColorOcupadaDefecto As Color = Color.FromArgb(240, 240, 240)
    Private Shared shColorComprobanteDefecto As Color = Color.FromArgb(32, 79, 105)
    Private Shared shColorFacturadaDefecto As Color = Color.FromArgb(210, 167, 26, 18)

    Public Sub New()
        Me.InitializeComponent()
        ' Default 30×30. OnPaint and PintarNumeroMesa derive all geometry from Size, so the worked
        ' numbers below assume this size.
        Me.Size = New System.Drawing.Size(30, 30)
    End Sub

    ''' <summary>
    ''' Point inside the control where the left button was pressed. The drag keeps this grab point
    ''' under the cursor. m_Moviendo is true only from a left press in edit mode until any button is
    ''' released.
    ''' </summary>
    Private mOffsetMovimiento As Point
    Private m_Moviendo As Boolean = False

#Region "Propiedades"
    Private mColorOcupada As Color = shColorOcupadaDefecto
    <Category("MIRETO")> _
    Public Property zColorOcupada() As Color Implements zIDisenyoSalonElemento.zColorOcupada
        Get
            Return mColorOcupada
        End Get
        Set(ByVal value As Color)
            ' These colour setters store the value without calling Refresh, so the new colour
            ' appears at the next repaint.
            If value <> mColorOcupada Then
                mColorOcupada = value
            End If
        End Set
    End Property

    Private mColorComprobante As Color = shColorComprobanteDefecto
    <Category("MIRETO")> _
    Public Property zColorComprobante() As Color Implements zIDisenyoSalonElemento.zColorComprobante
        Get
            Return mColorComprobante
        End Get
        Set(ByVal value As Color)
            If value <> mColorComprobante Then
                mColorComprobante = value
            End If
        End Set
    End Property

    Private mColorFacturada As Color = shColorFacturadaDefecto
    <Category("MIRETO")> _
    Public Property zColorFacturada() As Color Implements zIDisenyoSalonElemento.zColorFacturada
        Get
            Return mColorFacturada
        End Get
        Set(ByVal value As Color)
            If value <> mColorFacturada Then
                mColorFacturada = value
            End If
        End Set
    End Property

    Protected ReadOnly Property ColorActual() As Color
        Get
            ' Free shows the base colour. Occupied with a voucher shows the voucher colour.
            ' Occupied without one shows the occupied colour.
            Return If(Not mOcupada, mColorBase, If(mComprobante, mColorComprobante, mColorOcupada))
        End Get
    End Property

    Private mSeleccion As Boolean = False
    <Category("MIRETO")> _
    Public Property zSeleccion() As Boolean Implements zIDisenyoSalonElemento.zSeleccion
        Get
            Return mSeleccion
        End Get
        Set(ByVal value As Boolean)
            If mSeleccion <> value Then
                mSeleccion = value
                ' Refresh invalidates the control and repaints it at once, so the highlight shows
                ' immediately.
                Me.Refresh()
            End If
        End Set
    End Property

    Private mMostrarNumero As Boolean = True
    <Category("MIRETO")> _
     Public Property zMostrarNumero() As Boolean Implements zIDisenyoSalonElemento.zMostrarNumero
        Get
            Return mMostrarNumero
        End Get
        Set(ByVal value As Boolean)
            If mMostrarNumero <> value Then
                mMostrarNumero = value
                Me.Refresh()
            End If
        End Set
    End Property

    Private mNumeroSalon As Integer
    <Category("MIRETO")> _
    Public Property zNumeroSalon() As Integer Implements zIDisenyoSalonElemento.zNumeroSalon
        Get
            Return mNumeroSalon
        End Get
        Set(ByVal value As Integer)
            ' Stored as given, with no range check and no repaint.
            mNumeroSalon = value
        End Set
    End Property

    Private mNumeroTaburete As Integer = 0
    <Category("MIRETO")> _
    Public Property zNumero() As Integer Implements zIDisenyoSalonElemento.zNumero
        Get
            Return mNumeroTaburete
        End Get
        Set(ByVal value As Integer)
            If value <> mNumeroTaburete Then
                ' Values below 0 or above 999 are ignored and the previous number is kept. The
                ' bound matches the "999" sample that PintarNumeroMesa measures to size the label
                ' box.
                If value <= 999 AndAlso value >= 0 Then
                    mNumeroTaburete = value
                    Me.Refresh()
                End If
            End If
        End Set
    End Property

    Private mOcupada As Boolean = False
    <Category("MIRETO")> _
    Public Property zOcupada() As Boolean Implements zIDisenyoSalonElemento.zOcupada
        Get
            Return mOcupada
        End Get
        Set(ByVal value As Boolean)
            If value <> mOcupada Then
                mOcupada = value
                Me.Refresh()
            End If
        End Set
    End Property

    Private mComprobante As Boolean
    <Category("MIRETO")> _
    Public Property zComprobante() As Boolean Implements zIDisenyoSalonElemento.zComprobante
        Get
            Return mComprobante
        End Get
        Set(ByVal value As Boolean)
            If value <> mComprobante Then
                mComprobante = value
                Me.Refresh()
            End If
        End Set
    End Property

    <Category("MIRETO")> _
     Public Property zMostrarComensalesSentados() As Boolean Implements zIDisenyoSalonElemento.zMostrarComensalesSentados
        Get
            ' Always reports False and discards assignments, so these interface options have no
            ' effect on a stool.
            Return False
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zMostrarTiempoOcupacionMesa() As Boolean Implements zIDisenyoSalonElemento.zMostrarTiempoOcupacionMesa
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Protected mColorBase As Color = Color.FromArgb(0, 0, 0)
    <Category("MIRETO")> _
    Public Property zColorBase() As Color
        Get
            Return mColorBase
        End Get
        Set(ByVal value As Color)
            If value <> mColorBase Then
                mColorBase = value
                Me.Refresh()
            End If
        End Set
    End Property

    Protected mModoEdicion As Boolean = False
    <Category("MIRETO"), Bindable(True)> _
    Public Property ModoEdicion() As Boolean
        Get
            Return mModoEdicion
        End Get
        Set(ByVal value As Boolean)
            ' Gates dragging in OnMouseDown. Changing it does not repaint.
            mModoEdicion = value
        End Set
    End Property

#End Region

#Region "Eventos rat?n"

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)

        ' Outside edit mode any press cancels a drag. In edit mode, buttons other than left leave
        ' the state as it is.
        If Not mModoEdicion Then
            m_Moviendo = False
            Exit Sub
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Left Then
            m_Moviendo = True
            ' Clears the selection and repaints before moving, so the highlight is gone while
            ' dragging.
            mSeleccion = False
            Me.Refresh()
            mOffsetMovimiento = e.Location
        End If
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)
        If m_Moviendo Then
            Me.BackColor = Color.DarkGray
            ' Example: Left is 100 and the grab point X is 10. If the cursor is at X 25 in control
            ' coordinates, the new Left is 100 + 25 − 10 = 115.
            Dim l As New Point(Me.Left + e.X - mOffsetMovimiento.X, Me.Top + e.Y - mOffsetMovimiento.Y)
            ' Clamps the new location so the control stays inside the parent's size. Bottom and
            ' right are clamped before top and left, so a control larger than its parent ends up
            ' at 0. Parent must be set.
            If l.Y + Me.Height > Me.Parent.Size.Height Then
                l.Y = Me.Parent.Size.Height - Me.Height
            End If
            If l.Y < 0 Then
                l.Y = 0
            End If
            If l.X + Me.Width > Me.Parent.Size.Width Then
                l.X = Me.Parent.Size.Width - Me.Width
            End If
            If l.X < 0 Then
                l.X = 0
            End If
            Me.Location = l
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' Any button release ends the drag.
        m_Moviendo = False
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        ' One pixel smaller than the control, so strokes on the right and bottom edges stay in the
        ' client area.
        Dim l As New Rectangle(New Point(0, 0), Size.Subtract(Me.Size, New System.Drawing.Size(1, 1)))
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        'Pintar background
        Dim rGradientBackground As Rectangle = l
        ' The brush rectangle is a fifth of the size, so the diagonal gradient tiles across the
        ' outline. Each side has a minimum of 1 because a gradient brush cannot be built on a
        ' zero-size rectangle.
        rGradientBackground.Width /= 5
        rGradientBackground.Height /= 5

        If rGradientBackground.Width < 1 Then rGradientBackground.Width = 1
        If rGradientBackground.Height < 1 Then rGradientBackground.Height = 1
        Dim bGradientBackground As New Drawing2D.LinearGradientBrush(rGradientBackground, Color.FromArgb(0, 0, 0), Color.FromArgb(60, 60, 60), Drawing2D.LinearGradientMode.ForwardDiagonal)
        ' Puts the lighter end colour at the middle of each tiled band, fading to the darker
        ' colour at both ends.
        bGradientBackground.SetSigmaBellShape(1 / 2)

        'Pintar cuerpo
        Dim w As Single = l.Width * (1 / 20)
        If w < 1 Then w = 1
        ' The outline is 1/20 of the width, with a minimum of 1. At 30 px, l is 29 wide: the pen
        ' is 1.45 and the inset of 0.725 rounds to 1, giving (1,1,27,27).
        l.Inflate(-l.Width * (1 / 40), -l.Height * (1 / 40))
        Dim p As New Pen(Color.Black, w)
        p.Brush = bGradientBackground
        bGradientBackground.Dispose()
        g.DrawEllipse(p, l)

        'giramos la mesa
        Dim contenedor As Drawing2D.GraphicsContainer = g.BeginContainer
        g.TranslateTransform(l.Width / 2, l.Height / 2)
        Dim rPadding = l
        rPadding.Inflate(-rPadding.Width * (1 / 10), -rPadding.Height * (1 / 10))
        Dim ladoCuadrado As Single = (rPadding.Width / 2)
        Dim diametro As Single = (l.Width * (39 / 40)) / 2
        ' Each leg is a radial line from ladoCuadrado − 4 out to diametro. At 30 px, rPadding is
        ' inset by 3 to 21 wide, so a leg runs from 6.5 to about 13.2.
        g.DrawLine(p, 0, ladoCuadrado - 4, 0, diametro)
        g.RotateTransform(120)
        g.DrawLine(p, 0, ladoCuadrado - 4, 0, diametro)
        g.RotateTransform(120)
        g.DrawLine(p, 0, ladoCuadrado - 4, 0, diametro)
        p.Dispose()
        g.EndContainer(contenedor)

        ' The seat is two ellipses, each inset by a tenth of rPadding's width. At 30 px that is 2
        ' per side, giving (6,6,17,17) and then (8,8,13,13).
        l = rPadding
        l.Inflate(-rPadding.Width * (1 / 10), -rPadding.Height * (1 / 10))
        Dim l2 As Rectangle = l
        l2.Inflate(-rPadding.Width * (1 / 10), -rPadding.Height * (1 / 10))

        Dim c1 As Color = Me.ColorActual
        ' Second colour: each base channel shifted by 150, wrapping at 256. Black gives
        ' (150,150,150) and 255 gives 149.
        Dim c2 As Color = Color.FromArgb((mColorBase.R + 150) Mod 256, (mColorBase.G + 150) Mod 256, (mColorBase.B + 150) Mod 256)
        ' Orders the pair by packed ARGB value. The outer ellipse runs c1 to c2 at 225 degrees and
        ' the inner one reverses them, which gives a bevelled look.
        If c2.ToArgb < c1.ToArgb Then
            Dim t = c1.ToArgb
            c1 = c2
            c2 = Color.FromArgb(t)
        End If
        Dim b As New Drawing2D.LinearGradientBrush(l, c1, c2, 225.0F)
        g.FillEllipse(b, l)

        b.Dispose()
        b = New Drawing2D.LinearGradientBrush(l2, c2, c1, 225.0F)
        g.FillEllipse(b, l2)
        b.Dispose()

        ' Drawn after the seat so the number sits on top.
        Me.PintarNumeroMesa(g)

        ' Selection adds a dashed border around the whole control and a translucent green wash
        ' over the clipped area.
        If Me.mSeleccion Then
            g.ResetTransform()
            Dim p2 As New Pen(Color.FromArgb(255, 32, 32, 32))
            p2.DashStyle = Drawing2D.DashStyle.Dash
            Dim b2 As New SolidBrush(Color.FromArgb(64, Color.DarkGreen))
            e.Graphics.DrawRectangle(p2, New Rectangle(0, 0, Me.Width - 1, Me.Height - 1))
            e.Graphics.FillRectangle(b2, e.ClipRectangle)
            b2.Dispose()
            p2.Dispose()
        End If
    End Sub

    Protected Sub PintarNumeroMesa(ByVal g As Graphics)
        If Me.mMostrarNumero Then
            ' Drops any transform left on g, then centres the origin in the control.
            g.ResetTransform()
            Dim l As Rectangle = New Rectangle(New Point(0, 0), Size.Subtract(Me.Size, New System.Drawing.Size(1, 1)))
            Dim fFuente As Font = New Font("Arial", 12.0F, FontStyle.Bold, GraphicsUnit.Pixel, CByte(0))
            Dim sSizeNumero As Size
            Dim AlineadoGrande As StringFormat = New StringFormat
            AlineadoGrande.Alignment = StringAlignment.Center
            AlineadoGrande.LineAlignment = StringAlignment.Near
            AlineadoGrande.FormatFlags = StringFormatFlags.NoWrap
            ' The box is sized from "999", the widest number zNumero accepts, so every allowed
            ' number fits. Example: a 30×14 measurement gives a box from −16 to 16 across and −7
            ' to 7 down. Text is centred horizontally and starts at the top of the box.
            sSizeNumero = g.MeasureString("999", fFuente).ToSize
            g.TranslateTransform(l.Width / 2, l.Height / 2)
            sSizeNumero.Height /= 2
            sSizeNumero.Width = (sSizeNumero.Width / 2) + 1
            Dim rNumero As Rectangle = New Rectangle(-sSizeNumero.Width, -sSizeNumero.Height, 2 * sSizeNumero.Width, 2 * sSizeNumero.Height)
            g.SmoothingMode = SmoothingMode.Default
            g.DrawString(mNumeroTaburete.ToString, fFuente, Brushes.White, rNumero, AlineadoGrande)
            fFuente.Dispose()
            AlineadoGrande.Dispose()

        End If
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaintBackground(pevent)
        ' Draws the parent behind the control. Bounds is in parent coordinates, and translating by
        ' −Left,−Top maps that area onto this control's surface. The parent then paints its
        ' background and content into it. The container and ResetTransform restore the graphics
        ' state afterwards.
        Dim s As Drawing2D.GraphicsContainer = pevent.Graphics.BeginContainer()

        Dim r = Me.Bounds
        pevent.Graphics.TranslateTransform(-Me.Left, -Me.Top)
        Dim ar As New System.Windows.Forms.PaintEventArgs(pevent.Graphics, r)
        Me.InvokePaintBackground(Me.Parent, ar)
        Me.InvokePaint(Me.Parent, ar)
        pevent.Graphics.ResetTransform()
        pevent.Graphics.EndContainer(s)
        ar.Dispose()
    End Sub

#End Region

End Class
