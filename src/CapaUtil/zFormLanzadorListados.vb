''' <summary>
''' Shows one button per entry of LS.Listados in pages of up to 20, and runs a listing when its
''' button is clicked or its hotkey is pressed. Each button's Tag holds its zClsListado, which
''' EjecutarListado calls with Visualizar(True). Selecciona must run zCrearBotones before
''' zCrearPaginas, because the page split reads TotalBotones. zMostrarBotones lays out the page at
''' pPagina and resets pFoco. DibujaFoco then frames either the focused button or the exit button
''' with lblFoco, so the key handler and the page buttons all work on this shared page and focus
''' state.
''' </summary>
Public Class zFormLanzadorListados
    Dim boton() As CapaRecursos.BotonGris
    Dim InfoPagina() As ClsPagina
    ''' <summary>
    ''' pFoco is a slot within the current page: 0 to nBotones - 1 is a listing button, and nBotones
    ''' means the exit button.
    ''' </summary>
    Dim pFoco, pPagina, TotalPaginas, TotalBotones As Integer
#Region "SELECCIONAR"
    ''' <summary>
    ''' The button and page arrays are built before the form is shown, and are released only once
    ''' MostrarFormulario returns.
    ''' </summary>
    Sub Selecciona(ByVal Titulo As String, ByVal LS As zClsSelectorListados)
        lblTitulo.Text = Titulo
        zCrearBotones(LS)
        zCrearPaginas()
        pPagina = 0
        zMostrarBotones()

        zInterCU.MostrarFormulario(Me, Nothing)

        ' Tag is cleared so the listing objects are no longer reachable from the buttons, and
        ' Dispose also removes each button from PanelFondo.
        If Not boton Is Nothing Then
            For Each B As CapaRecursos.BotonGris In boton
                B.Tag = Nothing
                B.Dispose()
            Next
            boton = Nothing
            boton = Nothing
        End If

        If Not InfoPagina Is Nothing Then
            InfoPagina = Nothing
            InfoPagina = Nothing
        End If

    End Sub
#End Region
#Region "CREAR Y MOSTRAR BOTONES"
    ''' <summary>
    ''' A slot's position on the page picks its hotkey character. Because a page holds at most 20
    ''' buttons, only A to T are ever assigned.
    ''' </summary>
    Private sTeclas As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ1234567890"
    Private Sub zCrearBotones(ByVal LS As zClsSelectorListados)
        Dim Apariencia As New Infragistics.Win.Appearance
        Dim i As Integer
        ' TotalBotones is the element count of LS.Listados, from its upper bound plus one.
        TotalBotones = LS.Listados.GetUpperBound(0) + 1
        ReDim boton(TotalBotones - 1)
        For i = 0 To TotalBotones - 1
            boton(i) = New CapaRecursos.BotonGris()
            boton(i).Refresh()
            ' Buttons stay hidden until zMostrarBotones places the ones of the current page.
            boton(i).Visible = False
            boton(i).Tag = LS.Listados(i)
            AddHandler boton(i).Click, AddressOf Me.Evento_Click
            PanelFondo.Controls.Add(boton(i))
        Next
    End Sub
    Private Sub zCrearPaginas()
        'Dado el numero de botones, calculamos cuantas paginas hay de 20 botones cada una
        Dim nb, i As Integer
        Dim NC As Integer
        Dim NF As Integer
        Dim BotonInicial As Integer = 0
        Dim MaxBotones As Integer = 20
        ' The count is rounded up. For example, 45 buttons give 45 / 20 = 2.25, so 3 pages.
        TotalPaginas = System.Math.Ceiling(CDec(TotalBotones) / MaxBotones)
        ReDim InfoPagina(TotalPaginas - 1)
        For i = 0 To TotalPaginas - 1
            InfoPagina(i) = New ClsPagina
        Next
        nb = TotalBotones
        For Each Pág As ClsPagina In InfoPagina
            If nb > MaxBotones Then
                Pág.nBotones = MaxBotones
            Else
                Pág.nBotones = nb
            End If
            ' Up to 10 buttons go in one column with one row each. From 11 to 20 buttons there are
            ' two columns, with NF equal to half the count rounded up; for example, 13 buttons
            ' give 2 columns of 7 rows.
            Select Case Pág.nBotones
                Case 1
                    NC = 1
                    NF = 1
                Case 2
                    NC = 1
                    NF = 2
                Case 3
                    NC = 1
                    NF = 3
                Case 4
                    NC = 1
                    NF = 4
                Case 5
                    NC = 1
                    NF = 5
                Case 6
                    NC = 1
                    NF = 6
                Case 7
                    NC = 1
                    NF = 7
                Case 8
                    NC = 1
                    NF = 8
                Case 9
                    NC = 1
                    NF = 9
                Case 10
                    NC = 1
                    NF = 10
                Case 11
                    NC = 2
                    NF = 6
                Case 12
                    NC = 2
                    NF = 6
                Case 13
                    NC = 2
                    NF = 7
                Case 14
                    NC = 2
                    NF = 7
                Case 15
                    NC = 2
                    NF = 8
                Case 16
                    NC = 2
                    NF = 8
                Case 17
                    NC = 2
                    NF = 9
                Case 18
                    NC = 2
                    NF = 9
                Case 19
                    NC = 2
                    NF = 10
                Case 20
                    NC = 2
                    NF = 10
            End Select
            ' Both layouts use the same button and column widths, so only NC and NF differ between
            ' them.
            Select Case NC
                Case 1 'solo 1 columna
                    Pág.AnchoBoton = 470
                    Pág.AnchoColumna = 500
                Case 2 'dos columnas
                    Pág.AnchoBoton = 470
                    Pág.AnchoColumna = 500
            End Select
            Pág.NC = NC
            Pág.NF = NF
            ' Start indexes accumulate across pages. With 45 buttons, the pages start at 0, 20 and
            ' 40 and hold 20, 20 and 5 buttons.
            Pág.nBotonInicial = BotonInicial
            BotonInicial += Pág.nBotones
            nb -= Pág.nBotones
        Next
    End Sub
    Private Sub zMostrarBotones()
        Dim NC, AB, BotonInicial, AnchoBoton, BotV, i, j, k As Integer
        Dim W As Integer = 50
        Dim X As Integer
        Dim Y As Integer = 60

        With InfoPagina(pPagina)
            BotonInicial = .nBotonInicial
            BotV = .nBotones
            NC = .NC
            AB = .NF
            AnchoBoton = .AnchoBoton
            X = .AnchoColumna
        End With

        'primero oculto todos los botones
        For i = 0 To TotalBotones - 1
            boton(i).Visible = False
        Next

        'acontinuacion vuelvo a mostrar y posicionar
        k = 0
        ' Buttons fill column 0 top to bottom and then column 1, and BotV stops the filling when
        ' the page runs out. With 13 buttons, column 0 gets 7 and column 1 gets 6.
        For i = 0 To NC - 1
            For j = 0 To AB - 1
                If BotV > 0 Then
                    boton(BotonInicial).Letra = sTeclas.Substring(k, 1)
                    boton(BotonInicial).Text = CType(boton(BotonInicial).Tag, zClsListado).TituloListado
                    boton(BotonInicial).Size = New Size(AnchoBoton, W)
                    ' The column offset, plus centring inside the 500-wide column, plus centring
                    ' the whole grid in the form width. If the form were 1100 wide with two
                    ' columns, column 1 would start at 500 + 15 + 50 = 565.
                    boton(BotonInicial).Left = i * X + (X - AnchoBoton) \ 2 + (Width - X * NC) \ 2
                    ' Each row is 60 high for a 50-high button, which leaves 5 above it, and the
                    ' grid is centred in the form height.
                    boton(BotonInicial).Top = j * Y + (Y - W) \ 2 + (Height - Y * AB) \ 2
                    boton(BotonInicial).Visible = True
                    BotonInicial += 1
                    k += 1
                    BotV -= 1
                End If
            Next
        Next

        ' Every page change puts the focus back on the first button of the page.
        pFoco = 0
        DibujaFoco()

        BotonSalir.Left = (Panel1.Width - BotonSalir.Width) \ 2

        ' The page arrows are updated only when there is more than one page; with a single page
        ' they keep their designer visibility.
        If TotalPaginas > 1 Then
            If pPagina = 0 Then
                'primera página
                BotonPagMenos.Visible = False
                BotonPagMas.Visible = True
            ElseIf pPagina >= TotalPaginas - 1 Then
                'ultima página
                BotonPagMenos.Visible = True
                BotonPagMas.Visible = False
            Else
                'página intermedia
                BotonPagMenos.Visible = True
                BotonPagMas.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The label is set 4 pixels larger than its target on each side and sent behind it, so it
    ''' shows as a border. It is moved to the target's parent because the listing buttons live in
    ''' PanelFondo.
    ''' </summary>
    Private Sub DibujaFoco()
        Dim Suma As Integer = 4
        Dim T, L, W, H As Integer
        Dim BotV, BotN As Integer
        With InfoPagina(pPagina)
            BotV = .nBotones
            BotN = .nBotonInicial + pFoco
        End With

        ' BotN is clamped so it never indexes past the last created button.
        If BotN > TotalBotones - 1 Then BotN = TotalBotones - 1
        If pFoco < BotV Then
            If boton(BotN) Is Nothing Then Exit Sub
            With boton(BotN)
                lblFoco.Parent = .Parent
                T = .Top
                L = .Left
                W = .Width
                H = .Height
            End With
        Else
            With BotonSalir
                lblFoco.Parent = .Parent
                T = .Top
                L = .Left
                W = .Width
                H = .Height
            End With
        End If
        Try
            lblFoco.Location = New Point(L - Suma, T - Suma)
            lblFoco.Size = New Size(W + (Suma * 2), H + (Suma * 2))
            lblFoco.SendToBack()
            lblFoco.Refresh()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PaginaMenos()
        ' Both paging methods act only when the matching arrow is visible, so PageUp and PageDown
        ' keep the same limits as the on-screen buttons.
        If BotonPagMenos.Visible Then
            pPagina -= 1
            If pPagina < 0 Then pPagina = 0
            zMostrarBotones()
        End If
    End Sub
    Private Sub PaginaMas()
        If BotonPagMas.Visible Then
            pPagina += 1
            If pPagina >= TotalPaginas Then pPagina = TotalPaginas - 1
            zMostrarBotones()
        End If
    End Sub
