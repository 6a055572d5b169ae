''' <summary>
''' Shows a dialog with up to five option buttons and reports which one was pressed, or whether the
''' choice was cancelled. A caller uses one of the Seleccionar overloads, which all funnel into the
''' fullest one; it stores the arguments in private fields, shows the form, and then copies the
''' result fields back through ByRef parameters. The Load handler reads those fields to set the
''' title, show or hide the explanation label, reveal only as many buttons as options, bold the
''' preselected one and size the form. The click and key handlers write xRespuesta and xCancelar and
''' hide the form, which ends the exchange.
''' </summary>
Public Class zFormSelecOpciones
#Region "Pulgas"
    ''' <summary>
    ''' One-based number of the pressed button (1 to 5); it is left unchanged when the dialog is
    ''' cancelled.
    ''' </summary>
    Private xRespuesta As Integer
    Private xCancelar As Boolean
    Private xTitulo As String
    Private xExplicacion As String
    Private xOpcionCancelar As Boolean
    ''' <summary>
    ''' One-based index of the button drawn in bold; 0, which the shorter overloads pass, bolds
    ''' none.
    ''' </summary>
    Private xIndexActivo As Integer
    ''' <summary>
    ''' Option captions in display order; only the first five get a button.
    ''' </summary>
    Private xOpciones() As String
#End Region

