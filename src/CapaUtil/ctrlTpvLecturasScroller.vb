''' <summary>
''' Shows one button per DataTable row in a vertical list and raises ClickOpcion when one is
''' pressed, passing the row index, the button text and the DataRow. CargarDatos builds the buttons
''' and sizes everything, and it must run first because it also sets AvPagRePag and the panel
''' heights that scrolling uses. Scrolling moves PanelOpciones.Top inside the control, where 0 shows
''' the first row and negative values reveal later rows. Each row step is hghtBtn + 2 * mrgnBtn = 55
''' pixels and a page is 8 rows, so 440 pixels. The up and down buttons, the mouse wheel and a
''' button gaining focus all go through the Scroll methods.
''' </summary>
Public Class ctrlTpvLecturasScroller
#Region "Variables privadas"
    Dim hghtBtn As Integer = 49  'Altura de los botones incluyendo el margen
    Dim mrgnBtn As Integer = 3
    Dim MaxOpciones As Integer = 8  'Número de botones visibles simultáneamente
    Dim AvPagRePag As Boolean = False
#End Region

#Region "Eventos"
    Public Event ClickOpcion(ByVal OpcionSeleccionada As ctrlTpvLecturasScroller.ClickOpcionEventArgs)
#End Region

#Region "Funciones privadas"
    Private Sub ScrollInicio()
        PanelOpciones.Top = 0
    End Sub

    ''' <summary>
    ''' Moves the content one row toward the start, clamped at Top = 0. For example, Top -30 plus 55
    ''' gives 25, and Math.Min brings it back to 0.
    ''' </summary>
    Private Sub ScrollUp()
        Dim noMostradaArriba As Integer = PanelOpciones.Top
        noMostradaArriba += hghtBtn + 2 * mrgnBtn
        noMostradaArriba = Math.Min(noMostradaArriba, 0)
        PanelOpciones.Top = noMostradaArriba
    End Sub

    Private Sub ScrollPageUp()
        Dim noMostradaArriba As Integer = PanelOpciones.Top
        noMostradaArriba += (hghtBtn + 2 * mrgnBtn) * MaxOpciones
        noMostradaArriba = Math.Min(noMostradaArriba, 0)
        PanelOpciones.Top = noMostradaArriba
    End Sub

    ''' <summary>
    ''' The lower bound Me.Height - PanelOpciones.Height keeps the last row at the bottom edge. With
    ''' 20 rows (1100 px) in a 440 px control, Top never goes below -660.
    ''' </summary>
    Private Sub ScrollDown()
        Dim noMostradaAbajo As Integer = PanelOpciones.Top
        noMostradaAbajo -= hghtBtn + 2 * mrgnBtn
        noMostradaAbajo = Math.Max(noMostradaAbajo, Me.Height() - PanelOpciones.Height)
        PanelOpciones.Top = noMostradaAbajo
    End Sub

    Private Sub ScrollPageDown()
        Dim noMostradaAbajo As Integer = PanelOpciones.Top
        noMostradaAbajo -= (hghtBtn + 2 * mrgnBtn) * MaxOpciones
        noMostradaAbajo = Math.Max(noMostradaAbajo, Me.Height - PanelOpciones.Height)
        PanelOpciones.Top = noMostradaAbajo
    End Sub

    ''' <summary>
    ''' Gives the same lowest Top as the clamp in ScrollDown and ScrollPageDown, so it jumps
    ''' straight to the last rows.
    ''' </summary>
    Private Sub ScrollFin()
        PanelOpciones.Top = -PanelOpciones.Height + Me.Height
    End Sub

    ''' <summary>
    ''' A button above the view is aligned with its top at mrgnBtn. A button whose top is below the
    ''' view is aligned with its bottom plus the margin at the bottom edge. Example: Top 0, btn.Top
    ''' 495, Height 440 gives a shift of 495 - 440 + 49 + 3 = 107, so Top becomes -107. A button
    ''' whose top is already inside the view is not moved.
    ''' </summary>
    Private Sub ScrollToButton(ByVal btn As Button)
        Dim posicionBtn As Integer = PanelOpciones.Top + btn.Top
        If posicionBtn < 0 Then
            PanelOpciones.Top += -(PanelOpciones.Top + btn.Top) + mrgnBtn
        ElseIf posicionBtn > Me.Height Then
            PanelOpciones.Top -= (btn.Top - (-PanelOpciones.Top + Me.Height) + btn.Height + mrgnBtn)
        End If
    End Sub
#End Region

#Region "Eventos privados"
    Private Sub BotonRestylingRecibeFoco(sender As Object, e As EventArgs)
        Dim Boton As Button = CType(sender, Button)
        ScrollToButton(Boton)
    End Sub

    ''' <summary>
    ''' A negative Delta means the wheel turned toward the user, and that scrolls down one row.
    ''' </summary>
    Private Sub PanelOpciones_MouseWheel(sender As Object, e As MouseEventArgs) Handles PanelOpciones.MouseWheel
        If e.Delta < 0 Then
            ScrollDown()
        Else
            ScrollUp()
        End If
    End Sub
    Private Sub BtnPgUp_Click(sender As Object, e As EventArgs) Handles BtnPgUp.Click
        ScrollInicio()
    End Sub

    ''' <summary>
    ''' Page steps are used only when AvPagRePag is set, which means more than 16 rows are loaded.
    ''' </summary>
    Private Sub BtnUp_Click(sender As Object, e As EventArgs) Handles BtnUp.Click
        If AvPagRePag Then
            ScrollPageUp()
        Else
            ScrollUp()
        End If
    End Sub

    Private Sub BtnDown_Click(sender As Object, e As EventArgs) Handles BtnDown.Click
        If AvPagRePag Then
            ScrollPageDown()
        Else
            ScrollDown()
        End If
    End Sub

    ''' <summary>
    ''' A double click always pages down, even when AvPagRePag is False.
    ''' </summary>
    Private Sub BtnDown_DoubleClick(sender As Object, e As EventArgs) Handles BtnDown.DoubleClick
        ScrollPageDown()
    End Sub

    Private Sub BtnPgDwn_Click(sender As Object, e As EventArgs) Handles BtnPgDwn.Click
        ScrollFin()
    End Sub
