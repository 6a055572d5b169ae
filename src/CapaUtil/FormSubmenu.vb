' Shows the sub-options of a chosen menu option as a grid of lettered buttons, 32 to a page.
' Selecciona splits the sub-options into pages, draws the first page with VisualizaOpcionesMenu
' and then displays the form. BotonMasOpciones cycles through the pages, and each redraw disposes
' the previous buttons and the FocoBotonera helper. Clicks on enabled buttons and keys resolved by
' FocoBotonera both end in EjecutarComando, which hides the form while a menu command runs and
' shows it again afterwards. Escape, Alt+F4 and the exit button close the form.
Imports Traducs

Partial Public Class FormSubmenu

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        ' Runs after InitializeComponent so the controls already exist; the title set here is
        ' replaced by the option's description in Selecciona.
        TraducirFormulario()
        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
    End Sub

    ''' <summary>
    ''' Buttons of the page on screen, indexed in the same order as that page's options, and rebuilt
    ''' on every page change.
    ''' </summary>
    Private boton() As CapaRecursos.BotonGris
    ''' <summary>
    ''' Keyboard focus and hotkey helper for the current page, recreated for each page; the exit
    ''' button is registered in it last.
    ''' </summary>
    Private FocoBotonera As zClsFocoBotonera

    ''' <summary>
    ''' One hotkey letter per button index, 36 in all; a page holds at most 32 options, so
    ''' Substring(siguiente, 1) stays within the string.
    ''' </summary>
    Dim sTeclas As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ1234567890"

    ''' <summary>
    ''' Pages of at most 32 options each, filled by GeneraPaginasOpciones.
    ''' </summary>
    Dim PaginadoOpciones As New List(Of List(Of zClsOpcionMenu))
    Dim PaginaActivaIndex As Integer

    Public Sub Selecciona(ByVal opcion As zClsOpcionMenu)
        lblTitulo.Text = opcion.Descripcion
        GeneraPaginasOpciones(opcion.SubOpciones)

        ' Centres the exit button horizontally in Panel1 using integer division.
        BotonSalir.Left = (Panel1.Width - BotonSalir.Width) \ 2

        ' The more-options button appears only when there is more than one page; for example, 40
        ' sub-options give pages of 32 and 8.
        If PaginadoOpciones.Count > 1 Then
            BotonMasOpciones.Visible = True
            PaginaActivaIndex = 0
        End If

        ' Requires at least one page, so the option must have sub-options.
        VisualizaOpcionesMenu(PaginadoOpciones(0))

        zInterCU.MostrarFormulario(Me, Nothing)
    End Sub

    Private Sub BotonMasOpciones_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonMasOpciones.Click

        ' Wraps around: with 3 pages, index 2 advances to 3, which is reset to 0, so the first
        ' page follows the last.
        PaginaActivaIndex += 1
        If PaginaActivaIndex >= PaginadoOpciones.Count Then PaginaActivaIndex = 0

        VisualizaOpcionesMenu(PaginadoOpciones(PaginaActivaIndex))
    End Sub

    ''' <summary>
    ''' Splits the list into consecutive chunks of 32 in their original order; a shorter final chunk
    ''' becomes its own page, and an empty input adds no page.
    ''' </summary>
    Private Sub GeneraPaginasOpciones(ByVal SubOpciones As List(Of zClsOpcionMenu))
        Dim aux As List(Of zClsOpcionMenu) = Nothing
        For Each opc As zClsOpcionMenu In SubOpciones
            If aux Is Nothing Then aux = New List(Of zClsOpcionMenu)

            aux.Add(opc)

            If aux.Count = 32 Then
                PaginadoOpciones.Add(aux)
                aux = Nothing
            End If
        Next
        If aux IsNot Nothing Then PaginadoOpciones.Add(aux)

    End Sub

    Private Sub VisualizaOpcionesMenu(ByVal SubOpciones As List(Of zClsOpcionMenu))

        ' Painting stays suspended while buttons are removed and added and resumes at the end, so
        ' the rebuild is not drawn step by step.
        PanelFondo.PaintingSuspend()

        ' The previous page's helper and buttons are disposed before new ones are made; each
        ' button is taken off PanelFondo first.
        If FocoBotonera IsNot Nothing Then FocoBotonera.Dispose()

        If boton IsNot Nothing Then
            For Each o As CapaRecursos.BotonGris In boton
                If o IsNot Nothing Then
                    PanelFondo.Controls.Remove(o)
                    o.Visible = False
                    o.Dispose()
                End If
            Next
            boton = Nothing
        End If

        ' A new helper per page, so its list holds only this page's buttons plus the exit button.
        FocoBotonera = New zClsFocoBotonera(Color.FromArgb(255, 231, 181), 3)

        Dim siguiente As Integer
        Dim indiceFinBotones As Integer = SubOpciones.Count - 1
        ReDim boton(indiceFinBotones)

        '+ Calcular dimensiones del grid de botones
        '+ Calcular el número de columnas en función del número de Botones
        Dim NumBotones As Integer = indiceFinBotones + 1
        Dim Columnas, Apilados As Integer
        ' Chooses the grid shape from the button count: up to 7 buttons fit in one column, and
        ' more columns are added as the count grows, up to 4 columns of 8 for a full page of 32.
        ' With no buttons no case matches, Columnas stays 0 and the loops create nothing.
        Select Case NumBotones
            Case 1
                Columnas = 1 : Apilados = 1
            Case 2
                Columnas = 1 : Apilados = 2
            Case 3
                Columnas = 1 : Apilados = 3
            Case 4
                Columnas = 1 : Apilados = 4
            Case 5
                Columnas = 1 : Apilados = 5
            Case 6
                Columnas = 1 : Apilados = 6
            Case 7
                Columnas = 1 : Apilados = 7
            Case 8
                Columnas = 2 : Apilados = 4
            Case 9
                Columnas = 2 : Apilados = 5
            Case 10
                Columnas = 2 : Apilados = 5
            Case 11
                Columnas = 2 : Apilados = 6
            Case 12
                Columnas = 2 : Apilados = 6
            Case 13
                Columnas = 2 : Apilados = 7
            Case 14
                Columnas = 2 : Apilados = 7
            Case 15
                Columnas = 3 : Apilados = 5
            Case 16
                Columnas = 3 : Apilados = 6
            Case 17
                Columnas = 3 : Apilados = 6
            Case 18
                Columnas = 3 : Apilados = 6
            Case 19
                Columnas = 3 : Apilados = 7
            Case 20
                Columnas = 3 : Apilados = 7
            Case 21
                Columnas = 3 : Apilados = 7
            Case 22
                Columnas = 4 : Apilados = 6
            Case 23
                Columnas = 4 : Apilados = 6
            Case 24
                Columnas = 4 : Apilados = 6
            Case 25
                Columnas = 4 : Apilados = 7
            Case 26
                Columnas = 4 : Apilados = 7
            Case 27
                Columnas = 4 : Apilados = 7
            Case 28
                Columnas = 4 : Apilados = 7
            Case 29
                Columnas = 4 : Apilados = 8
            Case 30
                Columnas = 4 : Apilados = 8
            Case 31
                Columnas = 4 : Apilados = 8
            Case 32
                Columnas = 4 : Apilados = 8

            Case Is > 32
                Columnas = 4
                Apilados = 8
        End Select

        Dim AnchoBoton, LargoBoton, TamanyoHuecoEntreBotonesX, TamanyoHuecoEntreBotonesY As Integer

        '+ Dimensiones del botón
        Select Case Columnas
            ' Wider grids use narrower buttons and column slots; each button is centred in a slot
            ' TamanyoHuecoEntreBotonesX wide.
            Case 1 : AnchoBoton = 300 : TamanyoHuecoEntreBotonesX = 350
            Case 2 : AnchoBoton = 300 : TamanyoHuecoEntreBotonesX = 350
            Case 3 : AnchoBoton = 260 : TamanyoHuecoEntreBotonesX = 300
            Case 4 : AnchoBoton = 220 : TamanyoHuecoEntreBotonesX = 250
        End Select
        LargoBoton = 50
        TamanyoHuecoEntreBotonesY = 60
        siguiente = 0
        '+ Para distintas Columnas
        For x As Integer = 0 To Columnas - 1
            '+ Para distintos Apilados
            For y As Integer = 0 To Apilados - 1
                ' Buttons fill the grid column by column, and the last column may be partly empty.
                ' For example, 9 options in 2 columns of 5 put options 0 to 4 in the first column,
                ' and option 5 (letter F) starts the second.
                If siguiente < NumBotones Then
                    boton(siguiente) = New CapaRecursos.BotonGris
                    boton(siguiente).Letra = sTeclas.Substring(siguiente, 1)
                    boton(siguiente).Text = SubOpciones(siguiente).Descripcion
                    boton(siguiente).Size = New System.Drawing.Size(AnchoBoton, LargoBoton)
                    ' The position is the column offset, plus centring within the slot, plus
                    ' centring of the whole grid on the form. With 3 columns (slot 300, button
                    ' 260) and a form 1000 wide, column 1 sits at 300 + 20 + 50 = 370. Top follows
                    ' the same pattern with rows.
                    boton(siguiente).Left = x * TamanyoHuecoEntreBotonesX + (TamanyoHuecoEntreBotonesX - AnchoBoton) \ 2 + (Me.Width - TamanyoHuecoEntreBotonesX * Columnas) \ 2
                    boton(siguiente).Top = y * TamanyoHuecoEntreBotonesY + (TamanyoHuecoEntreBotonesY - LargoBoton) \ 2 + (Me.Height - TamanyoHuecoEntreBotonesY * Apilados) \ 2

                    ' Only enabled options carry their option in Tag and get a click handler;
                    ' disabled ones are greyed, but are still registered in FocoBotonera with
                    ' their letter.
                    If (SubOpciones(siguiente).Habilitada = True) Then
                        boton(siguiente).Tag = SubOpciones(siguiente)
                        AddHandler boton(siguiente).Click, AddressOf Evento_Click
                    Else
                        boton(siguiente).Enabled = False
                    End If
                    PanelFondo.Controls.Add(boton(siguiente))
                    FocoBotonera.AddBoton(boton(siguiente), boton(siguiente).Letra)

                    siguiente += 1
                End If
            Next
        Next

        FocoBotonera.AddBoton(BotonSalir, "<SALIR>")

        ' Called after all buttons are added, so the new buttons are included when the form is
        ' scaled.
        ClsAutoScale.escalaForm(Me)

        ' Index 0 is the first option's button, the first one registered in the helper.
        FocoBotonera.EnfocaBoton(0)

        PanelFondo.PaintingResume()

    End Sub

    Private Sub Evento_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Tag holds the zClsOpcionMenu set in VisualizaOpcionesMenu; only enabled buttons have
        ' this handler.
        Dim Comando As Object = CType(sender, CapaRecursos.BotonGris).Tag
        EjecutarComando(Comando)
    End Sub

    Private Sub BotonSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonSalir.Click
        Me.Close()
    End Sub

    Private Sub FormSubmenu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape and Alt+F4 close the form before the key reaches FocoBotonera.
        If e.KeyCode = System.Windows.Forms.Keys.Escape _
         OrElse (e.KeyCode = System.Windows.Forms.Keys.F4 AndAlso e.Alt) Then
            e.Handled = True
            Me.Close()
            Exit Sub
        End If

        ' cerrar starts False; a command returned by ProcesaTecla runs first, and the form closes
        ' only if cerrar is True afterwards.
        Dim cerrar As Boolean
        Dim coman As Object = FocoBotonera.ProcesaTecla(e.KeyCode, cerrar)
        If Not coman Is Nothing Then EjecutarComando(coman)

        If cerrar Then
            e.Handled = True
            Me.Close()
        End If

    End Sub

    Private Sub EjecutarComando(ByVal Comando As Object)

        ' Options that EsOpcionLibre rejects are treated as menus: the submenu is hidden while
        ' they run and shown again when SeleccionarComando returns.
        Dim EsMenu As Boolean = Not zClsOpcionesMenuGeneral.EsOpcionLibre(Comando)

        If EsMenu Then
            Me.Visible = False
        End If
        ' Lets pending window messages, such as the hide, be processed before the command starts.
        Application.DoEvents()

        zClsOpcionesMenuGeneral.SeleccionarComando(Comando, True, Nothing, False, Nothing)

        Try
            ' The command may have closed or disposed this form, so IsDisposed is checked before
            ' showing it again.
            If EsMenu AndAlso Not Me.IsDisposed Then Me.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Protected Overridable Sub TraducirFormulario()

        BotonSalir.Text = Traduc(608) 'Salir
        lblTitulo.Text = Traduc(1575) 'Utilidades
        BotonMasOpciones.Text = Traduc(20890)
    End Sub

End Class