#Region "Funcionalidad Privada"
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Traducir el formulario
        TraducirFormulario()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    ''' <summary>
    ''' Overloads without Explicacion pass an empty string, so Load hides the explanation label;
    ''' those without IndexActivo pass 0.
    ''' </summary>
    Public Sub Seleccionar(ByRef Respuesta As Integer, ByRef Cancel As Boolean, Titulo As String, OpcionCancelar As Boolean, ParamArray Opciones() As String)
        Seleccionar(Respuesta, Cancel, Titulo, "", OpcionCancelar, 0, Opciones)
    End Sub
    Public Sub Seleccionar(ByRef Respuesta As Integer, ByRef Cancel As Boolean, Titulo As String, OpcionCancelar As Boolean, IndexActivo As Integer, ParamArray Opciones() As String)
        Seleccionar(Respuesta, Cancel, Titulo, "", OpcionCancelar, IndexActivo, Opciones)
    End Sub
    Public Sub Seleccionar(ByRef Respuesta As Integer, ByRef Cancel As Boolean, Titulo As String, Explicacion As String, OpcionCancelar As Boolean, ParamArray Opciones() As String)
        Seleccionar(Respuesta, Cancel, Titulo, Explicacion, OpcionCancelar, 0, Opciones)
    End Sub
    Public Sub Seleccionar(ByRef Respuesta As Integer, ByRef Cancel As Boolean, Titulo As String, Explicacion As String, OpcionCancelar As Boolean, IndexActivo As Integer, ParamArray Opciones() As String)
        ' Cargamos los datos deparámetro
        xTitulo = Titulo
        xExplicacion = Explicacion
        xOpcionCancelar = OpcionCancelar
        xOpciones = Opciones
        xIndexActivo = IndexActivo

        ' The results below are read only after this call returns, so they hold whatever the click
        ' handlers stored while the form was shown.
        zInterCU.MostrarFormulario(Me, Nothing)

        ' Devolvemos los resultados
        Cancel = xCancelar
        Respuesta = xRespuesta
    End Sub

    Private Sub FormSelecOpciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The gap above the label is reused as the standard spacing, so layout follows whatever
        ' margin the designer gave the label.
        Dim SeparaionBtns As Integer = LabelExplicacion.Top
        Dim AlturaLbl As Integer
        Me.Text = xTitulo
        If String.IsNullOrEmpty(xExplicacion) Then
            LabelExplicacion.Visible = False ' =There is no explanation, so the label is not visible.
            AlturaLbl = SeparaionBtns
            ' New position of the panel.
            PanelOpciones.Top = LabelExplicacion.Top ' = We put the panel where the comment would be.
        Else
            AlturaLbl = SeparaionBtns + LabelExplicacion.Height + SeparaionBtns ' The height of the form will vary if there is a comment.
            LabelExplicacion.Text = xExplicacion
            LabelExplicacion.Visible = True
            ' New position of the panel.
            PanelOpciones.Top = LabelExplicacion.Bottom + SeparaionBtns ' = We put the panel immediately below the comment.
        End If

        ' An empty ParamArray gives 0 here, so every button ends up hidden.
        Dim NumButtom As Integer = xOpciones.Length

        'The height of the panel will vary depending on the number of options.
        PanelOpciones.Height = ((BtnOpcion1.Top + BtnOpcion1.Height) * NumButtom) + BtnOpcion1.Top
        ' Each option takes one button height plus its top margin, plus one trailing margin; for
        ' example, with Top 5, Height 30 and three options, (35*3)+5+gap = 110 plus the gap.
        Dim AltForm As Integer = ((BtnOpcion1.Top + BtnOpcion1.Height) * NumButtom) + BtnOpcion1.Top + SeparaionBtns

        ' Once MostrarBoton turns False it stays False, so with 2 options buttons 1-2 show and 3-5
        ' are hidden; the Text guard avoids indexing past the array.
        Dim MostrarBoton As Boolean = True
        Dim Boton As Integer = 0

        Boton += 1
        If Boton > NumButtom Then MostrarBoton = False

        ' OPTION 1
        BtnOpcion1.Visible = MostrarBoton
        If Boton <= NumButtom Then BtnOpcion1.Text = xOpciones(Boton - 1)

        Boton += 1
        If MostrarBoton AndAlso Boton > NumButtom Then MostrarBoton = False

        ' OPTION 2
        BtnOpcion2.Visible = MostrarBoton
        If Boton <= NumButtom Then BtnOpcion2.Text = xOpciones(Boton - 1)

        Boton += 1
        If MostrarBoton AndAlso Boton > NumButtom Then MostrarBoton = False

        ' OPTION 3
        BtnOpcion3.Visible = MostrarBoton
        If Boton <= NumButtom Then BtnOpcion3.Text = xOpciones(Boton - 1)

        Boton += 1
        If MostrarBoton AndAlso Boton > NumButtom Then MostrarBoton = False

        ' OPTION 4
        BtnOpcion4.Visible = MostrarBoton
        If Boton <= NumButtom Then BtnOpcion4.Text = xOpciones(Boton - 1)

        Boton += 1
        If MostrarBoton AndAlso Boton > NumButtom Then MostrarBoton = False

        ' OPTION 5
        BtnOpcion5.Visible = MostrarBoton
        If Boton <= NumButtom Then BtnOpcion5.Text = xOpciones(Boton - 1)

        BtnOpcion1.TextAlign = ContentAlignment.MiddleCenter
        BtnOpcion2.TextAlign = ContentAlignment.MiddleCenter
        BtnOpcion3.TextAlign = ContentAlignment.MiddleCenter
        BtnOpcion4.TextAlign = ContentAlignment.MiddleCenter
        BtnOpcion5.TextAlign = ContentAlignment.MiddleCenter

        ' Only values 1 to 5 change a font; any other value leaves all buttons regular.
        Select Case xIndexActivo
            Case 1
                BtnOpcion1.Font = New Font(BtnOpcion1.Font.FontFamily, BtnOpcion1.Font.Size, If(xIndexActivo = 1, FontStyle.Bold, FontStyle.Regular))
            Case 2
                BtnOpcion2.Font = New Font(BtnOpcion2.Font.FontFamily, BtnOpcion2.Font.Size, If(xIndexActivo = 2, FontStyle.Bold, FontStyle.Regular))
            Case 3
                BtnOpcion3.Font = New Font(BtnOpcion3.Font.FontFamily, BtnOpcion3.Font.Size, If(xIndexActivo = 3, FontStyle.Bold, FontStyle.Regular))
            Case 4
                BtnOpcion4.Font = New Font(BtnOpcion4.Font.FontFamily, BtnOpcion4.Font.Size, If(xIndexActivo = 4, FontStyle.Bold, FontStyle.Regular))
            Case 5
                BtnOpcion5.Font = New Font(BtnOpcion5.Font.FontFamily, BtnOpcion5.Font.Size, If(xIndexActivo = 5, FontStyle.Bold, FontStyle.Regular))
        End Select

        ' Total height is the label block, the button block, one more gap, the footer and the
        ' caption bar.
        Me.Height = AlturaLbl + AltForm + SeparaionBtns + PanelPie.Height + MyBase.CaptionBarHeight

        ' Without a cancel option the footer is hidden and its height taken back off the form.
        If Not xOpcionCancelar Then
            PanelPie.Visible = False
            Me.Height = Me.Height - PanelPie.Height
            PanelPie.Height = 0
        End If
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        ' Cancelling only works while the footer is shown, so Escape and Alt+F4 do nothing when
        ' OpcionCancelar was False.
        If PanelPie.Visible Then
            xCancelar = True
            Me.Hide()
        End If
    End Sub

    Private Sub BtnOpcion_Click(sender As Object, e As EventArgs) Handles BtnOpcion2.Click, BtnOpcion1.Click, BtnOpcion3.Click, BtnOpcion4.Click, BtnOpcion5.Click
        Dim Obtn As CapaRecursos.BotonGris = CType(sender, CapaRecursos.BotonGris)
        ' The answer is chosen by control Name, so renaming a button in the designer would leave
        ' xRespuesta at its previous value.
        Select Case Obtn.Name
            Case "BtnOpcion1"
                xRespuesta = 1
            Case "BtnOpcion2"
                xRespuesta = 2
            Case "BtnOpcion3"
                xRespuesta = 3
            Case "BtnOpcion4"
                xRespuesta = 4
            Case "BtnOpcion5"
                xRespuesta = 5
        End Select

        ' Reset here because an earlier cancel in the same instance may have set it.
        xCancelar = False
        Me.Hide()
    End Sub

    Private Sub FormSelecOpciones_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Marking the key handled keeps it from being processed further; Alt+F4 is routed through
        ' the same cancel path.
        If e.KeyCode = Keys.Escape OrElse (e.KeyCode = Keys.F4 AndAlso e.Alt) Then
            e.Handled = True
            BtnCancelar_Click(sender, e)
        End If
    End Sub
#End Region

#Region "Traducción"
    ''' <summary>
    ''' Traducir el formulario cogiendo los datos de la tabla correspondiente de la Base de Datos
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        BtnCancelar.Text = Traducs.Traducs.Traduc(577)
    End Sub

#End Region


End Class