#End Region
#Region "EVENTOS"
    Private Sub Evento_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        EjecutarListado(sender)
    End Sub
    Private Sub BotonSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonSalir.Click
        Me.Close()
    End Sub
    Private Sub FormSubmenu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Key codes for A to Z and 0 to 9 equal their uppercase character codes, so Opcion is the
        ' hotkey's slot, or -1 for any other key.
        Dim Opcion As Integer = sTeclas.IndexOf(Chr(e.KeyCode))
        Dim BotN, BotV As Integer
        With InfoPagina(pPagina)
            BotN = .nBotonInicial
            BotV = .nBotones
        End With

        If e.KeyCode = Keys.Escape OrElse (e.KeyCode = Keys.F4 AndAlso e.Alt = True) Then
            e.Handled = True
            DibujaFoco()
            Me.Close()
            Exit Sub
        End If

        If e.KeyCode = Keys.PageUp Then PaginaMenos()
        If e.KeyCode = Keys.PageDown Then PaginaMas()

        ' Up and Down cycle through the slots 0 to BotV, where slot BotV is the exit button. On a
        ' 5-button page, Up from 0 goes to 5, and Down from 5 wraps back to 0.
        If e.KeyCode = Keys.Up Then
            pFoco -= 1
            If pFoco < 0 Then pFoco = BotV
            DibujaFoco()
            Exit Sub
        End If
        If e.KeyCode = Keys.Down Then
            pFoco += 1
            If pFoco > BotV Then pFoco = 0
            DibujaFoco()
            Exit Sub
        End If

        ' Enter on the exit slot closes the form; on any other slot it acts like that slot's
        ' hotkey.
        If e.KeyCode = Keys.Enter Then
            If pFoco = BotV Then
                Me.Close()
                Exit Sub
            Else
                Opcion = pFoco
            End If
        End If

        ' Hotkeys past the page's button count are ignored; for example, F does nothing on a
        ' 5-button page. Disabled buttons are skipped, and Update repaints the focus frame before
        ' the listing runs.
        If Opcion >= 0 And Opcion < BotV Then
            BotN += Opcion
            If BotN > TotalBotones - 1 Then BotN = TotalBotones - 1
            If boton(BotN).Enabled Then
                pFoco = Opcion
                DibujaFoco()
                Me.Update()
                EjecutarListado(boton(BotN))
            End If
        End If

    End Sub
    Private Sub BotonPagMenos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonPagMenos.Click
        PaginaMenos()
    End Sub
    Private Sub BotonPagMas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonPagMas.Click
        PaginaMas()
    End Sub
#End Region
    ''' <summary>
    ''' The sender must be a BotonGris whose Tag holds the zClsListado set in zCrearBotones.
    ''' </summary>
    Private Sub EjecutarListado(ByVal Boton As Object)
        If Boton Is Nothing Then Exit Sub
        CType(CType(Boton, CapaRecursos.BotonGris).Tag, zClsListado).Visualizar(True)
    End Sub

    Public Sub New()
        InitializeComponent()
        TraducirFormulario()
    End Sub

    ''' <summary>
    ''' Overridable so that derived forms can translate more controls; the exit text comes from the
    ''' translation table in upper case.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        BotonSalir.Text = Traducs.Traducs.Traduc(608).ToUpper
    End Sub

    ''' <summary>
    ''' Layout of one page: its button count, the index of its first button, its rows (NF) and
    ''' columns (NC), and its widths.
    ''' </summary>
    Private Class ClsPagina
        Public nBotones As Integer
        Public nBotonInicial As Integer
        Public NF As Integer
        Public NC As Integer
        Public AnchoBoton As Integer
        Public AnchoColumna As Integer
    End Class
End Class
