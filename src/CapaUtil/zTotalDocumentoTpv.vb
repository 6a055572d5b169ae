' Shows a point-of-sale document footer: the total, the amount handed over, the change and an
' optional item count, each in a child label. The amount properties write to and read back from
' those labels, while Bultos keeps its own field and only writes formatted text. Every colour
' setter only invalidates the control. OnPaint then resizes the panel and the control to fit the
' visible rows, fills the background, and copies the current colours onto every child. Clicks on
' the control and on the wired children are forwarded as one ClickBueno event.
Imports CapaUtil.zFormatStr

<System.ComponentModel.DefaultProperty("Text")> _
Partial Public Class zTotalDocumentoTpv
  Inherits System.Windows.Forms.UserControl

#Region "Constructor"

  ''' <summary>
  ''' The order matters: captions are translated only after InitializeComponent has created the
  ''' labels. Because TraducirFormulario is Overridable, a derived override runs here, before the
  ''' derived class's own constructor body.
  ''' </summary>
  Public Sub New()

    ' Llamada necesaria para el diseñador.
    Me.InitializeComponent()

    ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    Me.TraducirFormulario()

    'Para que la transparencia no se desvaezca
    Me.SetStyle(ControlStyles.Opaque, True)

    ' Si no se añaden estos estilos se producen parpadeos.
    Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
    ' With Selectable off the control does not take focus by clicking, which fits the hidden
    ' TabIndex and TabStop below.
    Me.SetStyle(ControlStyles.Selectable, False)

    ' LabelDocBultos is not in this list, so a click on it raises nothing.
    AddHandler Me.Click, AddressOf Me.ClickControl
    AddHandler Me.PanelTotalDoc.Click, AddressOf Me.ClickControl
    AddHandler Me.LblDocCambio.Click, AddressOf Me.ClickControl
    AddHandler Me.LabelDocCambio.Click, AddressOf Me.ClickControl
    AddHandler Me.LblDocEntregado.Click, AddressOf Me.ClickControl
    AddHandler Me.LabelDocEntregado.Click, AddressOf Me.ClickControl
    AddHandler Me.LblDocTotal.Click, AddressOf Me.ClickControl
    AddHandler Me.LabelDocTotal.Click, AddressOf Me.ClickControl
    AddHandler Me.LblDocBultos.Click, AddressOf Me.ClickControl

    'El tamaño mínimo del control
    Me.Size = New Size(410, 196)

    'Colores 
    Me.BackColor = Color.White
    Me.ForeColor = Color.Blue
    ' Default colour for the panel behind the cells; OnPaint applies it to PanelTotalDoc.
    mColorCeldas = Color.Navy

    'Textos por defecto
    Me.LblDocTotal.Value = zDecimales.FPrecioParaTotal(888888.88D)
    ' Placeholder amounts are shown until real values are set, and the Total, Entregado and Cambio
    ' getters return them until then.
    Me.LblDocEntregado.Value = zDecimales.FPrecioParaTotal(888888.88D)
    Me.LblDocCambio.Value = zDecimales.FPrecioParaTotal(888888.88D)
    ' This text is set directly, so mBultos stays 0 and the Bultos getter returns 0 while the
    ' label shows this placeholder.
    Me.LblDocBultos.Text = "88888 ARTÍCULOS"

  End Sub

#End Region 'Constructor

#Region "Eventos de la clase"

    ''' <summary>
    ''' The sender is the control actually clicked, which may be a child label rather than this
    ''' control.
    ''' </summary>
    Public Event ClickBueno As ClickBuenoEventHandler 'Ocurre al hacer click en el control

#End Region 'Eventos de la clase

#Region "Propiedades visuales de la clase"

    '--- Apariencia -----------------------------------------------------------------------

  <System.ComponentModel.Category("Mireto"), _
      System.ComponentModel.Description("El color de fondo del componente.")> _
      Public Overloads Overrides Property BackColor() As System.Drawing.Color
    Get
      Return MyBase.BackColor
    End Get
    Set(ByVal Value As System.Drawing.Color)
      ' Only a real change invalidates. The child labels take the new colour only when the next
      ' OnPaint copies it to them.
      If Value <> MyBase.BackColor Then
        MyBase.BackColor = Value
        Me.Invalidate() 'Fuerza a repintar el control
      End If
    End Set
  End Property

  Private mColorCeldas As Color
  <System.ComponentModel.Category("Mireto"), _
      System.ComponentModel.Description("El color de las líneas de las celdas.")> _
      Public Property BackColor2() As System.Drawing.Color
    Get
      Return mColorCeldas
    End Get
    Set(ByVal Value As System.Drawing.Color)
      If Value <> mColorCeldas Then
        mColorCeldas = Value
        Me.Invalidate() 'Fuerza a repintar el control
      End If
    End Set
  End Property

  <System.ComponentModel.Category("Mireto"), _
      System.ComponentModel.Description("Color de primer plano de este componente, utilizado para mostrar texto.")> _
      Public Overloads Overrides Property ForeColor() As System.Drawing.Color
    Get
      Return MyBase.ForeColor
    End Get
    Set(ByVal Value As System.Drawing.Color)
      If Value <> MyBase.ForeColor Then
        MyBase.ForeColor = Value
        Me.Invalidate() 'Fuerza a repintar el control
      End If
    End Set
  End Property

  '--- Datos del documento --------------------------------------------------------------

  <System.ComponentModel.Category("Mireto"), _
      System.ComponentModel.Description("Devuelve o establece el importe del total del documento mostrado en el control.")> _
      Public Property Total() As Decimal
    Get
      ' The value is read back from the label, not from a field, so it reflects whatever the label
      ' currently holds.
      Return Me.LblDocTotal.ValueDecimal()
    End Get
    Set(ByVal Value As Decimal)
      Me.LblDocTotal.Value = Value
    End Set
  End Property

  <System.ComponentModel.Category("Mireto"), _
    System.ComponentModel.Description("Devuelve o establece el importe entregado del documento mostrado en el control.")> _
    Public Property Entregado() As Decimal
    Get
      Return Me.LblDocEntregado.ValueDecimal()
    End Get
    Set(ByVal Value As Decimal)
      Me.LblDocEntregado.Value = Value
    End Set
  End Property

  <System.ComponentModel.Category("Mireto"), _
      System.ComponentModel.Description("Devuelve o establece el cambio devuelto del documento mostrado en el control.")> _
      Public Property Cambio() As Decimal
    Get
      Return Me.LblDocCambio.ValueDecimal()
    End Get
    Set(ByVal Value As Decimal)
      Me.LblDocCambio.Value = Value
    End Set
  End Property

  <System.ComponentModel.Category("Mireto"), _
      System.ComponentModel.Description("Devuelve o establece si es visible el número de artículos del documento.")> _
      Public Property VerBultos() As Boolean
    Get
      Return Me.LblDocBultos.Visible
    End Get
    Set(ByVal Value As Boolean)
      ' Invalidating lets OnPaint recompute the heights for the shorter or longer layout.
      Me.LblDocBultos.Visible = Value
      Me.Invalidate() 'Fuerza a repintar el control
    End Set
  End Property

  Private mBultos As Decimal
  <System.ComponentModel.Category("Mireto"), _
      System.ComponentModel.Description("Devuelve o establece el número de artículos del documento mostrado en el control.")> _
      Public Property Bultos() As Decimal
    Get
      Return mBultos
    End Get
    Set(ByVal Value As Decimal)
      mBultos = Value
      ' Exactly 1 uses the singular caption. Any other value, including 0 or a fraction, goes
      ' through the format string with the value formatted by FUds.
      If Value = 1 Then
        Me.LblDocBultos.Text = Traducs.Traducs.Traduc(8253)
      Else
        Me.LblDocBultos.Text = String.Format(Traducs.Traducs.Traduc(8255), zDecimales.FUds(mBultos))
      End If
    End Set
  End Property

#End Region 'Propiedades visuales de la clase

#Region "Propiedades ocultas de la clase"

  ''' <summary>
  ''' This shadows the base property by name. Through this class the getter always returns 0 and the
  ''' setter discards the value, but code holding a plain Control reference still reaches the base
  ''' property.
  ''' </summary>
  <System.ComponentModel.Browsable(False)> _
  Public Overloads Property TabIndex() As Integer
    Get
      Return 0
    End Get
    Set(ByVal Value As Integer)
    End Set
  End Property 'TabIndex

  <System.ComponentModel.Browsable(False)> _
  Public Overloads Property TabStop() As Boolean
    Get
      Return False
    End Get
    Set(ByVal Value As Boolean)
    End Set
  End Property 'TabStop

