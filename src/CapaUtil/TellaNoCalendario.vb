' A hand-drawn month calendar control paints a vertical gradient, an optional border, a header
' with the month name and year between two child buttons, a 7-by-6 grid of day numbers and a
' footer showing today's date. zCalcularRectangulos computes the layout rectangles on resize and
' whenever a size property changes. zCalculaMatrizDias rebuilds the day grid from mFecha on every
' paint. Every date change, whether from a day cell, the footer or a button, goes through the
' Fecha property, which raises FechaSeleccionada so a handler can veto it before the repaint.
' Clicking the header text switches the buttons between stepping by month and stepping by year.
Imports System.Drawing.Drawing2D
Imports Traducs.Traducs
Public Class TellaNoCalendario
    Inherits System.Windows.Forms.Control

    ''' <summary>
    ''' Raised by the Fecha setter before the value is stored; a handler that sets cancel to True
    ''' keeps the previous date.
    ''' </summary>
    Public Event FechaSeleccionada(ByVal Fecha As Date, ByRef cancel As Boolean)
    ''' <summary>
    ''' Raised only after a click on an in-month day cell or on the footer, and carries mFecha after
    ''' the set, so it is the old date if the change was cancelled. Clicks on out-of-month cells and
    ''' on the buttons do not raise it.
    ''' </summary>
    Public Event ClickFecha(ByVal Fecha As Date)

    Private WithEvents mBtnMesAnterior As Button
    Private WithEvents mBtnMesSiguiente As Button

    ''' <summary>
    ''' Selected date; its year and month decide which month the grid shows.
    ''' </summary>
    Private mFecha As Date
    Private mColorDegradado1 As Color
    Private mColorDegradado2 As Color
    Private mColorBorde As Color
    Private mColorDiaPropio As Color
    Private mColorDiaImpropio As Color
    Private mColorDiaSeleccionado As Color
    Private mColorDiaHoy As Color
    Private mColorCabecera As Color
    Private mColorPie As Color
    Private mTamanyoBorde As Integer
    Private mTamanyoBordeDiaHoy As Integer
    Private mTamanyoCabecera As Integer
    Private mTamanyoPie As Integer
    Private mFontDias As Font
    Private mFontCabecera As Font
    Private mFontPie As Font
    Private mModoCambioMes As Boolean

    ''' <summary>
    ''' Shared defaults: the Reset methods copy them and the ShouldSerialize methods compare against
    ''' them, so the designer writes only values that differ from these.
    ''' </summary>
    Private Shared mSharedColorDegradado1 As Color = Color.FromArgb(212, 81, 0)
    Private Shared mSharedColorDegradado2 As Color = Color.FromArgb(255, 191, 87)
    Private Shared mSharedColorBorde As Color = Color.Black
    Private Shared mSharedColorDiaPropio As Color = Color.Black
    Private Shared mSharedColorDiaImpropio As Color = Color.White
    Private Shared mSharedColorDiaSeleccionado As Color = Color.LightCyan
    Private Shared mSharedColorDiaHoy As Color = Color.Red
    Private Shared mSharedColorCabecera As Color = Color.White
    Private Shared mSharedColorPie As Color = Color.Black
    Private Shared mSharedTamanyoBorde As Integer = 1
    Private Shared mSharedTamanyoBordeDiaHoy As Integer = 2
    Private Shared mSharedTamanyoCabecera As Integer = 30
    Private Shared mSharedTamanyoPie As Integer = 20
    ''' <summary>
    ''' Instances get clones of these fonts, but the constructor hands the shared header font
    ''' directly to both buttons.
    ''' </summary>
    Private Shared mSharedFontDias As Font = New Font("Arial", 8.25, FontStyle.Bold)
    Private Shared mSharedFontCabecera As Font = New Font("Arial", 10, FontStyle.Bold)
    Private Shared mSharedFontPie As Font = New Font("Arial", 8.25, FontStyle.Bold)
    ''' <summary>
    ''' Indexed by Month - 1 in OnPaint. Traduc runs once, when the shared fields are initialized,
    ''' so the names stay fixed to whatever it returned then.
    ''' </summary>
    Private Shared mSharedNombreMes As String() = {
        Traduc(6572), Traduc(6573), Traduc(6574), Traduc(6575),
        Traduc(6576), Traduc(6577), Traduc(6578), Traduc(6579),
        Traduc(6580), Traduc(6581), Traduc(6582), Traduc(6583)}

    ''' <summary>
    ''' Set by zCalcularRectangulos. The half values come from AreaX \ 14 and AreaY \ 12 rather than
    ''' from halving the cell size, and are used to centre text inside a cell.
    ''' </summary>
    Private mCeldaDiaWidth As Integer
    Private mCeldaDiaHeight As Integer
    Private mCeldaDiaWidthMitad As Integer
    Private mCeldaDiaHeightMitad As Integer

    ''' <summary>
    ''' Created by the Reset methods and then changed in place by the property setters, so the
    ''' setters depend on the constructor's Reset calls having run first.
    ''' </summary>
    Private mBrushDiaPropio As SolidBrush
    Private mBrushDiaImpropio As SolidBrush
    Private mBrushDiaSeleccionado As SolidBrush
    Private mBrushCabecera As SolidBrush
    Private mBrushPie As SolidBrush
    Private mPenDiaHoy As Pen
    Private RectDegrad As Rectangle
    Private RectBorde As Rectangle
    Private RectDias As Rectangle
    Private RectPie As Rectangle
    Private RectBotonMesAnterior As Rectangle
    Private RectBotonMesSiguiente As Rectangle
    Private RectTextoMes As Rectangle

    ''' <summary>
    ''' 42 slots, six weeks of seven days in row-major order with Monday first; mDiasEsPropio marks
    ''' the days that belong to the month being shown.
    ''' </summary>
    Private mDiasNumero(41) As Integer
    Private mDiasEsPropio(41) As Boolean
    Private mIndexDiaSeleccionado As Integer
    ''' <summary>
    ''' Grid index of today, or -1 when the month shown is not the current month.
    ''' </summary>
    Private mIndexDiaHoy As Integer

    Sub New()
        MyBase.New()

        ' With Opaque set and OnPaintBackground empty, nothing clears the background, so OnPaint
        ' has to cover the client area itself.
        Me.SetStyle(ControlStyles.Opaque, True)
        Me.SetStyle(ControlStyles.Selectable, False)

        ResetFecha()
        ResetColorDegradado1()
        ResetColorDegradado2()
        ResetColorBorde()
        ResetColorDiaPropio()
        ResetColorDiaImpropio()
        ResetColorDiaSeleccionado()
        ResetColorCabecera()
        ResetColorPie()
        ' Must run before ResetColorDiaHoy, because that method creates the today pen with
        ' mTamanyoBordeDiaHoy as its width.
        ResetTamanyoBordeDiaHoy()
        ResetColorDiaHoy()
        ResetTamanyoBorde()
        ResetTamanyoCabecera()
        ResetTamanyoPie()
        ResetFontDias()
        ResetFontCabecera()
        ResetFontPie()

        ' True makes the buttons move one month at a time; False makes them move one year.
        mModoCambioMes = True

        mBtnMesAnterior = New Button
        ' Layout rectangles are not computed here; they come from OnResize or from the size
        ' property setters.
        mBtnMesAnterior.Font = mSharedFontCabecera
        mBtnMesAnterior.TextAlign = ContentAlignment.MiddleCenter
        mBtnMesAnterior.Visible = True
        mBtnMesAnterior.BackColor = Color.LightGray
        Controls.Add(mBtnMesAnterior)
        mBtnMesSiguiente = New Button
        mBtnMesSiguiente.Font = mSharedFontCabecera
        mBtnMesSiguiente.TextAlign = ContentAlignment.MiddleCenter
        mBtnMesSiguiente.Visible = True
        mBtnMesSiguiente.BackColor = Color.LightGray
        Controls.Add(mBtnMesSiguiente)

        zTextoBotones()

    End Sub

#Region "PROPIEDADES"

    Public Property Fecha() As Date
        Get
            Return mFecha
        End Get
        Set(ByVal Value As Date)

            ' Starts as False; handlers receive it ByRef and may set it to veto the change.
            Dim cancel As Boolean
            RaiseEvent FechaSeleccionada(Value, cancel)

            If Not cancel Then
                mFecha = Value
            End If

            ' Repaints even when the change was cancelled.
            Invalidate()

        End Set
    End Property
    Protected Sub ResetFecha()
        mFecha = Today
    End Sub
    ''' <summary>
    ''' Never serialized, so each new instance starts on today through ResetFecha.
    ''' </summary>
    Protected Function ShouldSerializeFecha() As Boolean
        Return False
    End Function

    Public Property ColorDegradado1() As Color
        Get
            Return mColorDegradado1
        End Get
        Set(ByVal Value As Color)
            mColorDegradado1 = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetColorDegradado1()
        mColorDegradado1 = mSharedColorDegradado1
    End Sub
    Protected Function ShouldSerializeColorDegradado1() As Boolean
        If mColorDegradado1 = mSharedColorDegradado1 Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property ColorDegradado2() As Color
        Get
            Return mColorDegradado2
        End Get
        Set(ByVal Value As Color)
            mColorDegradado2 = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetColorDegradado2()
        mColorDegradado2 = mSharedColorDegradado2
    End Sub
    Protected Function ShouldSerializeColorDegradado2() As Boolean
        If mColorDegradado2 = mSharedColorDegradado2 Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property ColorBorde() As Color
        Get
            Return mColorBorde
        End Get
        Set(ByVal Value As Color)
            mColorBorde = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetColorBorde()
        mColorBorde = mSharedColorBorde
    End Sub
    Protected Function ShouldSerializeColorBorde() As Boolean
        If mColorBorde = mSharedColorBorde Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property ColorDiaPropio() As Color
        Get
            Return mColorDiaPropio
        End Get
        Set(ByVal Value As Color)
            mColorDiaPropio = Value
            ' The cached brush is updated in place, so zCeldaDia uses the new colour without a new
            ' brush being created.
            mBrushDiaPropio.Color = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetColorDiaPropio()
        mColorDiaPropio = mSharedColorDiaPropio
        mBrushDiaPropio = New SolidBrush(mColorDiaPropio)
    End Sub
    Protected Function ShouldSerializeColorDiaPropio() As Boolean
        If mColorDiaPropio = mSharedColorDiaPropio Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property ColorDiaImpropio() As Color
        Get
            Return mColorDiaImpropio
        End Get
        Set(ByVal Value As Color)
            mColorDiaImpropio = Value
            mBrushDiaImpropio.Color = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetColorDiaImpropio()
        mColorDiaImpropio = mSharedColorDiaImpropio
        mBrushDiaImpropio = New SolidBrush(mColorDiaImpropio)
    End Sub
    Protected Function ShouldSerializeColorDiaImpropio() As Boolean
        If mColorDiaImpropio = mSharedColorDiaImpropio Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property ColorDiaSeleccionado() As Color
        Get
            Return mColorDiaSeleccionado
        End Get
        Set(ByVal Value As Color)
            mColorDiaSeleccionado = Value
            mBrushDiaSeleccionado.Color = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetColorDiaSeleccionado()
        mColorDiaSeleccionado = mSharedColorDiaSeleccionado
        mBrushDiaSeleccionado = New SolidBrush(mColorDiaSeleccionado)
    End Sub
    Protected Function ShouldSerializeColorDiaSeleccionado() As Boolean
        If mColorDiaSeleccionado = mSharedColorDiaSeleccionado Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property ColorDiaHoy() As Color
        Get
            Return mColorDiaHoy
        End Get
        Set(ByVal Value As Color)
            mColorDiaHoy = Value
            mPenDiaHoy.Color = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetColorDiaHoy()
        mColorDiaHoy = mSharedColorDiaHoy
        ' Width comes from mTamanyoBordeDiaHoy. Inset alignment keeps the stroke inside the cell
        ' rectangle, so a wide pen does not spill into neighbouring cells.
        mPenDiaHoy = New Pen(mColorDiaHoy, mTamanyoBordeDiaHoy)
        mPenDiaHoy.Alignment = PenAlignment.Inset
    End Sub
    Protected Function ShouldSerializeColorDiaHoy() As Boolean
        If mColorDiaHoy = mSharedColorDiaHoy Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property ColorCabecera() As Color
        Get
            Return mColorCabecera
        End Get
        Set(ByVal Value As Color)
            mColorCabecera = Value
            mBrushCabecera.Color = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetColorCabecera()
        mColorCabecera = mSharedColorCabecera
        mBrushCabecera = New SolidBrush(mColorCabecera)
    End Sub
    Protected Function ShouldSerializeColorCabecera() As Boolean
        If mColorCabecera = mSharedColorCabecera Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property ColorPie() As Color
        Get
            Return mColorPie
        End Get
        Set(ByVal Value As Color)
            mColorPie = Value
            mBrushPie.Color = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetColorPie()
        mColorPie = mSharedColorPie
        mBrushPie = New SolidBrush(mColorPie)
    End Sub
    Protected Function ShouldSerializeColorPie() As Boolean
        If mColorPie = mSharedColorPie Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property TamanyoBorde() As Integer
        Get
            Return mTamanyoBorde
        End Get
        Set(ByVal Value As Integer)
            ' The border width moves every layout rectangle, so they are all recomputed.
            mTamanyoBorde = Value
            zCalcularRectangulos()
            Invalidate()
        End Set
    End Property
    Protected Sub ResetTamanyoBorde()
        mTamanyoBorde = mSharedTamanyoBorde
    End Sub
    Protected Function ShouldSerializeTamanyoBorde() As Boolean
        If mTamanyoBorde = mSharedTamanyoBorde Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property TamanyoBordeDiaHoy() As Integer
        Get
            Return mTamanyoBordeDiaHoy
        End Get
        Set(ByVal Value As Integer)
            mTamanyoBordeDiaHoy = Value
            ' Only the pen width changes; the layout stays the same.
            mPenDiaHoy.Width = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetTamanyoBordeDiaHoy()
        mTamanyoBordeDiaHoy = mSharedTamanyoBordeDiaHoy
    End Sub
    Protected Function ShouldSerializeTamanyoBordeDiaHoy() As Boolean
        If mTamanyoBordeDiaHoy = mSharedTamanyoBordeDiaHoy Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property TamanyoCabecera() As Integer
        Get
            Return mTamanyoCabecera
        End Get
        Set(ByVal Value As Integer)
            mTamanyoCabecera = Value
            zCalcularRectangulos()
            Invalidate()
        End Set
    End Property
    Protected Sub ResetTamanyoCabecera()
        mTamanyoCabecera = mSharedTamanyoCabecera
    End Sub
    Protected Function ShouldSerializeTamanyoCabecera() As Boolean
        If mTamanyoCabecera = mSharedTamanyoCabecera Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property TamanyoPie() As Integer
        Get
            Return mTamanyoPie
        End Get
        Set(ByVal Value As Integer)
            mTamanyoPie = Value
            zCalcularRectangulos()
            Invalidate()
        End Set
    End Property
    Protected Sub ResetTamanyoPie()
        mTamanyoPie = mSharedTamanyoPie
    End Sub
    Protected Function ShouldSerializeTamanyoPie() As Boolean
        If mTamanyoPie = mSharedTamanyoPie Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property FontDias() As Font
        Get
            Return mFontDias
        End Get
        Set(ByVal Value As Font)
            mFontDias = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetFontDias()
        ' ShouldSerializeFontDias uses Equals, so an untouched clone counts as the default and is
        ' not serialized.
        mFontDias = mSharedFontDias.Clone
    End Sub
    Protected Function ShouldSerializeFontDias() As Boolean
        If mFontDias.Equals(mSharedFontDias) Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property FontCabecera() As Font
        Get
            Return mFontCabecera
        End Get
        Set(ByVal Value As Font)
            ' The header font is also applied to both buttons so their arrows match the header
            ' text.
            mFontCabecera = Value
            mBtnMesAnterior.Font = Value
            mBtnMesSiguiente.Font = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetFontCabecera()
        mFontCabecera = mSharedFontCabecera.Clone
    End Sub
    Protected Function ShouldSerializeFontCabecera() As Boolean
        If mFontCabecera.Equals(mSharedFontCabecera) Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property FontPie() As Font
        Get
            Return mFontPie
        End Get
        Set(ByVal Value As Font)
            mFontPie = Value
            Invalidate()
        End Set
    End Property
    Protected Sub ResetFontPie()
        mFontPie = mSharedFontPie.Clone
    End Sub
    Protected Function ShouldSerializeFontPie() As Boolean
        If mFontPie.Equals(mSharedFontPie) Then
            Return False
        Else
            Return True
        End If
    End Function