#End Region

#Region "Sub públicas"
    Public Sub CargarDatos(ByVal xdt As DataTable, ByVal indexColumnaDesc As Integer, Optional ByVal indexColumnaCod As Integer = 0)

        'Seteo las propiedades de colores, padding, margen, etc del propio ctrl, panel opciones y panel scroll
        Me.Margin = New Padding(0)
        Me.Padding = New Padding(0)
        Me.BorderStyle = BorderStyle.None
        Me.BackColor = System.Drawing.Color.Transparent
        PanelOpciones.Margin = New Padding(0)
        PanelOpciones.Padding = New Padding(0)
        PanelOpciones.BorderStyle = BorderStyle.None
        PanelOpciones.BackColor = System.Drawing.Color.Transparent
        PanelScroll.BackColor = System.Drawing.Color.Transparent

        'Dimensiono el panel del menu y controlo las dimensiones factibles del control
        PanelOpciones.Height = xdt.Rows.Count * (hghtBtn + 2 * mrgnBtn)
        ' Pitch per row is 55. Twenty rows give a panel 1100 px high, while the control itself is
        ' limited to between one row (55) and eight rows (440).
        Dim maxAlt As Integer = MaxOpciones * (hghtBtn + 2 * mrgnBtn)
        Dim minAlt As Integer = hghtBtn + 2 * mrgnBtn

        Dim condicion As Boolean = PanelOpciones.Height > maxAlt
        PanelScroll.MaximumSize = New Size(Me.Width, maxAlt)
        ' With zero rows the control still keeps one row of height, 55 px.
        Me.Height = Math.Min(Math.Max(PanelOpciones.Height, minAlt), maxAlt)
        PanelScroll.Visible = condicion

        ' When the scrollbar panel is visible, the option panel loses its width so both fit. The
        ' width is kept non-negative.
        If PanelOpciones.Height <= maxAlt Then
            PanelOpciones.Width = Me.Width
        Else
            PanelOpciones.Width = Math.Max(Me.Width - PanelScroll.Width, 0)
        End If

        AvPagRePag = xdt.Rows.Count() > 2 * MaxOpciones

        'Relleno el panel de opciones con los botones de cada opción
        Me.SuspendLayout()
        ' Handlers are detached before the old buttons are disposed.
        For Each xControl As Control In PanelOpciones.Controls
            RemoveHandler xControl.Click, AddressOf BotonRestylingPulsado
            RemoveHandler xControl.GotFocus, AddressOf BotonRestylingRecibeFoco
        Next

        ' The old buttons are copied to an array first, because disposing a control while
        ' enumerating the Controls collection would change the collection during the loop.
        Dim anteriores(PanelOpciones.Controls.Count - 1) As Control
        PanelOpciones.Controls.CopyTo(anteriores, 0)
        PanelOpciones.Controls.Clear()
        For Each xControl As Control In anteriores
            ' Each button gets its own new Font in this method, so the font is released together
            ' with the button.
            Dim fuente As Font = xControl.Font
            xControl.Dispose()
            fuente.Dispose()
        Next

        For FilaCounter As Integer = 0 To xdt.Rows.Count - 1
            Dim dr As DataRow = xdt.Rows(FilaCounter)
            Dim texto As String
            Dim Datos As String = ""
            Dim Descrip As String = ""

            Datos = dr(indexColumnaCod).ToString()

            Descrip = dr(indexColumnaDesc).ToString

            ' Text rules. An empty description shows only the code. A numeric code above 0 gives
            ' "5 - Agua". A numeric code of 0 or less gives "Agua". A non-numeric code such as
            ' "A1" gives "A1 - Agua".
            If String.IsNullOrEmpty(Descrip) Then
                texto = Datos
            Else
                If IsNumeric(Datos) Then
                    If Decimal.Parse(Datos) > 0 Then
                        texto = String.Format("{0} - {1}", Datos, Descrip)
                    Else
                        texto = String.Format("{0}", Descrip)
                    End If
                Else
                    texto = String.Format("{0} - {1}", Datos, Descrip)
                End If
            End If
            ' These arguments are stored in the button's Tag, and BotonRestylingPulsado reads them
            ' back from there.
            Dim valores As New ctrlTpvLecturasScroller.ClickOpcionEventArgs(FilaCounter, texto, xdt.Rows(FilaCounter))
            ' The button width leaves 2 * (mrgnBtn + 2) = 10 px less than the option panel width.
            Dim xBoton As New Button() With {
                .Text = texto,
                .Tag = valores,
                .BackColor = SystemColors.ControlLight,
                .FlatStyle = FlatStyle.Flat,
                .Font = New Font("Arial", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)),
                .Name = "Opcion" & FilaCounter,
                .Margin = New Padding(mrgnBtn),
                .Size = New Size(PanelOpciones.Width() - 2 * (mrgnBtn + 2), hghtBtn)
            }
            PanelOpciones.Controls.Add(xBoton)
            AddHandler xBoton.Click, AddressOf BotonRestylingPulsado
            AddHandler xBoton.GotFocus, AddressOf BotonRestylingRecibeFoco
        Next
        Me.ResumeLayout()
    End Sub