#End Region 'Propiedades ocultas de la clase

#Region "Eventos heredados de la clase"

  ''' <summary>
  ''' Layout is computed here rather than on resize, so size changes from VerBultos take effect on
  ''' the next paint.
  ''' </summary>
  Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)

    If Me.LblDocBultos.Visible Then
      ' Worked example: with LblDocBultos at Top 150 and Height 20, the panel becomes 185 high.
      ' With the panel at Top 5, the control becomes 5 + 185 + 18 = 208 high.
      Me.PanelTotalDoc.Height = Me.LblDocBultos.Top + Me.LblDocBultos.Height + 15
      Me.Height = Me.PanelTotalDoc.Top + Me.PanelTotalDoc.Height + 18
    Else
      Me.PanelTotalDoc.Height = Me.LabelDocCambio.Top + Me.LabelDocCambio.Height + 15
      Me.Height = Me.PanelTotalDoc.Top + Me.PanelTotalDoc.Height + 18
    End If
    ' Because OnPaintBackground does nothing and the Opaque style is set, this fill is the only
    ' thing that clears the background.
    Dim r As Rectangle = Rectangle.FromLTRB(0, 0, Me.Width, Me.Height)
    Using brush As New SolidBrush(Me.BackColor)
      e.Graphics.FillRectangle(brush, r)
    End Using

    ' The panel shows mColorCeldas while each label takes the control's own BackColor, so the
    ' panel colour appears only where the labels do not cover it.
    Me.PanelTotalDoc.BackColor = mColorCeldas
    Me.LblDocTotal.BackColor = Me.BackColor
    Me.LblDocEntregado.BackColor = Me.BackColor
    Me.LblDocCambio.BackColor = Me.BackColor
    Me.LblDocBultos.BackColor = Me.BackColor
    Me.LabelDocTotal.BackColor = Me.BackColor
    Me.LabelDocEntregado.BackColor = Me.BackColor
    Me.LabelDocCambio.BackColor = Me.BackColor

    Me.LblDocTotal.ForeColor = Me.ForeColor
    Me.LblDocEntregado.ForeColor = Me.ForeColor
    Me.LblDocCambio.ForeColor = Me.ForeColor
    Me.LblDocBultos.ForeColor = Me.ForeColor
    Me.LabelDocTotal.ForeColor = Me.ForeColor
    Me.LabelDocEntregado.ForeColor = Me.ForeColor
    Me.LabelDocCambio.ForeColor = Me.ForeColor

  End Sub

  ''' <summary>
  ''' Left empty on purpose, since OnPaint paints the full area itself; this also avoids a second
  ''' erase that would flicker.
  ''' </summary>
  Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)
  End Sub

  Protected Overrides Sub OnVisibleChanged(ByVal e As System.EventArgs)
    ' DoEvents processes pending messages at once, so the children repaint as soon as visibility
    ' changes.
    MyBase.OnVisibleChanged(e)
    ' Fuerza a repintar el control
    Me.Invalidate()
    'Para que se vean todos los controles que contiene
    System.Windows.Forms.Application.DoEvents()
  End Sub

#End Region 'Eventos heredados de la clase

#Region "Eventos privados de la clase"

  Public Delegate Sub ClickBuenoEventHandler(ByVal sender As Object, ByVal e As EventArgs)
  Private Sub ClickControl(ByVal sender As Object, ByVal e As System.EventArgs)
    RaiseEvent ClickBueno(sender, e)
  End Sub

#End Region 'Eventos privados de la clase

#Region "Métodos privados de la clase"

    ''' <summary>
    ''' Only the three fixed captions are translated here. The item count text is set by the Bultos
    ''' setter each time it changes.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()

        Me.LabelDocCambio.Text = Traducs.Traducs.Traduc(4628).ToUpper
        Me.LabelDocEntregado.Text = Traducs.Traducs.Traduc(8243).ToUpper
        Me.LabelDocTotal.Text = Traducs.Traducs.Traduc(4924).ToUpper

    End Sub

#End Region 'Métodos privados de la clase

End Class