#End Region

#Region "EVENTOS"

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        ' Layout is recomputed before the base class raises Resize.
        zCalcularRectangulos()
        MyBase.OnResize(e)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)

        Dim GR As Graphics = e.Graphics

        Dim CX, CY, X, Y As Integer
        Dim Texto As String
        Dim T As SizeF

        ' The gradient runs top to bottom over RectDegrad, which is the whole client area when
        ' there is no border. The brush is disposed at the end of the method.
        Dim BrushGradiente As New LinearGradientBrush(RectDegrad, mColorDegradado1, mColorDegradado2, LinearGradientMode.Vertical)
        GR.FillRectangle(BrushGradiente, RectDegrad)

        ' A zero border width skips the border. The pen is created per paint and disposed by
        ' Using.
        If mTamanyoBorde > 0 Then
            Using PenBorde As New Pen(mColorBorde, mTamanyoBorde)
                GR.DrawRectangle(PenBorde, RectBorde)
            End Using
        End If

        ' The grid is rebuilt on every paint, so the month shown always follows mFecha without any
        ' other bookkeeping.
        zCalculaMatrizDias()

        Dim CeldaDiaX As Integer
        Dim CeldaDiaY As Integer
        Dim IndexDia As Integer = 0
        For CeldaDiaY = 0 To 5
            For CeldaDiaX = 0 To 6
                ' IndexDia walks 0 to 41 row by row, the same order OnMouseDown uses when it
                ' computes CeldaY * 7 + CeldaX.
                zCeldaDia(GR, CeldaDiaX, CeldaDiaY, mDiasNumero(IndexDia).ToString, mDiasEsPropio(IndexDia), IndexDia = mIndexDiaSeleccionado, IndexDia = mIndexDiaHoy)
                IndexDia += 1
            Next
        Next

        Texto = String.Format("{0} / {1}", mSharedNombreMes(mFecha.Month - 1), mFecha.Year)

        ' Text wider than 500 pixels would wrap in the measurement.
        T = GR.MeasureString(Texto, mFontCabecera, 500)

        ' Assigning the Single halves to Integer rounds them. For example, a width of 101.4 gives
        ' 50.7, which becomes 51.
        CX = T.Width / 2
        CY = T.Height / 2
        ' Centre of the rectangle minus half the text. For example, Left 30, Width 140 and a text
        ' width of 100 give 30 + 70 - 50 = 50.
        X = RectTextoMes.Left + RectTextoMes.Width \ 2 - CX
        Y = RectTextoMes.Top + RectTextoMes.Height \ 2 - CY

        GR.DrawString(Texto, mFontCabecera, mBrushCabecera, X, Y)

        ' The buttons are repositioned on each paint, from rectangles computed in
        ' zCalcularRectangulos.
        mBtnMesAnterior.SetBounds(RectBotonMesAnterior.X, RectBotonMesAnterior.Y, RectBotonMesAnterior.Width, RectBotonMesAnterior.Height)
        mBtnMesSiguiente.SetBounds(RectBotonMesSiguiente.X, RectBotonMesSiguiente.Y, RectBotonMesSiguiente.Width, RectBotonMesSiguiente.Height)

        ' The footer text is a translated format string filled with today's date as dd/MM/yyyy.
        Texto = String.Format(Traduc(6584), Date.Today.ToString("dd/MM/yyyy"))

        T = GR.MeasureString(Texto, mFontPie, 500)

        CX = T.Width / 2
        CY = T.Height / 2
        X = RectPie.Left + RectPie.Width \ 2 - CX
        Y = RectPie.Top + RectPie.Height \ 2 - CY

        GR.DrawString(Texto, mFontPie, mBrushPie, X, Y)
        ' Draws a square as tall as the text, 3 pixels left of it, with the today pen, as a legend
        ' for the outline around today's cell in the grid.
        GR.DrawRectangle(mPenDiaHoy, X - T.Height - 3, Y, T.Height, T.Height)

        BrushGradiente.Dispose()

    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        'No hacer nada, para que el control acepte el fondo transparente
    End Sub

    ''' <summary>
    ''' The three regions are tested one after another; each test stands on its own.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim P As Point = e.Location

        ' The header text area lies between the two buttons; a click there toggles the button mode
        ' and updates the arrows.
        If RectTextoMes.Contains(P) Then
            mModoCambioMes = Not mModoCambioMes
            zTextoBotones()
            Invalidate()
        End If

        ' The footer returns the buttons to month mode and jumps to today. ClickFecha is raised
        ' whether or not the change was vetoed.
        If RectPie.Contains(P) Then
            mModoCambioMes = True
            zTextoBotones()
            Fecha = Date.Today
            RaiseEvent ClickFecha(mFecha)
        End If

        If RectDias.Contains(P) Then
            ' Integer division maps the point to a cell. For example, RectDias.X = 5, a cell width
            ' of 42 and a click at X = 100 give 95 \ 42 = 2, the third column (Wednesday). A zero
            ' cell width gives RectDias zero width, so Contains fails first.
            Dim CeldaX As Integer = (P.X - RectDias.X) \ mCeldaDiaWidth
            Dim CeldaY As Integer = (P.Y - RectDias.Y) \ mCeldaDiaHeight
            Dim IndexDia As Integer = CeldaY * 7 + CeldaX

            ' Keeps the index inside the two 42-element arrays.
            If (IndexDia < 0) OrElse (IndexDia > 41) Then
                Exit Sub
            End If

            If mDiasEsPropio(IndexDia) Then
                ' An in-month cell combines its number with the shown year and month, so the day
                ' is always valid.
                Fecha = New Date(mFecha.Year, mFecha.Month, mDiasNumero(IndexDia))
                RaiseEvent ClickFecha(mFecha)
            Else
                ' An out-of-month number below 15 belongs to the trailing days of the next month;
                ' anything else belongs to the leading days of the previous month. For example,
                ' with March shown, a grey 3 selects April 3. No ClickFecha is raised on this
                ' path.
                If mDiasNumero(IndexDia) < 15 Then
                    ' AddMonths may clamp the day, for example March 31 becomes April 30, but only
                    ' Year and Month are taken from F.
                    Dim F As Date = mFecha.AddMonths(1)
                    Fecha = New Date(F.Year, F.Month, mDiasNumero(IndexDia))
                Else
                    Dim F As Date = mFecha.AddMonths(-1)
                    Fecha = New Date(F.Year, F.Month, mDiasNumero(IndexDia))
                End If
            End If

        End If

        MyBase.OnMouseDown(e)

    End Sub

