''' <summary>
''' Dialog that edits the border pen of a print element. Setting panelR copies the element's pen
''' into a working pen; the option controls and sample panels then change that copy's width and dash
''' style, and Panel11 redraws it as a live preview. Nothing reaches the element until Aceptar
''' assigns the working pen back to panelR.zPenBorde, while Cancelar closes without touching it. For
''' text elements whose border grows, Aceptar first checks that the widened bounds still fit inside
''' Limite and keeps the dialog open if they do not. panelR and Limite must be set before the form
''' is used, because Load, the color button and Aceptar read them.
''' </summary>
Public Class FormBorde
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' Working copy of the border pen; it starts as a black pen of width 1 until panelR replaces it
    ''' with a clone of the element's pen.
    ''' </summary>
    Private m_penBorde As Pen = New Pen(Color.Black)
    Private m_panelR As zIImpresionElementos = Nothing
    Private limites As Rectangle = Nothing
    Private PenWidthInicial As Single = 0
    'nombres de metodos publicos

    ''' <summary>
    ''' Ajusta internamente el Rectangle que define los limites exteriores del area donde se dibujan los graficos
    ''' </summary>
    ''' <value>Nuevo Rectangle</value>
    Public Property Limite() As Rectangle
        Set(ByVal Value As Rectangle)
            ' Only the size is kept and the origin is forced to 0,0, so a Value of (50,30,200,100)
            ' is stored as (0,0,200,100), and Contains in Aceptar compares element bounds against
            ' that origin.
            limites = New Rectangle(New Point(0, 0), Value.Size)
        End Set
        Get
            Return limites
        End Get
    End Property
    Public Property panelR() As zIImpresionElementos
        Set(ByVal Value As zIImpresionElementos)
            m_panelR = Value
            ' Cloning keeps edits off the element's own pen until Aceptar; panelR here already
            ' returns the Value assigned just above.
            m_penBorde = panelR.zPenBorde.Clone
            ' A fully transparent colour (alpha 0) is replaced with black so the preview and the
            ' result show a visible border.
            If m_penBorde.Color.A = 0 Then 'si no ha esta definido el color del borde.
                m_penBorde.Color = Color.Black
            End If
        End Set
        Get
            Return m_panelR
        End Get
    End Property
    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        ' Runs after InitializeComponent because it writes the texts of controls that call
        ' creates.
        TraducirFormulario()
    End Sub
    Private Sub Panel1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseClick
        ' Each sample panel only sets the option control on a left click; that control's
        ' ValueChanged handler then updates the pen, so panels and options stay in step. Panel1
        ' maps to width 0, Panel12 to 1, Panel2 to 2, Panel3 to 4, Panel4 to 6 and Panel5 to 8.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UltraOptionAnchura.Value = 0
        End If
    End Sub

    Private Sub Panel2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UltraOptionAnchura.Value = 2
        End If
    End Sub


    Private Sub Panel12_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel12.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UltraOptionAnchura.Value = 1
        End If
    End Sub


    Private Sub Panel3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UltraOptionAnchura.Value = 4
        End If
    End Sub


    Private Sub Panel4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UltraOptionAnchura.Value = 6
        End If
    End Sub


    Private Sub Panel5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel5.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UltraOptionAnchura.Value = 8
        End If
    End Sub


    Private Sub Panel6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel6.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Trama values 0 to 4 equal the DashStyle members Solid, Dash, Dot, DashDot and
            ' DashDotDot, matching the samples drawn in Panel6 to Panel10.
            UltraOptionTrama.Value = CShort(0)
        End If
    End Sub


    Private Sub Panel7_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel7.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UltraOptionTrama.Value = CShort(1)
        End If
    End Sub


    Private Sub Panel8_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel8.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UltraOptionTrama.Value = CShort(2)
        End If
    End Sub


    Private Sub Panel9_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel9.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UltraOptionTrama.Value = CShort(3)
        End If
    End Sub


    Private Sub Panel10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel10.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UltraOptionTrama.Value = CShort(4)
        End If
    End Sub



    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint
        Dim p As New Pen(Color.Black, 2)

        ' Samples span from x=5 to Width-10 at mid-height; subtracting half the pen width moves
        ' the 2-pixel line up by 1, e.g. a Height of 20 gives y=9.
        e.Graphics.DrawLine(p, 5, CSng((Panel2.Height) / 2 - p.Width / 2), Panel2.Width - 10, CSng((Panel2.Height) / 2 - p.Width / 2))
        p.Dispose()
    End Sub

    Private Sub Panel3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint
        Dim p As New Pen(Color.Black, 4)

        e.Graphics.DrawLine(p, 5, CSng((Panel3.Height) / 2), Panel3.Width - 10, CSng((Panel3.Height) / 2))
        p.Dispose()
    End Sub

    Private Sub Panel4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel4.Paint
        Dim p As New Pen(Color.Black, 6)

        e.Graphics.DrawLine(p, 5, CSng((Panel4.Height) / 2 - 1), Panel4.Width - 10, CSng((Panel4.Height) / 2 - 1))
        p.Dispose()
    End Sub

    Private Sub Panel5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel5.Paint
        Dim p As New Pen(Color.Black, 8)

        e.Graphics.DrawLine(p, 5, CSng((Panel5.Height) / 2 - 1), Panel5.Width - 10, CSng((Panel5.Height) / 2 - 1))
        p.Dispose()
    End Sub


    Private Sub Panel12_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel12.Paint
        Dim p As New Pen(Color.Black, 1)
        e.Graphics.DrawLine(p, 5, CSng((Panel12.Height) / 2 - p.Width / 2), Panel12.Width - 10, CSng((Panel12.Height) / 2 - p.Width / 2))
        p.Dispose()
    End Sub

    Private Sub Panel6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel6.Paint
        Dim p As New Pen(Color.Black, 2)
        p.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        e.Graphics.DrawLine(p, 5, CSng((Panel6.Height) / 2 - 1), Panel6.Width - 10, CSng((Panel6.Height) / 2 - 1))
        p.Dispose()
    End Sub

    Private Sub Panel7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel7.Paint
        Dim p As New Pen(Color.Black, 2)
        p.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        e.Graphics.DrawLine(p, 5, CSng((Panel7.Height) / 2 - 1), Panel7.Width - 10, CSng((Panel7.Height) / 2 - 1))
        p.Dispose()
    End Sub
    Private Sub Panel8_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel8.Paint
        Dim p As New Pen(Color.Black, 2)
        p.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        e.Graphics.DrawLine(p, 5, CSng((Panel8.Height) / 2 - 1), Panel8.Width - 10, CSng((Panel8.Height) / 2 - 1))
        p.Dispose()
    End Sub
    Private Sub Panel9_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel9.Paint
        Dim p As New Pen(Color.Black, 2)
        p.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        e.Graphics.DrawLine(p, 5, CSng((Panel9.Height) / 2 - 1), Panel9.Width - 10, CSng((Panel9.Height) / 2 - 1))
        p.Dispose()
    End Sub
    Private Sub Panel10_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel10.Paint
        Dim p As New Pen(Color.Black, 2)
        p.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
        e.Graphics.DrawLine(p, 5, CSng((Panel10.Height) / 2 - 1), Panel10.Width - 10, CSng((Panel10.Height) / 2 - 1))
        p.Dispose()
    End Sub
    Private Sub Panel11_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel11.Paint
        ' A width of 0 (Panel1's option) draws nothing, leaving the preview blank to show no
        ' border.
        If m_penBorde.Width > 0 Then
            e.Graphics.DrawLine(m_penBorde, 5, CSng((Panel11.Height) / 2), Panel11.Width - 10, CSng((Panel11.Height) / 2))
        End If

    End Sub


    Private Sub ButtonCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancelar.Click
        Me.Close()
    End Sub

    Private Sub ButtonAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAceptar.Click
        Dim limitesp As Rectangle
        ' The bounds check runs only when a text element's border gets wider; narrower pens and
        ' other element types are applied directly.
        If m_panelR.zPenBorde.Width < m_penBorde.Width AndAlso m_panelR.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.TEXTO Then
            limitesp = m_panelR.zBordes
            ' Bounds grow by the pen width on each side, plus 2 more pixels horizontally, with the
            ' location unchanged so growth goes right and down. With zBordes (10,10,100,20) and
            ' width 4, the test rectangle is (10,10,110,28), which fits a Limite of (0,0,200,100).
            limitesp.Height += CInt(2 * m_penBorde.Width)
            limitesp.Width += CInt(2 * m_penBorde.Width + 2)
            If Not limites.Contains(limitesp) Then
                'Mensaje
                zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(10864), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                ' Returning here keeps the dialog open with the working pen unchanged, so the user
                ' can pick a thinner width.
                Return
            End If
        End If
        ' Hands over the working pen itself, not a copy, so afterwards the element and this form
        ' share one Pen object.
        panelR.zPenBorde = m_penBorde
        Me.Close()
    End Sub

    Private Sub ButtonColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonColor.Click
        ' Reads m_panelR, so panelR must be set first; only the working pen changes on OK, and a
        ' cancelled dialog leaves it as it was.
        ColorDialog1.Color = m_panelR.zPenBorde.Color
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            m_penBorde.Color = ColorDialog1.Color
            Panel11.Refresh()
        End If
    End Sub

    Private Sub UltraOptionTrama_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraOptionTrama.ValueChanged
        ' The option value is converted implicitly to the DashStyle enum, relying on the 0 to 4
        ' mapping of the sample panels.
        m_penBorde.DashStyle = CInt(UltraOptionTrama.Value)
        Panel11.Refresh()
    End Sub

    Private Sub UltraOptionAnchura_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraOptionAnchura.ValueChanged
        ' Assigning Value raises this handler even when it is set from code, so panel clicks and
        ' Load both reach the pen through here.
        m_penBorde.Width = UltraOptionAnchura.Value
        Panel11.Refresh()
    End Sub

    Private Sub FormBorde_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting the options raises their ValueChanged handlers, which write the same values back
        ' to m_penBorde. CShort rounds a fractional width such as 1.5 to the nearest even integer,
        ' 2, so that width ends up stored as 2.
        UltraOptionTrama.Value = CShort(m_penBorde.DashStyle)
        UltraOptionAnchura.Value = CShort(m_penBorde.Width)
    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' = binds tighter than And, so this reads Alt And (KeyCode = F4), and only that
        ' combination is flagged handled.
        If e.Alt And e.KeyCode = Windows.Forms.Keys.F4 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Overridable so derived forms can set their own texts; because it runs from the constructor,
    ''' an override runs before the derived constructor body. Each string is looked up by numeric
    ''' key in Traducs.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        GroupBox1.Text = Traducs.Traducs.Traduc(10830)
        GroupBox2.Text = Traducs.Traducs.Traduc(10833)
        Label1.Text = Traducs.Traducs.Traduc(10831)

        ButtonColor.Text = zClsString.PrimeraEnMayusculas(Traducs.Traducs.Traduc(3090))
        ButtonAceptar.Text = Traducs.Traducs.Traduc(575)
        ButtonCancelar.Text = Traducs.Traducs.Traduc(577)

        Me.Text = Traducs.Traducs.Traduc(10832)

        ' Only the first width option gets a translated caption; the other items keep their
        ' designer text.
        UltraOptionAnchura.Items(0).DisplayText = Traducs.Traducs.Traduc(4122)
    End Sub


End Class