#End Region

#Region "Propiedades públicas"
    ''' <summary>
    ''' Returns the full content height, capped at eight rows. With 3 rows this is 165, and with 20
    ''' rows it is 440.
    ''' </summary>
    Public ReadOnly Property AlturaDeLosDatosCargados As Integer
        Get
            Return Math.Min(PanelOpciones.Height, PanelScroll.MaximumSize.Height)
        End Get
    End Property
#End Region

    ''' <summary>
    ''' The event data comes from the sender's Tag. If anything fails, the message is shown through
    ''' zInterCU.MessageBoxOk instead of being passed on to the caller.
    ''' </summary>
    Private Sub BotonRestylingPulsado(sender As Object, e As EventArgs)
        ' Exceptions thrown by ClickOpcion handlers are also caught and reported here.
        Try
            Dim args As ctrlTpvLecturasScroller.ClickOpcionEventArgs = CType(CType(sender, Control).Tag, ctrlTpvLecturasScroller.ClickOpcionEventArgs)
            RaiseEvent ClickOpcion(args)
        Catch ex As Exception
            'Los campos del evento ClickOpcionEventArgs deberían asentarse igual para que no salte ningún fallo
            'todo lo que pase por este evento
            'Debería ser manejable siempre
            zInterCU.MessageBoxOk(ex.Message, zMsgBox.EstiloBasico.Medio, 0, False)
        End Try
    End Sub

    ''' <summary>
    ''' A read-only carrier of the pressed row. Its values are fixed when CargarDatos builds the
    ''' button, and the same instance is reused on every click of that button.
    ''' </summary>
    Public Class ClickOpcionEventArgs
        Inherits EventArgs

        Private mIndice As Integer
        Private mDr As DataRow
        Private mDescripcion As String

        Public ReadOnly Property Indice As Integer
            Get
                Return mIndice
            End Get
        End Property

        Public ReadOnly Property Descripcion As String
            Get
                Return mDescripcion
            End Get
        End Property

        Public ReadOnly Property Datos As DataRow
            Get
                Return mDr
            End Get
        End Property

        Sub New(pIndice As Integer, pDescripcion As String, pDr As DataRow)
            mDescripcion = pDescripcion
            mIndice = pIndice
            mDr = pDr
        End Sub
    End Class
End Class
