' A user control that paints a decimal amount inside a filled rounded rectangle, sizing the font
' to the space left inside the corners. Properties hold the colours, corner radius, amount and
' formatting flags, and most setters call Invalidate, so OnPaint redraws from that shared state.
' The colour properties also accept OLE integers for one-way binding. OnPaint builds the outline
' with UtilGraficos.damePath, clips to it and fills it, then formats the amount with
' zFormatStr.sDecimal and draws it. It paints the border last, so the border lies over the text.
Imports System.ComponentModel
Imports CapaRecursos

''' <summary>Label para controles LabelTotalVending</summary>
Public Class LabelTotalVending
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        ' Establecer los estilos del control
        SetStyle(ControlStyles.[DoubleBuffer] _
               Or ControlStyles.AllPaintingInWmPaint _
               Or ControlStyles.[UserPaint] _
               Or ControlStyles.ResizeRedraw _
               Or ControlStyles.SupportsTransparentBackColor, True)

        ' A transparent BackColor is accepted only because SupportsTransparentBackColor was
        ' enabled just above; without that style WinForms rejects the assignment.
        Me.BackColor = Color.Transparent

        'Valores por defecto
        mColorInterior = Color.White
        ' The radius does two jobs in OnPaint: it shapes the outline, and it insets the text box
        ' by the same amount on every side.
        mRadioEsquinas = 16

        Me.BorderStyle = BorderStyle.FixedSingle

        mColorBorde = Color.Black

        xTextAlign = ContentAlignment.MiddleCenter
    End Sub
#End Region

#Region " Miembros privados "
    ''' <summary>
    ''' Backing fields read by OnPaint; each public setter stores into one of these and then
    ''' repaints, at once or in design mode only.
    ''' </summary>
    Private mRadioEsquinas As Integer
    Private mColorBorde As Color
    Private mColorInterior As Color
    Private xBorde As Boolean = False
    Private xTextAlign As System.Drawing.ContentAlignment
    Private xValue As Decimal
    Private xVerDecimales As zFormatStr.TipoDecimales = zFormatStr.TipoDecimales.PrecioParaTotal
    Private xVerMoneda As Boolean = True
    Private xVerCeros As Boolean = True
#End Region

#Region " Propiedades "
    <Category("Mireto")> _
    <Description("Radio de curvatura para las esquinas redondeadas. 0 son esquinas cuadradas.")> _
    Public Property RadioEsquinas() As Integer
        Get
            Return mRadioEsquinas
        End Get
        Set(ByVal value As Integer)
            mRadioEsquinas = value
            ' At run time no repaint is forced here, so a new radius shows on the next paint of
            ' the control.
            If DesignMode Then Refresh()
        End Set
    End Property

    <Category("Mireto")> _
    <Description("Color del borde")> _
    Public Property ColorBorde() As Color
        Get
            Return mColorBorde
        End Get
        Set(ByVal value As Color)
            ' Equal colours are skipped so that an unchanged assignment does not trigger a
            ' design-time Refresh.
            If value <> mColorBorde Then
                mColorBorde = value
                If DesignMode Then Refresh()
            End If
        End Set
    End Property

    <Category("Mireto")> _
    <Description("Color OLE del borde.")> _
    <RefreshProperties(RefreshProperties.Repaint)> _
    <Bindable(True, BindingDirection.OneWay)> _
    <DefaultValue("")> _
    Public Property ColorBordeOle() As Integer
        Get
            Return ColorTranslator.ToOle(mColorBorde)
        End Get
        Set(ByVal ole As Integer)
            ' Unlike ColorBorde, this setter invalidates in every mode, so a bound OLE value
            ' repaints at run time too.
            mColorBorde = ColorTranslator.FromOle(ole)
            Invalidate()
        End Set
    End Property

    <Category("Mireto")> _
    <Description("Color interior del panel")> _
    Public Property ColorInterior() As Color
        Get
            Return mColorInterior
        End Get
        Set(ByVal value As Color)
            If value <> mColorInterior Then
                mColorInterior = value
                If DesignMode Then Refresh()
            End If
        End Set
    End Property

    <Category("Mireto")> _
    <Description("Color OLE del interior.")> _
    <RefreshProperties(RefreshProperties.Repaint)> _
    <Bindable(True, BindingDirection.OneWay)> _
    <DefaultValue("")> _
    Public Property ColorInteriorOle() As Integer
        Get
            Return ColorTranslator.ToOle(mColorInterior)
        End Get
        Set(ByVal ole As Integer)
            mColorInterior = ColorTranslator.FromOle(ole)
            Invalidate()
        End Set
    End Property

    <Category("Mireto")> _
    <Description("ForeColor OLE.")> _
    <RefreshProperties(RefreshProperties.Repaint)> _
    <Bindable(True, BindingDirection.OneWay)> _
    <DefaultValue("")> _
    Public Property ForeColorOle() As Integer
        Get
            Return ColorTranslator.ToOle(Me.ForeColor)
        End Get
        Set(ByVal ole As Integer)
            Me.ForeColor = ColorTranslator.FromOle(ole)
            Invalidate()
        End Set
    End Property


    <BrowsableAttribute(False)> _
    Public Shadows Property BorderStyle() As System.Windows.Forms.BorderStyle
        Get
            ' Through this property the value always reads None and assignments have no effect;
            ' the outline the user sees is painted in OnPaint and switched by Borde.
            Return System.Windows.Forms.BorderStyle.None
        End Get
        Set(ByVal value As System.Windows.Forms.BorderStyle)

        End Set
    End Property
    <Category("Mireto")> _
    <Description("Indica si el componente tiene borde")> _
    <DefaultValue(True)> _
    Public Property Borde() As Boolean
        Get
            Return xBorde
        End Get
        Set(ByVal value As Boolean)
            xBorde = value
            Invalidate()
        End Set
    End Property

    <Category("Mireto")> _
    <Description("Alineado del texto")> _
    Public Overloads Property TextAlign() As System.Drawing.ContentAlignment
        Get
            Return xTextAlign
        End Get
        Set(ByVal Value As System.Drawing.ContentAlignment)
        End Set
    End Property

    <Bindable(True)> _
    <DefaultValue("")> _
    <Category("Mireto")> _
    <Description("Valor (importe) asociado a control")> _
    Public Property Value() As Decimal
        Get
            Return Me.xValue
        End Get
        Set(ByVal value As Decimal)
            ' Setting the amount invalidates the control, so a bound value change repaints the
            ' formatted text.
            Me.xValue = value
            Invalidate()
        End Set
    End Property

    <Category("Mireto")> _
    <Description("Con cuántos decimales se formatea el importe")> _
    <DefaultValue(0)> _
    Public Property VerDecimales() As zFormatStr.TipoDecimales
        Get
            Return Me.xVerDecimales
        End Get
        Set(ByVal value As zFormatStr.TipoDecimales)
            Me.xVerDecimales = value
            Invalidate()
        End Set
    End Property

    <Category("Mireto")> _
    <Description("Indica si se muestra el símbolo de la moneda junto al importe")> _
    <DefaultValue(False)> _
    Public Property VerMoneda() As Boolean
        Get
            Return Me.xVerMoneda
        End Get
        Set(ByVal value As Boolean)
            Me.xVerMoneda = value
            Invalidate()
        End Set
    End Property

    <Category("Mireto")> _
    <Description("Indica si se muestra el importe cuando este es cero")> _
    <DefaultValue(True)> _
    Public Property VerCeros() As Boolean
        Get
            Return Me.xVerCeros
        End Get
        Set(ByVal value As Boolean)
            Me.xVerCeros = value
            Invalidate()
        End Set
    End Property
#End Region

#Region " Métodos "

    ''' <summary>
    ''' Painting order matters: clip and fill first, text second, border last, so the border is
    ''' drawn over everything inside the rounded shape.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As System.Drawing.Graphics = e.Graphics
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim rect As Rectangle, path As Drawing2D.GraphicsPath
        rect = New Rectangle(0, 0, ClientSize.Width, ClientSize.Height)
        path = UtilGraficos.damePath(rect, mRadioEsquinas)
        ' Clipping to the rounded path keeps the text and the border strokes from painting into
        ' the transparent corners.
        g.Clip = New Region(path)
        g.FillPath(New SolidBrush(mColorInterior), path)
        path.Dispose()

        'Da formato al valor a mostrar
        Dim FormatStr As String = zFormatStr.sDecimal(Me.Value, xVerDecimales, -1, xVerCeros, xVerMoneda, 0, zFormatStr.TipoAlineado.Izquierda)
        ' An empty or null formatted string skips only the text; the fill and the border are still
        ' painted.
        If Not String.IsNullOrEmpty(FormatStr) Then
            ' The text box is the client area inset by the radius on each side, e.g. 200x60 with
            ' radius 16 gives (16,16) sized 168x28. If twice the radius reaches the width or
            ' height, the size is zero or negative.
            Dim rt As Rectangle = New Rectangle(RadioEsquinas, RadioEsquinas, rect.Width - 2 * RadioEsquinas, rect.Height - 2 * RadioEsquinas)
            Dim fn As Font
            Dim textSize As Size
            ' The font grows from 4pt in 0.5pt steps until a fixed sample string no longer fits
            ' the text box in height or width. The loop ends on the first size that reaches or
            ' passes the box, one step past the last size that fits. With an empty or negative box
            ' the loop runs once and leaves the font at 4pt.
            Dim t As Single = 3.5F
            Do
                t += 0.5F
                fn = New Font(Me.Font.FontFamily, t)
                ' The size depends only on the sample string, the font family and the box, not on
                ' the amount shown, so a longer amount can run past the box edges.
                textSize = g.MeasureString("XXX.XX €", fn).ToSize
            Loop While (textSize.Height < rt.Height) AndAlso (textSize.Width < rt.Width)
            ' The amount is centred both ways in the text box.
            Dim sf As StringFormat = New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
            g.DrawString(FormatStr, fn, New SolidBrush(Me.ForeColor), rt, sf)
            sf.Dispose()
        End If


        'Dibuja el borde
        If xBorde AndAlso mColorInterior <> mColorBorde Then
            ' The border is drawn only when Borde is on and its colour differs from the interior,
            ' since equal colours would not show. The outline is one pixel narrower so the right
            ' stroke stays inside the client area.
            Dim path2 = UtilGraficos.damePath(New Rectangle(0, 0, ClientSize.Width - 1, ClientSize.Height - 0), mRadioEsquinas)
            g.DrawPath(New Pen(mColorBorde, 1.5), path2)
            ' The path's bottom edge sits at the client height, past the last pixel row and partly
            ' cut by the clip. This 2px line at height-2 redraws it between the corners, e.g.
            ' width 200 and radius 16 give x from 8 to 191.
            g.DrawLine(New Pen(mColorBorde, 2), CSng(mRadioEsquinas / 2), ClientSize.Height - 2, CSng(ClientSize.Width - 1 - mRadioEsquinas / 2), ClientSize.Height - 2)
            path2.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Maps the nine ContentAlignment values onto StringFormat: Left/Center/Right set Alignment to
    ''' Near/Center/Far, and Top/Middle/Bottom set LineAlignment to Near/Center/Far. Any other value
    ''' leaves the format as it was.
    ''' </summary>
    Private Sub SetStringFormatAlignmentFromContentAlignment(ByRef strFormat As StringFormat, ByVal textAlign As System.Drawing.ContentAlignment)
        Select Case textAlign
            Case ContentAlignment.TopLeft
                strFormat.Alignment = StringAlignment.Near
                strFormat.LineAlignment = StringAlignment.Near
            Case ContentAlignment.TopCenter
                strFormat.Alignment = StringAlignment.Center
                strFormat.LineAlignment = StringAlignment.Near
            Case ContentAlignment.TopRight
                strFormat.Alignment = StringAlignment.Far
                strFormat.LineAlignment = StringAlignment.Near
            Case ContentAlignment.MiddleLeft
                strFormat.Alignment = StringAlignment.Near
                strFormat.LineAlignment = StringAlignment.Center
            Case ContentAlignment.MiddleCenter
                strFormat.Alignment = StringAlignment.Center
                strFormat.LineAlignment = StringAlignment.Center
            Case ContentAlignment.MiddleRight
                strFormat.Alignment = StringAlignment.Far
                strFormat.LineAlignment = StringAlignment.Center
            Case ContentAlignment.BottomLeft
                strFormat.Alignment = StringAlignment.Near
                strFormat.LineAlignment = StringAlignment.Far
            Case ContentAlignment.BottomCenter
                strFormat.Alignment = StringAlignment.Center
                strFormat.LineAlignment = StringAlignment.Far
            Case ContentAlignment.BottomRight
                strFormat.Alignment = StringAlignment.Far
                strFormat.LineAlignment = StringAlignment.Far
        End Select
    End Sub

#End Region

End Class