#End Region

#Region "METODOS"

    Private Sub zCalcularRectangulos()
        If mTamanyoBorde = 0 Then
            RectDegrad = Me.ClientRectangle
        Else
            ' A pen of width n is centred on the rectangle's outline, so the border rectangle is
            ' inset by half the width, split with the larger half on the right and bottom. For
            ' example, a width of 3 gives A = 1 and B = 2, and the gradient is inset by the full
            ' 3.
            Dim A As Integer = mTamanyoBorde \ 2
            Dim B As Integer = A
            If (A * 2) <> mTamanyoBorde Then
                B += 1
            End If
            RectBorde = Rectangle.FromLTRB(A, A, Width - B, Height - B)
            RectDegrad = Rectangle.FromLTRB(mTamanyoBorde, mTamanyoBorde, Width - mTamanyoBorde, Height - mTamanyoBorde)
        End If

        ' AreaX is the inner width; AreaY is the height left for the grid after the header, the
        ' footer and both borders. For example, 220x200 with border 1, header 30 and footer 20
        ' gives 218 and 148, so the cells are 31x24 with halves of 15 and 12.
        Dim AreaX As Integer = Width - mTamanyoBorde * 2
        Dim AreaY As Integer = Height - mTamanyoPie - mTamanyoBorde * 2 - mTamanyoCabecera

        mCeldaDiaWidth = AreaX \ 7
        mCeldaDiaHeight = AreaY \ 6
        mCeldaDiaWidthMitad = AreaX \ 14
        mCeldaDiaHeightMitad = AreaY \ 12

        Dim DiasWidth As Integer = mCeldaDiaWidth * 7
        Dim DiasHeight As Integer = mCeldaDiaHeight * 6
        ' The pixels lost to integer division are split on both sides, so the grid is centred
        ' horizontally. Vertical leftover stays between the grid and the footer.
        Dim X As Integer = (AreaX - DiasWidth) \ 2

        RectDias = New Rectangle(mTamanyoBorde + X, mTamanyoBorde + mTamanyoCabecera, DiasWidth, DiasHeight)
        ' The footer sits at the bottom inside the border and spans the full inner width.
        RectPie = New Rectangle(mTamanyoBorde, Height - mTamanyoPie - mTamanyoBorde, AreaX, mTamanyoPie)

        ' Buttons are 10 pixels shorter than the header and vertically centred in it. For example,
        ' a header of 30 gives 25x20 buttons placed 5 pixels below the border.
        Dim Margen As Integer = mTamanyoCabecera - 10

        RectBotonMesAnterior = New Rectangle(mTamanyoBorde + 5, mTamanyoBorde + (mTamanyoCabecera - Margen) \ 2, Margen + 5, Margen)
        ' The next-month button mirrors the previous one at the right edge, with the same 5-pixel
        ' inset.
        RectBotonMesSiguiente = New Rectangle(Width - RectBotonMesAnterior.Width - mTamanyoBorde - 5, RectBotonMesAnterior.Top, RectBotonMesAnterior.Width, RectBotonMesAnterior.Height)

        ' The span between the buttons is both where the header text is centred and the region
        ' whose click toggles the mode.
        RectTextoMes = Rectangle.FromLTRB(RectBotonMesAnterior.Right, RectBotonMesAnterior.Top, RectBotonMesSiguiente.Left, RectBotonMesSiguiente.Bottom)

    End Sub

    ''' <summary>
    ''' Fills the 42-slot grid for mFecha's month, with Monday in column 0, and records the selected
    ''' and today indices.
    ''' </summary>
    Private Sub zCalculaMatrizDias()

        Dim DiaActual As Date = New Date(mFecha.Year, mFecha.Month, 1)
        Dim DiaSemana As Integer = (DiaActual.DayOfWeek) - 1 'Day of Week del 1º del mes
        Dim DiaMes As Integer
        Dim DiasMes As Integer
        Dim DiaIndex As Integer
        Dim FechaAnterios As Date

        'Para domingo (-1), domingo(6)
        If DiaSemana < 0 Then DiaSemana = 6

        'dias del mes anterior
        FechaAnterios = mFecha.AddMonths(-1)
        ' Leading slots are filled backwards with the last days of the previous month. For
        ' example, a month starting on Wednesday gives DiaSemana 2, and a previous month of 31
        ' days puts 30 in slot 0 and 31 in slot 1.
        DiaMes = System.DateTime.DaysInMonth(FechaAnterios.Year, FechaAnterios.Month)
        For DiaIndex = DiaSemana - 1 To 0 Step -1
            mDiasNumero(DiaIndex) = DiaMes
            DiaMes -= 1
            mDiasEsPropio(DiaIndex) = False
        Next

        'dias del mes actual
        DiasMes = System.DateTime.DaysInMonth(mFecha.Year, mFecha.Month)
        ' The counter keeps running past the month's end; overflow slots get DiaMes - DiasMes,
        ' which gives 1, 2 and so on of the next month.
        DiaMes = 0
        For DiaIndex = DiaSemana To 41
            DiaMes += 1
            If DiaMes <= DiasMes Then
                mDiasNumero(DiaIndex) = DiaMes
                mDiasEsPropio(DiaIndex) = True
                ' mFecha.Day never exceeds DiasMes, so this match is always found and the selected
                ' index is set on every rebuild.
                If DiaMes = mFecha.Day Then
                    mIndexDiaSeleccionado = DiaIndex
                End If
            Else
                mDiasNumero(DiaIndex) = DiaMes - DiasMes
                mDiasEsPropio(DiaIndex) = False
            End If
        Next

        'index dia HOY
        mIndexDiaHoy = -1
        If mFecha.Month = System.DateTime.Today.Month Then
            If mFecha.Year = System.DateTime.Today.Year Then
                ' Today's slot is the slot of the 1st plus (day - 1). For example, DiaSemana 2 and
                ' today the 10th give slot 11.
                mIndexDiaHoy = DiaSemana + Today.Day - 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Draws one cell: an optional selection fill, the centred number in the colour for in-month or
    ''' out-of-month days, and then an optional today outline.
    ''' </summary>
    Private Sub zCeldaDia(ByVal GR As Graphics, ByVal CeldaX As Integer, ByVal CeldaY As Integer, _
        ByVal Texto As String, ByVal DiaPropio As Boolean, ByVal DiaSeleccionado As Boolean, ByVal DiaDeHoy As Boolean)

        Dim tX As Integer
        Dim tY As Integer
        Dim dX As Integer
        Dim dY As Integer
        Dim T As SizeF
        Dim BrushFuente As Brush

        If DiaPropio Then
            BrushFuente = mBrushDiaPropio
        Else
            BrushFuente = mBrushDiaImpropio
        End If

        ' The fill is painted before the number so the text stays on top.
        If DiaSeleccionado Then
            tX = RectDias.Left + mCeldaDiaWidth * CeldaX
            tY = RectDias.Top + mCeldaDiaHeight * CeldaY
            Dim RectDiaSeleccionado As New Rectangle(tX, tY, mCeldaDiaWidth, mCeldaDiaHeight)
            GR.FillRectangle(mBrushDiaSeleccionado, RectDiaSeleccionado)
        End If

        T = GR.MeasureString(Texto, mFontDias, 500)

        dX = T.Width / 2
        dY = T.Height / 2

        ' Cell origin plus half a cell, minus half the measured text, centres the number within
        ' the cell.
        tX = RectDias.Left + mCeldaDiaWidth * CeldaX + mCeldaDiaWidthMitad - dX
        tY = RectDias.Top + mCeldaDiaHeight * CeldaY + mCeldaDiaHeightMitad - dY

        GR.DrawString(Texto, mFontDias, BrushFuente, tX, tY)

        ' The outline is drawn last so it sits over the selection fill when today is also
        ' selected.
        If DiaDeHoy Then
            tX = RectDias.Left + mCeldaDiaWidth * CeldaX
            tY = RectDias.Top + mCeldaDiaHeight * CeldaY
            Dim RectHoy As New Rectangle(tX, tY, mCeldaDiaWidth, mCeldaDiaHeight)
            GR.DrawRectangle(mPenDiaHoy, RectHoy)
        End If

    End Sub

    Private Sub zTextoBotones()
        ' Left and right arrows mean month steps; down and up arrows mean year steps.
        If mModoCambioMes = True Then
            mBtnMesAnterior.Text = "◄"
            mBtnMesSiguiente.Text = "►"
        Else
            mBtnMesAnterior.Text = "▼"
            mBtnMesSiguiente.Text = "▲"
        End If
    End Sub

    Private Sub mBtnMesAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mBtnMesAnterior.Click
        If mModoCambioMes = True Then
            ' AddMonths clamps the day, so March 31 becomes February 28 or 29. The change still
            ' goes through Fecha, so it can be vetoed.
            Fecha = mFecha.AddMonths(-1)
        Else
            Fecha = mFecha.AddYears(-1)
        End If
    End Sub

    Private Sub mBtnMesSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mBtnMesSiguiente.Click
        If mModoCambioMes = True Then
            Fecha = mFecha.AddMonths(1)
        Else
            ' AddYears also clamps, so February 29 becomes February 28 of the next year.
            Fecha = mFecha.AddYears(1)
        End If
    End Sub

#End Region

End Class
