' Draws a planning grid on a TableLayoutPanel: row 0 holds resource headers, column 0 holds
' interval labels, and every other cell is a slot painted in OnCellPaint.
' InicializarFilasYColumnas builds the grid plus two dictionaries translating cell positions to
' (resource key, interval key) points and back; appointments become labels placed and row-spanned
' through them, with selection state held in each label's BackColor. Clicks store pixel points in
' mRectSeleccion, and the next paint turns the cells they touch into mCeldasSeleccionadas, which
' SeleccionDeCeldasActual reads back. RealizaScroll scrolls by collapsing row and column styles to
' zero size.
Imports System.Drawing.Text
Imports System.Text

Public Class TableLayoutPlanning
    Inherits TableLayoutPanel
    Implements IVisorCitas

    ''' <summary>
    ''' Raised by OnMouseClick in move mode after mCeldasSeleccionadas already holds the target
    ''' cell, so handlers can read it through SeleccionDeCeldasActual.
    ''' </summary>
    Public Event SeleccionMoverFinalizada()
    ''' <summary>
    ''' LinealPorRecurso limits a selection to one column, that is one resource, over several rows;
    ''' Rectangular accepts any block of cells.
    ''' </summary>
    Enum enumTipoSeleccion As Short
        LinealPorRecurso = 0
        Rectangular = 1
    End Enum

    ''' <summary>
    ''' Maps a data cell (column, row) to Point(resource key, interval key). It also holds one row
    ''' beyond the last grid row, so the last interval key can act as an end boundary.
    ''' </summary>
    Private DicCoordenadasADatos As Dictionary(Of TableLayoutPanelCellPosition, Point)
    ''' <summary>
    ''' Inverse of DicCoordenadasADatos, filled in the same loop, so both always hold the same
    ''' pairs.
    ''' </summary>
    Private DicDatosACoordenadas As Dictionary(Of Point, TableLayoutPanelCellPosition)

    ''' <summary>
    ''' Fixed pixel width of the interval column 0 and height of the header row 0; click and size
    ''' arithmetic subtracts them to reach the data cells.
    ''' </summary>
    Dim mAnchuraIntervalos As Integer = 80
    Dim mAlturaCabecera As Integer = 40
    ''' <summary>
    ''' Number of data rows and columns shown at once; RealizaScroll collapses the others to zero
    ''' size.
    ''' </summary>
    Dim mFilasVisibles As Integer = 10
    Dim mColumnasVisibles As Integer = 10

    ''' <summary>
    ''' Brushes are disposed and replaced by their property setters.
    ''' </summary>
    Dim mColorFondoCeldas As SolidBrush = New SolidBrush(Color.White)
    Dim mColorCeldasSeleccionadas As SolidBrush = New SolidBrush(Color.Blue)
    Dim mColorPrimeraCeldaSeleccionada As SolidBrush = New SolidBrush(Color.Blue)
    ''' <summary>
    ''' These appointment colours also act as state: CitaMouseClick and DeseleccionarTodo tell
    ''' normal, blocked and selected labels apart by comparing BackColor with them, so the four must
    ''' differ from each other.
    ''' </summary>
    Dim mColorCita As Drawing.Color = Color.Green
    Dim mColorCitaSeleccionada As Drawing.Color = Color.Yellow
    Dim mColorCabecera As Drawing.Color = Color.FromArgb(255, 255, 255, 128)
    Dim mColorIntervalos As Drawing.Color = Color.FromArgb(255, 255, 128, 64)
    Dim mColorCitaBloqueada As Color = Color.Red
    Dim mColorCitaBloqueadaSeleccionada As Color = Color.Purple
    Dim mColorLetraCitaBloqueada As Color = Color.White
    ''' <summary>
    ''' Pixel size of one visible data column and row, computed from the client size; zero until the
    ''' grid is built.
    ''' </summary>
    Dim mTamanyoColumna As Single = 0
    Dim mTamanyoFila As Single = 0
    ''' <summary>
    ''' The appointment label currently selected, or Nothing.
    ''' </summary>
    Dim mCitaSeleccionada As Control
    Dim mFuenteCita As Font
    Dim mColorLetraCita As Color = Color.Black
    Dim mModoMover As Boolean = False

    Dim mTipoSeleccion As enumTipoSeleccion = enumTipoSeleccion.LinealPorRecurso
    ''' <summary>
    ''' Selection in client pixels: Location is the first clicked point and Size stretches to the
    ''' second; OnCellPaint decides which cells this covers.
    ''' </summary>
    Dim mRectSeleccion As Rectangle
    ''' <summary>
    ''' True while a first cell is anchored and the next click should complete the selection.
    ''' </summary>
    Dim mSeleccionandoConMouse As Boolean
    ''' <summary>
    ''' Bounds of the anchored cell, set during painting; OnMouseClick ignores second clicks inside
    ''' it and tests them against its row and column.
    ''' </summary>
    Dim mRectPrimeraCeldaSeleccionada As Rectangle
    ''' <summary>
    ''' Cell indices, not a size: X and Y are the first selected cell, Width the last column and
    ''' Height the row after the last one, which gives the exclusive end interval.
    ''' </summary>
    Dim mCeldasSeleccionadas As Rectangle = New Rectangle()
    Dim mSegundoPuntoSeleccion As Point
    Dim mPrimerPuntoSeleccion As Point

    ''' <summary>
    ''' Pixels on each side of a grid line within which a click is ignored.
    ''' </summary>
    Const MARGEN_IGNORAR_CLICK As Integer = 2

    ''' <summary>
    ''' Reads mCeldasSeleccionadas as left by the last paint: start from (X, Y), end from (Width,
    ''' Height). Example: a single cell at column 3, row 2 gives that column's resource key with the
    ''' interval keys of rows 2 and 3. With nothing selected the rectangle is all zero, cell (0, 0)
    ''' is not a key, the lookup throws and an empty CitaPlanning is returned.
    ''' </summary>
    Public Function SeleccionDeCeldasActual() As CitaPlanning Implements IVisorCitas.SeleccionDeCeldasActual
        Try
            Me.Invalidate()
            Dim PrimeraCasilla = New TableLayoutPanelCellPosition(mCeldasSeleccionadas.X, mCeldasSeleccionadas.Y)
            Dim UltimaCasilla = New TableLayoutPanelCellPosition(mCeldasSeleccionadas.Width, mCeldasSeleccionadas.Height)
            Dim PrimerPunto = DicCoordenadasADatos(PrimeraCasilla)
            Dim SegundoPunto = DicCoordenadasADatos(UltimaCasilla)

            Return New CitaPlanning(PrimerPunto, SegundoPunto)

        Catch ex As Exception
        End Try
        Return New CitaPlanning()
    End Function

    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        GrowStyle = TableLayoutPanelGrowStyle.FixedSize
        AutoScroll = False
        DoubleBuffered = True
        AutoSize = False
        AutoSizeMode = Windows.Forms.AutoSizeMode.GrowOnly
        BackColor = Color.DarkGray
        Padding = New Windows.Forms.Padding(3, 3, 0, 0)
        ' Appointment labels take this font when AsignarCitaALabel sets them up.
        FuenteCita = New Drawing.Font(Me.Font, Drawing.FontStyle.Regular)
        DicCoordenadasADatos = New Dictionary(Of TableLayoutPanelCellPosition, Point)
        DicDatosACoordenadas = New Dictionary(Of Point, TableLayoutPanelCellPosition)
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Fixed at False: click and selection arithmetic uses raw client coordinates with no scroll
    ''' offset, and RealizaScroll does the scrolling by resizing styles.
    ''' </summary>
    Public Overrides Property AutoScroll As Boolean
        Get

            Return False
        End Get
        Set(ByVal value As Boolean)
            MyBase.AutoScroll = False
        End Set
    End Property

    Public Overrides Property AutoSize As Boolean
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
            MyBase.AutoSize = False
        End Set
    End Property

    ''' <summary>
    ''' Paints each data cell and, as a side effect, derives the cell selection from the pixel
    ''' rectangle. The cell holding mRectSeleccion's top-left point becomes the first cell. Other
    ''' cells it intersects get the selected brush and extend the end. A selected cell that holds a
    ''' control moves the selection to mSegundoPuntoSeleccion and requests another paint without
    ''' drawing that cell.
    ''' </summary>
    Protected Overrides Sub OnCellPaint(e As TableLayoutCellPaintEventArgs)
        MyBase.OnCellPaint(e)
        If e.Row > 0 And e.Column > 0 Then
            Dim auxRect As Rectangle = New Rectangle(e.CellBounds.Location, e.CellBounds.Size)
            auxRect.Inflate(-2, -2)
            Dim colorCelda As Brush = mColorFondoCeldas

            ' A 1x1 rectangle at the location tests whether this cell contains the anchor point.
            If e.CellBounds.IntersectsWith(New Rectangle(mRectSeleccion.Location, New Size(1, 1))) Then
                mRectPrimeraCeldaSeleccionada = e.CellBounds
                colorCelda = mColorPrimeraCeldaSeleccionada
                mCeldasSeleccionadas.X = e.Column
                mCeldasSeleccionadas.Y = e.Row
                mCeldasSeleccionadas.Width = e.Column
                ' Height is row + 1 because the end is the boundary after the last selected row.
                mCeldasSeleccionadas.Height = e.Row + 1
                mSeleccionandoConMouse = True
                ' The anchor lies on an occupied cell, so the selection restarts from the second
                ' point.
                If Me.GetControlFromPosition(e.Column, e.Row) IsNot Nothing Then
                    mRectSeleccion.Location = mSegundoPuntoSeleccion
                    mRectSeleccion.Size = New Size(1, 1)
                    Me.Invalidate()
                    Exit Sub
                End If
            ElseIf (e.CellBounds.IntersectsWith(mRectSeleccion)) Then
                ' Cleared because the selection now covers more than the anchor cell.
                mSeleccionandoConMouse = False
                If Me.GetControlFromPosition(e.Column, e.Row) IsNot Nothing Then
                    mRectSeleccion.Location = mSegundoPuntoSeleccion
                    mRectSeleccion.Size = New Size(1, 1)
                    mPrimerPuntoSeleccion = mSegundoPuntoSeleccion
                    mSeleccionandoConMouse = True
                    Me.Invalidate()
                    Exit Sub
                Else
                    colorCelda = mColorCeldasSeleccionadas
                    ' Max grows the end to the farthest selected cell whatever order the cells are
                    ' painted in.
                    mCeldasSeleccionadas.Height = Math.Max(mCeldasSeleccionadas.Size.Height, e.Row + 1)
                    mCeldasSeleccionadas.Width = Math.Max(mCeldasSeleccionadas.Size.Width, e.Column)
                End If
            End If
            ' The fill is inset 2 px and the border drawn 1 px inside the cell edge, so the dark
            ' background shows between cells.
            e.Graphics.FillRectangle(colorCelda, auxRect)
            auxRect.Inflate(1, 1)
            e.Graphics.DrawRectangle(Pens.Black, auxRect)
        End If
    End Sub

    Protected Overrides Sub OnSizeChanged(e As EventArgs)
        MyBase.OnSizeChanged(e)
        ' Nothing to resize until InicializarFilasYColumnas has filled the dictionaries.
        If AutoSize Then Exit Sub
        If Me.Size.IsEmpty Then Exit Sub
        If DicDatosACoordenadas.Count = 0 Then Exit Sub

        If Me.Size.Height = 0 Or Me.Size.Width = 0 Then Exit Sub

        ' Example: client height 443, header 40 and 10 visible rows give rows of 40.3 px. Max
        ' stops a client smaller than the header from giving negative sizes.
        mTamanyoFila = Math.Max((Me.ClientRectangle.Height - mAlturaCabecera) / mFilasVisibles, 0)

        mTamanyoColumna = Math.Max((Me.ClientRectangle.Width - mAnchuraIntervalos) / mColumnasVisibles, 0)

        Me.SuspendLayout()

        ' Only styles with a positive size are changed, so rows and columns hidden by
        ' RealizaScroll stay collapsed; index 0 keeps its fixed size.
        For i = 1 To ColumnStyles.Count - 1
            If (ColumnStyles.Item(i).Width > 0) Then
                ColumnStyles.Item(i).Width = mTamanyoColumna
            End If
        Next

        For i = 1 To RowStyles.Count - 1
            If (RowStyles.Item(i).Height > 0) Then
                RowStyles.Item(i).Height = mTamanyoFila
            End If
        Next

        Dim pad As Windows.Forms.Padding = Me.Padding
        Dim auxPaddingBootom As Integer
        Dim auxPaddingRight As Integer
        ' When every row fits, bottom padding takes the unused height. Example: 5 rows of 40,
        ' header 40, client height 443, top padding 3 give 3 + 443 - 240 = 206.
        If RowCount - 1 > mFilasVisibles Then
            auxPaddingBootom = 0
        Else
            auxPaddingBootom = Me.Padding.Top + Me.ClientRectangle.Height - ((RowCount - 1) * mTamanyoFila + mAlturaCabecera)
        End If

        If ColumnCount - 1 > mColumnasVisibles Then
            auxPaddingRight = 0
        Else
            auxPaddingRight = Me.Padding.Left + Me.ClientRectangle.Width - ((ColumnCount - 1) * mTamanyoColumna + mAnchuraIntervalos)
        End If
        pad.Left = Me.Padding.Left
        pad.Top = pad.Top
        pad.Bottom = auxPaddingBootom
        pad.Right = auxPaddingRight
        Me.Padding = pad

        Me.ResumeLayout()

        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Shows a window of mColumnasVisibles columns (or mFilasVisibles rows) by setting every other
    ''' style to zero. The current first is the first style with a nonzero size, and the new one is
    ''' clamped between 1 and Count - visible. Example: ColumnCount 21 and 10 visible allow first
    ''' columns 1 to 11, so LargeIncrement from 5 gives Min(15, 11) = 11, showing 11 to 20.
    ''' </summary>
    Public Sub RealizaScroll(tipo As ScrollEventType, so As ScrollOrientation)
        If so = ScrollOrientation.HorizontalScroll Then
            ' All columns already fit, so nothing is hidden.
            If ColumnCount - 1 <= mColumnasVisibles Then Exit Sub
            Dim auxPrimeraColumnaMostrada As Integer = 1
            Dim auxAntiguaPrimeraColumnaMostrada As Integer = 1
            Do While ColumnStyles(auxAntiguaPrimeraColumnaMostrada).Width = 0
                auxAntiguaPrimeraColumnaMostrada += 1
            Loop

            ' Scroll types not listed here, such as ThumbTrack, leave the new first column at 1.
            Select Case tipo
                Case ScrollEventType.SmallIncrement
                    auxPrimeraColumnaMostrada = Math.Min(auxAntiguaPrimeraColumnaMostrada + 1, ColumnCount - mColumnasVisibles)
                Case ScrollEventType.SmallDecrement
                    auxPrimeraColumnaMostrada = Math.Max(1, auxAntiguaPrimeraColumnaMostrada - 1)
                Case ScrollEventType.LargeIncrement
                    auxPrimeraColumnaMostrada = Math.Min(auxAntiguaPrimeraColumnaMostrada + mColumnasVisibles, ColumnCount - mColumnasVisibles)
                Case ScrollEventType.LargeDecrement
                    auxPrimeraColumnaMostrada = Math.Max(1, auxAntiguaPrimeraColumnaMostrada - mColumnasVisibles)
                Case ScrollEventType.First
                    auxPrimeraColumnaMostrada = 1
                Case ScrollEventType.Last
                    auxPrimeraColumnaMostrada = ColumnCount - mColumnasVisibles
            End Select

            ' Hides everything outside the window, then gives each column in it the current column
            ' size.
            For i = 1 To ColumnCount - 1
                If (i < auxPrimeraColumnaMostrada) OrElse (i >= auxPrimeraColumnaMostrada + mColumnasVisibles) Then
                    If (ColumnStyles.Item(i).Width > 0) Then
                        ColumnStyles.Item(i).Width = 0
                    End If
                End If
            Next
            For i = auxPrimeraColumnaMostrada To auxPrimeraColumnaMostrada + mColumnasVisibles - 1
                If ColumnStyles.Item(i).Width <> mTamanyoColumna Then
                    ColumnStyles.Item(i).Width = mTamanyoColumna
                End If
            Next
            Me.SuspendLayout()
            ' Moves the pixel selection with the grid so it stays on the same cells: going from
            ' first column 1 to 3 with 80 px columns moves mRectSeleccion.X 160 px left. This
            ' branch also drops a pending anchor; the vertical branch keeps it.
            If Not Me.mCeldasSeleccionadas.Location.IsEmpty Then
                If Not auxPrimeraColumnaMostrada = auxAntiguaPrimeraColumnaMostrada Then
                    mRectSeleccion.X -= CInt(mTamanyoColumna * (auxPrimeraColumnaMostrada - auxAntiguaPrimeraColumnaMostrada))

                    mSeleccionandoConMouse = False

                End If
            End If

            Me.ResumeLayout()

        Else
            ' Same window logic for rows, using mFilasVisibles and mTamanyoFila.
            If RowCount - 1 <= mFilasVisibles Then Exit Sub

            Dim auxPrimeraFilaMostrada As Integer = 1
            Dim auxAntiguaPrimeraFilaMostrada As Integer = 1
            Do While RowStyles(auxAntiguaPrimeraFilaMostrada).Height = 0
                auxAntiguaPrimeraFilaMostrada += 1
            Loop

            Select Case tipo
                Case ScrollEventType.SmallIncrement
                    auxPrimeraFilaMostrada = Math.Min(auxAntiguaPrimeraFilaMostrada + 1, RowCount - mFilasVisibles)
                Case ScrollEventType.SmallDecrement
                    auxPrimeraFilaMostrada = Math.Max(1, auxAntiguaPrimeraFilaMostrada - 1)
                Case ScrollEventType.LargeIncrement
                    auxPrimeraFilaMostrada = Math.Min(auxAntiguaPrimeraFilaMostrada + mFilasVisibles, RowCount - mFilasVisibles)
                Case ScrollEventType.LargeDecrement
                    auxPrimeraFilaMostrada = Math.Max(1, auxAntiguaPrimeraFilaMostrada - mFilasVisibles)
                Case ScrollEventType.First
                    auxPrimeraFilaMostrada = 1
                Case ScrollEventType.Last
                    auxPrimeraFilaMostrada = RowCount - mFilasVisibles
            End Select
            For i = 1 To RowCount - 1
                If (i < auxPrimeraFilaMostrada) OrElse (i >= auxPrimeraFilaMostrada + mFilasVisibles) Then
                    If (RowStyles.Item(i).Height > 0) Then
                        RowStyles.Item(i).Height = 0
                    End If
                End If
            Next
            For i = auxPrimeraFilaMostrada To auxPrimeraFilaMostrada + mFilasVisibles - 1
                If RowStyles.Item(i).Height <> mTamanyoFila Then
                    RowStyles.Item(i).Height = mTamanyoFila
                End If
            Next
            Me.SuspendLayout()
            If Not Me.mCeldasSeleccionadas.Location.IsEmpty Then
                If Not auxPrimeraFilaMostrada = auxAntiguaPrimeraFilaMostrada Then
                    mRectSeleccion.Y -= CInt(mTamanyoFila * (auxPrimeraFilaMostrada - auxAntiguaPrimeraFilaMostrada))
                End If
            End If
            Me.ResumeLayout()
        End If

    End Sub

    Public Property TipoSeleccion As enumTipoSeleccion
        Get
            Return mTipoSeleccion
        End Get
        Set(value As enumTipoSeleccion)
            ' Switching type clears any cell and appointment selection before the new type takes
            ' effect.
            If value <> mTipoSeleccion Then
                DeseleccionarTodo()
                mTipoSeleccion = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read only when AsignarCitaALabel sets up a label; labels already shown keep their font and
    ''' colours.
    ''' </summary>
    Public Property FuenteCita As Font
        Get
            Return mFuenteCita
        End Get
        Set(value As Font)
            mFuenteCita = value
        End Set
    End Property

    Public Property ColorLetraCita As Color
        Get
            Return mColorLetraCita
        End Get
        Set(value As Color)
            mColorLetraCita = value
        End Set
    End Property

    Public Property ColorFondoCeldas As Color
        Get
            Return mColorFondoCeldas.Color
        End Get
        Set(value As Color)
            ' The old brush is disposed before the new one replaces it, and Refresh repaints the
            ' cells at once. The appointment colour setters below do not repaint.
            mColorFondoCeldas.Dispose()
            mColorFondoCeldas = New SolidBrush(value)
            Refresh()
        End Set
    End Property

    Public Property ColorCeldasSeleccionadas As Color
        Get
            Return mColorCeldasSeleccionadas.Color
        End Get
        Set(value As Color)
            mColorCeldasSeleccionadas.Dispose()
            mColorCeldasSeleccionadas = New SolidBrush(value)
            Refresh()
        End Set
    End Property

    Public Property ColorPrimeraCeldaSeleccionada As Color
        Get
            Return mColorPrimeraCeldaSeleccionada.Color
        End Get
        Set(value As Color)
            mColorPrimeraCeldaSeleccionada.Dispose()
            mColorPrimeraCeldaSeleccionada = New SolidBrush(value)
            Refresh()
        End Set
    End Property

    Public Property ColorCita As Color
        Get
            Return mColorCita
        End Get
        Set(value As Color)
            mColorCita = value
        End Set
    End Property

    Public Property ColorCitaSeleccionada As Color
        Get
            Return mColorCitaSeleccionada
        End Get
        Set(value As Color)
            mColorCitaSeleccionada = value
        End Set
    End Property

    Public Property ColorCitaBloqueada As Color
        Get
            Return mColorCitaBloqueada
        End Get
        Set(value As Color)
            mColorCitaBloqueada = value
        End Set
    End Property
    Public Property ColorLetraCitaBloqueada As Color
        Get
            Return mColorLetraCitaBloqueada
        End Get
        Set(value As Color)
            mColorLetraCitaBloqueada = value
        End Set
    End Property

    Public Property ColorCabecera As Drawing.Color
        Get
            Return mColorCabecera
        End Get
        Set(value As Drawing.Color)
            mColorCabecera = value
        End Set
    End Property

    Public Property ColorIntervalos As Drawing.Color
        Get
            Return mColorIntervalos
        End Get
        Set(value As Drawing.Color)
            mColorIntervalos = value
        End Set
    End Property

    ''' <summary>
    ''' Handles three states in order: a pending anchor gets completed, move mode picks a target
    ''' cell, and otherwise a new anchor is set. Double clicks are ignored.
    ''' </summary>
    Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        If e.Clicks > 1 Then Exit Sub

        Dim AreaVisible = Me.DisplayRectangle
        ' The offset rectangle begins past the interval column and header, so a click on those
        ' deselects everything.
        AreaVisible.Offset(mAnchuraIntervalos, mAlturaCabecera)
        If Not AreaVisible.Contains(e.Location) Then
            DeseleccionarTodo()
            Exit Sub
        End If

        Dim puntoSeleccion As Point = e.Location
        ' Example: with 80 px columns, a point 161 px past the grid origin leaves remainder 1 and
        ' is ignored as on a line; 200 px leaves 40 and is accepted.
        Dim restoAncho As Single = (e.X - mAnchuraIntervalos - Me.Padding.Left) Mod mTamanyoColumna
        If (restoAncho >= mTamanyoColumna - MARGEN_IGNORAR_CLICK) Or (restoAncho <= MARGEN_IGNORAR_CLICK) Then
            Exit Sub
        End If
        Dim restoAlto As Single = (e.Y - mAlturaCabecera - Me.Padding.Top) Mod mTamanyoFila
        If (restoAlto >= mTamanyoFila - MARGEN_IGNORAR_CLICK) Or (restoAlto <= MARGEN_IGNORAR_CLICK) Then
            Exit Sub
        End If

        If mSeleccionandoConMouse Then
            ' Only a second click outside the anchored cell completes the selection.
            If Not mRectPrimeraCeldaSeleccionada.Contains(puntoSeleccion) Then
                mSegundoPuntoSeleccion = puntoSeleccion
                Dim PrimerPuntoDepurado, SegundoPuntoDepurado As Point
                ' Lineal selection must stay in the anchored column on another row. A click in the
                ' anchor's row band or outside its column re-anchors there instead.
                If mTipoSeleccion = enumTipoSeleccion.LinealPorRecurso Then
                    If (puntoSeleccion.Y >= mRectPrimeraCeldaSeleccionada.Y) AndAlso (puntoSeleccion.Y <= mRectPrimeraCeldaSeleccionada.Bottom) Then
                        mRectSeleccion.Location = puntoSeleccion
                        mRectSeleccion.Size = New Size(1, 1)
                        mPrimerPuntoSeleccion = puntoSeleccion
                        mSegundoPuntoSeleccion = New Point(0, 0)
                        Me.Refresh()
                        Exit Sub
                    End If
                    If (puntoSeleccion.X < mRectPrimeraCeldaSeleccionada.X) Or
                        (puntoSeleccion.X > mRectPrimeraCeldaSeleccionada.Right) Then
                        mRectSeleccion.Location = puntoSeleccion
                        mRectSeleccion.Size = New Size(1, 1)
                        mPrimerPuntoSeleccion = puntoSeleccion
                        mSegundoPuntoSeleccion = New Point(0, 0)
                        Me.Refresh()
                        Exit Sub
                    End If
                    ' X + 1 keeps the rectangle inside the anchored column with a width of 1 px,
                    ' while Y spans both clicks.
                    PrimerPuntoDepurado = New Point(mPrimerPuntoSeleccion.X, Math.Min(mSegundoPuntoSeleccion.Y, mPrimerPuntoSeleccion.Y))
                    SegundoPuntoDepurado = New Point(mPrimerPuntoSeleccion.X + 1, Math.Max(mSegundoPuntoSeleccion.Y, mPrimerPuntoSeleccion.Y))
                Else
                    ' Min and Max give the top-left and bottom-right corners whichever direction
                    ' the user selected.
                    PrimerPuntoDepurado = New Point(Math.Min(mSegundoPuntoSeleccion.X, mPrimerPuntoSeleccion.X), Math.Min(mSegundoPuntoSeleccion.Y, mPrimerPuntoSeleccion.Y))
                    SegundoPuntoDepurado = New Point(Math.Max(mSegundoPuntoSeleccion.X, mPrimerPuntoSeleccion.X), Math.Max(mSegundoPuntoSeleccion.Y, mPrimerPuntoSeleccion.Y))
                End If
                ' Refresh paints at once, and that paint fills mCeldasSeleccionadas from the new
                ' rectangle.
                Dim SegundoPunto As New Size(Point.Subtract(SegundoPuntoDepurado, New Size(PrimerPuntoDepurado)))
                mRectSeleccion.Location = PrimerPuntoDepurado
                mRectSeleccion.Size = SegundoPunto
                Me.Refresh()
                ' Cleared after the synchronous paint, so the next click starts a new selection.
                mSeleccionandoConMouse = False
            End If
        ElseIf mModoMover Then
            ' Move mode needs a selected appointment. The target is the first visible column or
            ' row plus the floor of the click offset over the cell size. Example: first visible
            ' column 5, 80 px columns and a click 170 px past the grid origin give column 5 + 2 =
            ' 7.
            If mCitaSeleccionada IsNot Nothing Then
                Dim Primera As Integer = 1
                Do While ColumnStyles(Primera).Width = 0
                    Primera += 1
                Loop

                Dim PrimeraFila As Integer = 1
                Do While RowStyles(PrimeraFila).Height = 0
                    PrimeraFila += 1
                Loop
                mCeldasSeleccionadas.X = Primera + Math.Floor(((puntoSeleccion.X - mAnchuraIntervalos - Me.Padding.Left) / mTamanyoColumna))
                mCeldasSeleccionadas.Y = PrimeraFila + Math.Floor(((puntoSeleccion.Y - mAlturaCabecera - Me.Padding.Top) / mTamanyoFila))
                ' Same single-cell encoding OnCellPaint uses, with Height one row past the target.
                mCeldasSeleccionadas.Width = mCeldasSeleccionadas.X
                mCeldasSeleccionadas.Height = mCeldasSeleccionadas.Y + 1
                mRectSeleccion.Location = puntoSeleccion
                mRectSeleccion.Size = New Size(1, 1)
                RaiseEvent SeleccionMoverFinalizada()
                mSeleccionandoConMouse = False

            End If
        Else
            ' A plain click clears everything and anchors a new selection at the clicked point.
            DeseleccionarTodo()
            mRectSeleccion.Location = puntoSeleccion
            mRectSeleccion.Size = New Size(1, 1)
            mPrimerPuntoSeleccion = puntoSeleccion
            mSegundoPuntoSeleccion = New Point(0, 0)
            mSeleccionandoConMouse = True
            Me.Refresh()
        End If

    End Sub

    Private Sub DeseleccionarCeldas()
        ' Tooltips are removed on every call; the rest runs only when a selection exists.
        ToolTip1.RemoveAll()
        If Not mRectSeleccion.Location.IsEmpty Then
            ' The origin lies in no data cell, so the next paint selects nothing.
            mRectSeleccion.X = 0
            mRectSeleccion.Y = 0
            mRectSeleccion.Width = 1
            mRectSeleccion.Height = 0

            mSegundoPuntoSeleccion.X = 0
            mSegundoPuntoSeleccion.Y = 0
            mPrimerPuntoSeleccion.X = 0
            mPrimerPuntoSeleccion.Y = 0

            mSeleccionandoConMouse = False
            mCeldasSeleccionadas = New Rectangle(0, 0, 0, 0)
            Me.Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Clears the cell selection, then gives the selected appointment back its normal or blocked
    ''' colour, judged by its current BackColor, and forgets it.
    ''' </summary>
    Private Sub DeseleccionarTodo()
        DeseleccionarCeldas()

        If mCitaSeleccionada IsNot Nothing Then
            Try
                ToolTip1.Hide(mCitaSeleccionada)
            Catch ex As Exception

            End Try

            If mCitaSeleccionada.BackColor = mColorCitaBloqueadaSeleccionada Then
                mCitaSeleccionada.BackColor = mColorCitaBloqueada
            Else
                mCitaSeleccionada.BackColor = mColorCita
            End If
            mCitaSeleccionada = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Click handler attached to appointment labels. Clicking the selected normal label again shows
    ''' its tooltip for 3000 ms below it. Otherwise the previous selection is cleared and this label
    ''' becomes the selected one.
    ''' </summary>
    Sub CitaMouseClick(sender As Object, e As MouseEventArgs)
        Dim Control As Control = CType(sender, Control)
        If Control IsNot Nothing Then
            If Object.ReferenceEquals(Control, mCitaSeleccionada) Then
                If mCitaSeleccionada.BackColor <> mColorCitaBloqueadaSeleccionada Then
                    ToolTip1.RemoveAll()
                    ' The label's bottom-left corner, converted to panel coordinates, is where the
                    ' tooltip appears.
                    Dim puntoActualToolTip As Point = Me.PointToClient(Control.PointToScreen(New Point(0, Control.Height)))
                    ToolTip1.Show(Control.Text, Me, puntoActualToolTip, 3000)
                    Exit Sub
                End If
            End If
            DeseleccionarTodo()
            mCitaSeleccionada = Control
            ' Any BackColor other than mColorCita is treated as a blocked appointment, which gets
            ' no tooltip.
            If Control.BackColor = mColorCita Then
                Dim puntoActualToolTip As Point = Me.PointToClient(Control.PointToScreen(New Point(0, Control.Height)))
                ToolTip1.Show(Control.Text, Me, puntoActualToolTip, 3000)
                mCitaSeleccionada.BackColor = mColorCitaSeleccionada
            Else
                mCitaSeleccionada.BackColor = mColorCitaBloqueadaSeleccionada
            End If
        End If
    End Sub

    ''' <summary>
    ''' The resource key (Item1, X) and interval key (Item2, Y) InicializarFilasYColumnas gave a grid
    ''' cell (column, row; 1, 1 is the first resource and interval). A cell outside the grid throws
    ''' KeyNotFoundException.
    ''' </summary>
    Public Function CeldaADatos(Columna As Integer, Fila As Integer) As (Integer, Integer)
        Dim punto As Point = DicCoordenadasADatos(New TableLayoutPanelCellPosition(Columna, Fila))
        Return (punto.X, punto.Y)
    End Function

    ''' <summary>
    ''' Rebuilds the grid. Filas keys are interval boundaries, so Filas.Count - 1 data rows are
    ''' created and the last key only closes the final interval. Columnas keys become resource
    ''' columns. Filas must hold at least one entry, or the label RemoveAt below throws.
    ''' </summary>
    Public Sub InicializarFilasYColumnas(Filas As Dictionary(Of Integer, String), Columnas As Dictionary(Of Integer, String), FilasVisibles As Short, ColumnasVisibles As Short) Implements IVisorCitas.InicializarFilasYColumnas
        Me.SuspendLayout()

        ' Bottom and right padding are zeroed so cell sizes come from the full client area; they
        ' are set again further down.
        Dim PadV As New Padding(0)
        PadV.Top = Me.Padding.Top
        PadV.Left = Me.Padding.Left
        Me.Padding = PadV

        ColumnStyles.Clear()
        RowStyles.Clear()
        ToolTip1.RemoveAll()
        mCitaSeleccionada = Nothing
        ' Walking backwards keeps the indices valid while the labels are removed and disposed.
        For i = Me.Controls.Count - 1 To 0 Step -1
            Dim tmp = Me.Controls.Item(i)
            Me.Controls.Remove(tmp)
            tmp.Dispose()
        Next

        mFilasVisibles = FilasVisibles
        mColumnasVisibles = ColumnasVisibles

        ' Example: client height 443, header 40, top padding 3 and 10 visible rows give (443 - 40
        ' - 3 - 0) / 10 = 40 px rows.
        mTamanyoFila = (Me.ClientRectangle.Height - mAlturaCabecera - Me.Padding.Top - Me.Padding.Bottom) / mFilasVisibles
        mTamanyoColumna = (Me.ClientRectangle.Width - mAnchuraIntervalos - Me.Padding.Left - Me.Padding.Right) / mColumnasVisibles

        RowStyles.Add(New RowStyle(SizeType.Absolute, mAlturaCabecera))
        For i = 0 To Filas.Count - 2
            Dim RowStyleActual = New RowStyle(SizeType.Absolute, mTamanyoFila)
            RowStyles.Add(RowStyleActual)
        Next
        ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, mAnchuraIntervalos))
        For i = 0 To Columnas.Count - 1
            Dim ColumnStyleActual = New ColumnStyle(SizeType.Absolute, mTamanyoColumna)
            ColumnStyles.Add(ColumnStyleActual)
        Next

        RowCount = RowStyles.Count
        ColumnCount = ColumnStyles.Count
        DicCoordenadasADatos.Clear()
        DicDatosACoordenadas.Clear()
        ' Cells start at (1, 1) and follow the dictionaries' enumeration order, so that order
        ' decides which row and column each key gets.
        Dim PTmpActual As TableLayoutPanelCellPosition = New TableLayoutPanelCellPosition(1, 1)
        For Each Linea In Filas.Keys
            PTmpActual.Column = 1
            For Each Columna In Columnas.Keys
                Dim cellActual As TableLayoutPanelCellPosition = New TableLayoutPanelCellPosition(PTmpActual.Column, PTmpActual.Row)

                ' X holds the resource key and Y the interval key, the order CeldaADatos and
                ' CitaPlanning read.
                DicCoordenadasADatos.Add(cellActual, New Point(Columna, Linea))
                DicDatosACoordenadas.Add(New Point(Columna, Linea), cellActual)
                PTmpActual.Column += 1
            Next
            PTmpActual.Row += 1

        Next
        Dim i1 As Integer = 1
        Dim controlesACargar As New List(Of Control)
        For Each Fila In Filas.Values
            Dim labelActual As Label = New Label
            labelActual.TextAlign = ContentAlignment.MiddleCenter
            labelActual.Text = Fila
            labelActual.AutoSize = False
            labelActual.Dock = DockStyle.Fill
            labelActual.Margin = New Padding(1)
            labelActual.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            labelActual.BackColor = mColorIntervalos
            SetCellPosition(labelActual, New TableLayoutPanelCellPosition(0, i1))
            controlesACargar.Add(labelActual)
            i1 += 1
        Next
        ' The last Filas label is dropped because its key has no grid row.
        controlesACargar.RemoveAt(controlesACargar.Count - 1)
        Dim i2 As Integer = 1
        For Each Columna In Columnas.Values
            Dim labelActual As Label = New Label
            labelActual.TextAlign = ContentAlignment.MiddleCenter
            labelActual.Text = Columna
            labelActual.AutoSize = False
            labelActual.Dock = DockStyle.Fill
            labelActual.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            labelActual.Margin = New Padding(1)
            labelActual.BackColor = mColorCabecera
            SetCellPosition(labelActual, New TableLayoutPanelCellPosition(i2, 0))
            i2 += 1
            controlesACargar.Add(labelActual)
        Next
        ' The header and interval labels are added before any appointment; BorrarTodasLasCitas
        ' keeps exactly this many leading controls.
        Me.Controls.AddRange(controlesACargar.ToArray)

        Dim auxPadding As Windows.Forms.Padding = Me.Padding
        Dim auxPaddingBootom As Integer
        Dim auxPaddingRight As Integer
        ' When all rows or columns fit, the leftover space becomes bottom or right padding, as in
        ' OnSizeChanged.
        If RowCount >= mFilasVisibles Then
            auxPaddingBootom = 0
        Else
            auxPaddingBootom = Me.Padding.Top + Me.ClientRectangle.Height - ((RowCount - 1) * mTamanyoFila + mAlturaCabecera)
        End If

        If ColumnCount >= mColumnasVisibles Then
            auxPaddingRight = 0
        Else
            auxPaddingRight = Me.Padding.Left + Me.ClientRectangle.Width - ((ColumnCount - 1) * mTamanyoColumna + mAnchuraIntervalos)
        End If
        auxPadding.Top = Me.Padding.Top
        auxPadding.Left = Me.Padding.Left
        auxPadding.Bottom = auxPaddingBootom
        auxPadding.Right = auxPaddingRight
        Me.Padding = auxPadding

        ' Shows the first window in both directions, collapsing any rows and columns beyond the
        ' visible counts.
        RealizaScroll(ScrollEventType.First, ScrollOrientation.HorizontalScroll)
        RealizaScroll(ScrollEventType.First, ScrollOrientation.VerticalScroll)
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Each appointment whose start is not a grid key is disposed and skipped; the rest are added
    ''' in one AddRange. The selection is then reset to a 1x1 rectangle at the origin, which lies in
    ''' no data cell.
    ''' </summary>
    Public Sub AddRangoCitas(citas() As CitaPlanning) Implements IVisorCitas.AddRangoCitas
        Dim colection As List(Of Control) = New List(Of Control)
        For Each Cita In citas
            Dim labelActual As Label = New Label
            If Not AsignarCitaALabel(Cita, labelActual) Then
                labelActual.Dispose()
                Continue For
            End If

            AddHandler labelActual.MouseClick, AddressOf CitaMouseClick
            colection.Add(labelActual)
        Next
        Me.Controls.AddRange(colection.ToArray)
        DeseleccionarTodo()
        mRectSeleccion = New Rectangle(0, 0, 1, 1)
        mCeldasSeleccionadas = New Rectangle(0, 0, 0, 0)
        mSeleccionandoConMouse = False
        Me.Refresh()
    End Sub

    Public Sub AddCita(CitaNueva As CitaPlanning) Implements IVisorCitas.AddCita
        AddRangoCitas(New CitaPlanning() {CitaNueva})
    End Sub

    Public Sub BorrarCitaSeleccionada() Implements IVisorCitas.BorrarCitaSeleccionada
        If mCitaSeleccionada IsNot Nothing Then
            Try
                ToolTip1.Hide(mCitaSeleccionada)
            Catch ex As Exception
            End Try
            ' aux keeps the label, because DeseleccionarTodo restores its colour and then sets
            ' mCitaSeleccionada to Nothing.
            Dim aux As Control = mCitaSeleccionada
            DeseleccionarTodo()
            Me.Controls.Remove(mCitaSeleccionada)
            aux.Dispose()
        End If
    End Sub

    Public Sub BorrarTodasLasCitas() Implements IVisorCitas.BorrarTodasLasCitas
        ' Clearing the reference first skips the colour restore for a label about to be disposed.
        mCitaSeleccionada = Nothing
        DeseleccionarTodo()
        ' Keeps the first (RowStyles.Count - 1) + (ColumnStyles.Count - 1) controls, the header
        ' and interval labels. Example: 5 row styles and 4 column styles give 7 labels at indices
        ' 0 to 6, so removal stops at index 7.
        For j = (Me.Controls.Count - 1) To (RowStyles.Count - 1 + ColumnStyles.Count - 1) Step -1
            Dim tmp = Me.Controls.Item(j)
            Me.Controls.Remove(tmp)
            tmp.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Returns the data point of the cell where the selected label starts (resource key, start
    ''' interval key), or (0, 0) when nothing is selected or the lookup fails.
    ''' </summary>
    Public Function CitaSeleccionada() As Point Implements IVisorCitas.CitaSeleccionada
        If mCitaSeleccionada Is Nothing Then
            Return New Point(0, 0)
        End If
        Try
            ToolTip1.RemoveAll()
            GetPositionFromControl(mCitaSeleccionada)
            Return DicCoordenadasADatos(GetPositionFromControl(mCitaSeleccionada))
        Catch ex As Exception

        End Try
        Return New Point(0, 0)
    End Function


    ''' <summary>
    ''' Returns False without touching the label when the start is not a grid key. Otherwise it sets
    ''' text, style and colours, places the label in the start cell and spans it down to the last
    ''' occupied row.
    ''' </summary>
    Private Function AsignarCitaALabel(NuevaCita As CitaPlanning, l As Label) As Boolean
        Dim primeraCoordenada As New Point(NuevaCita.CodRecursoInicial, NuevaCita.CodIntervaloInicial)
        If Not DicDatosACoordenadas.ContainsKey(primeraCoordenada) Then
            Return False
        End If

        Dim PCinicio As TableLayoutPanelCellPosition = DicDatosACoordenadas(primeraCoordenada)

        l.TextAlign = ContentAlignment.MiddleCenter

        Dim sb As New StringBuilder

        ' The three texts are joined by line breaks and outer CR and LF are trimmed, so an empty
        ' Texto3 leaves no blank last line: "A", "B", "" gives "A" CRLF "B".
        l.Text = String.Format("{0}{1}{2}{1}{3}", NuevaCita.Texto1, vbCrLf, NuevaCita.Texto2, NuevaCita.Texto3).Trim(vbCr, vbLf)

        l.AutoSize = False
        l.Dock = DockStyle.Fill
        l.Margin = New Padding(0)
        l.Padding = New Padding(0)
        l.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        l.Font = mFuenteCita
        If NuevaCita.CitaDeBloqueo Then
            ' A label gets the selected colour when it is the selected appointment. ModificarCita
            ' depends on this, since it rewrites the selected label.
            If Object.ReferenceEquals(l, mCitaSeleccionada) Then
                l.BackColor = mColorCitaBloqueadaSeleccionada
            Else
                l.BackColor = mColorCitaBloqueada
            End If
            l.ForeColor = mColorLetraCitaBloqueada
        Else
            If Object.ReferenceEquals(l, mCitaSeleccionada) Then
                l.BackColor = mColorCitaSeleccionada
            Else
                l.BackColor = mColorCita
            End If
            l.ForeColor = ColorLetraCita
        End If
        SetCellPosition(l, PCinicio)


        'Miramos el fin de las citas
        Dim coordenadaFin As New Point(NuevaCita.CodRecursoInicial, NuevaCita.CodIntervaloFinal)
        ' The final interval key must exist for this resource, or the lookup throws. It names the
        ' boundary after the appointment, so the row before it is the last one occupied.
        Dim PunteroFinCita As TableLayoutPanelCellPosition = DicDatosACoordenadas(coordenadaFin)
        PunteroFinCita.Row -= 1

        coordenadaFin = DicCoordenadasADatos(PunteroFinCita)
        If Not DicDatosACoordenadas.ContainsKey(coordenadaFin) Then
            Dim pos2 As New TableLayoutPanelCellPosition(primeraCoordenada.X, RowCount - 1)
            coordenadaFin.Y = ((Math.Max(DicCoordenadasADatos(pos2).Y + 1, primeraCoordenada.Y)))
        End If

        Dim PunteroFinTruncada As TableLayoutPanelCellPosition = DicDatosACoordenadas(coordenadaFin)

        ' Example: start row 3 with the final key at row 6 gives end row 5 and a span of 3.
        Dim rowSpan2 As Integer = PunteroFinTruncada.Row - PCinicio.Row + 1
        ' The span is set every time, since a rewritten label may still carry an older span.
        SetRowSpan(l, Math.Max(rowSpan2, 1))
        Return True

    End Function


    ''' <summary>
    ''' Rewrites the selected label in place, keeping its selected colour, so an appointment must be
    ''' selected first. In move mode the selection is then cleared.
    ''' </summary>
    Public Sub ModificarCita(CitaAModificar As CitaPlanning) Implements IVisorCitas.ModificarCita
        Dim auxLabel As Control
        auxLabel = mCitaSeleccionada
        Dim l As Label = CType(auxLabel, Label)

        AsignarCitaALabel(CitaAModificar, l)
        If mModoMover Then DeseleccionarTodo()

    End Sub
    Public Property ModoMover As Boolean
        Get
            Return mModoMover
        End Get
        Set(value As Boolean)
            ' Only the cell selection is cleared; a selected appointment stays, which the move
            ' branch of OnMouseClick needs.
            mModoMover = value
            DeseleccionarCeldas()
        End Set
    End Property
End Class
