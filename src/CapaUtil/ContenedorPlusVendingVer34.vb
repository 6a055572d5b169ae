''' <summary>
''' Arranges PLUVendingVer34 buttons for a product list in FlowLayoutPanel1, one page at a time, and
''' raises clickPLU for product presses. EstablecerPLUS derives rows and columns from the button
''' size, cuts the list into pages in mPlusXpagina with the caller's next and previous items as
''' navigation slots, and shows page 0. PluClickado maps a pressed button back to its page entry by
''' panel index, then either calls _ponerPagina or raises the event. All sizing helpers read
''' mTamanyoPlus, which EstablecerPLUS sets before measuring.
''' </summary>
<System.ComponentModel.DefaultEvent("clickPLU")> _
Public Class ContenedorPlusVendingVer34
    Enum TamanyoPLUs As Short
        Pequeño
        Normal
        Mediano
        Grande
    End Enum

    ''' <summary>
    ''' Pages of items in button order, so a control's panel index is its index in the page list.
    ''' </summary>
    Private mPlusXpagina As Generic.List(Of Generic.List(Of IPluTPVVisualizacion))
    ''' <summary>
    ''' The page on screen, which decides which slots navigate.
    ''' </summary>
    Private mPaginaActual As Integer

    Private mTamanyoPlus As TamanyoPLUs

    Private _pantallaAncho As Integer = Screen.PrimaryScreen.Bounds.Width
    Private _pantallaAlto As Integer = Screen.PrimaryScreen.Bounds.Height
    Public Event clickPLU(ByVal dr As DataRow, ByVal pluVending As PLUVendingVer34)

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        mPlusXpagina = New Generic.List(Of Generic.List(Of IPluTPVVisualizacion))
        mPaginaActual = 0

        mTamanyoPlus = TamanyoPLUs.Normal

    End Sub
    Public Property MaxPlusXPagina() As Integer


    Private Sub PluClickado(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim plu As PLUVendingVer34 = CType(sender, PLUVendingVer34)
        ' IndexOf matches the page list because _ponerPagina adds buttons in list order to an
        ' empty panel.
        Dim p As Integer = Me.FlowLayoutPanel1.Controls.IndexOf(plu)
        If mPlusXpagina.Count = 1 Then
            RaiseEvent clickPLU(mPlusXpagina(0)(p).drDatos, plu)
        Else
            ' Slot 0 goes back a page on every page after the first.
            If (p = 0) And (mPaginaActual > 0) Then
                _ponerPagina(mPaginaActual - 1)
            ElseIf ((mPaginaActual < mPlusXpagina.Count - 1) AndAlso (p = mPlusXpagina(mPaginaActual).Count - 1)) Then
                _ponerPagina(mPaginaActual + 1)
            Else
                RaiseEvent clickPLU(mPlusXpagina(mPaginaActual)(p).drDatos, plu)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the pages from lplus. If no button fits, nothing is built and the panel keeps its
    ''' buttons.
    ''' </summary>
    Public Sub EstablecerPLUS(ByVal lplus As Generic.List(Of IPluTPVVisualizacion), ByVal tamanyPlus As Decimal, ByVal pluSiguiente As IPluTPVVisualizacion, ByVal pluAnterior As IPluTPVVisualizacion)
        mPlusXpagina.Clear()

        'establecemos el tamanyo del plu de visualizacion
        _establecerTamanyoPlu(tamanyPlus)

        'Debemos calcular el numero de plus que caben, no el de columnas y las filas
        'comprobaremos cuantos caben todos 
        Dim sz As Size = _dameTamanyoPluPaginaActual()
        ' Whole-slot extents are divided by the bare button size. Example: a 1087x452 panel with
        ' Normal buttons gives 360 \ 170 = 2 rows and 984 \ 154 = 6 columns, so Maxplus = 12.
        Dim filas As Integer = DameAltoPluParaFlowLayout() \ sz.Height
        Dim columnas As Integer = DameAnchoPluParaFlowLayout() \ sz.Width
        Dim Maxplus As Integer = filas * columnas

        If Maxplus >= 1 Then
            Dim numerodePLUS As Integer = lplus.Count
            Dim posicionUltimo As Integer
            If numerodePLUS > Maxplus Then
                posicionUltimo = Maxplus - 1
            End If
            ' Everything fits, or there are fewer than three slots for navigation, so there is one
            ' page with no navigation buttons holding the products that fit.
            If numerodePLUS <= Maxplus OrElse Maxplus < 3 Then
                mPlusXpagina.Add(New Generic.List(Of IPluTPVVisualizacion))
                For i = 0 To Math.Min(numerodePLUS, Maxplus) - 1
                    mPlusXpagina(0).Add(lplus(i))
                Next
            Else


                'agregamos el primer plu de la primera pagina
                mPlusXpagina.Add(New Generic.List(Of IPluTPVVisualizacion))
                'agregamos los PLUS de la primera página antes de calcular Paginas
                For d = 0 To Maxplus - 2
                    mPlusXpagina(0).Add(lplus(d))
                Next
                ' Page 0 is full: Maxplus - 1 products and the next button.
                mPlusXpagina(0).Add(pluSiguiente)

                ' Each middle page takes Maxplus - 2 products, and j is the remainder after page
                ' 0. Example: Maxplus = 12 and 25 products leave 14, so j = 4.
                Dim j As Integer = (numerodePLUS - (Maxplus - 1)) Mod (Maxplus - 2)
                Dim indexlPlus As Integer
                ' Pages read lplus from indexlPlus - 1. With 25 products, indexlPlus = 12 takes
                ' products 11 to 20, and 22 passes 21, ending the loop.
                For indexlPlus = Maxplus To numerodePLUS - j Step Maxplus - 2
                    mPlusXpagina.Add(New Generic.List(Of IPluTPVVisualizacion))
                    'agregamos el plu anterior a las siguientes 
                    mPlusXpagina(mPlusXpagina.Count - 1).Add(pluAnterior)
                    For h = 0 To Maxplus - 3
                        mPlusXpagina(mPlusXpagina.Count - 1).Add(lplus(indexlPlus + h - 1))

                    Next
                    mPlusXpagina(mPlusXpagina.Count - 1).Add(pluSiguiente)
                Next
                If j = 0 Then
                    ' When j = 0, the last middle page ends on the final product, so its next slot
                    ' is removed.
                    mPlusXpagina(mPlusXpagina.Count - 1).RemoveAt(Maxplus - 1)

                ElseIf j = 1 Then

                    ' When j = 1, the lone leftover product takes the final next slot.
                    mPlusXpagina(mPlusXpagina.Count - 1).Item(Maxplus - 1) = lplus(lplus.Count - 1)
                Else
                    'agregamos la pagina con el plu anterior mas los que quepan
                    Dim mnsLPlus As New Generic.List(Of IPluTPVVisualizacion)
                    ' When j is 2 or more, the last page holds pluAnterior and the final j
                    ' products. With 25 products these are 21 to 24.
                    mnsLPlus.Add(pluAnterior)
                    For q = indexlPlus - 1 To indexlPlus + j - 2
                        mnsLPlus.Add(lplus(q))
                    Next
                    mPlusXpagina.Add(mnsLPlus)

                End If

            End If

            _ponerPagina(0)

        End If

    End Sub


    ''' <summary>
    ''' Swaps in the buttons of page numPagina and centers them. A negative number or an empty page
    ''' list leaves everything as it is.
    ''' </summary>
    Private Sub _ponerPagina(ByVal numPagina As Integer)
        Dim szpluActual As Size = _dameTamanyoPluPaginaActual()
        ' Padding is half the space left after whole slots.
        Dim paddingleft As Integer = (Me.FlowLayoutPanel1.Width - DameAnchoPluParaFlowLayout()) \ 2
        Dim paddingTop As Integer = (Me.FlowLayoutPanel1.Height - DameAltoPluParaFlowLayout()) \ 2
        If (numPagina <= mPlusXpagina.Count) AndAlso (mPlusXpagina.Count <> 0) AndAlso (numPagina >= 0) Then
            mPaginaActual = numPagina

            Dim index As Integer = 0
            Me.SuspendLayout()
            Dim anteriores(Me.FlowLayoutPanel1.Controls.Count - 1) As Control
            Me.FlowLayoutPanel1.Controls.CopyTo(anteriores, 0)
            Me.FlowLayoutPanel1.Controls.Clear()
            ' Old buttons are unhooked from PluClickado, and their fonts and the buttons
            ' themselves are disposed at once, before the new page is built.
            For Each c As Control In anteriores
                RemoveHandler c.Click, AddressOf PluClickado
                c.Font.Dispose()
                c.Dispose()
            Next
            For Each iplu As IPluTPVVisualizacion In mPlusXpagina(numPagina)
                _agregarIPluTPVVisualizacion_a_FlowPanelLayout(szpluActual, iplu, 0.0!)
                index += 1
            Next
            For i As Integer = index To Me.FlowLayoutPanel1.Controls.Count - 1
                Me.FlowLayoutPanel1.Controls(i).Visible = False
            Next

            Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(paddingleft, paddingTop, Me.FlowLayoutPanel1.Padding.Right, Me.FlowLayoutPanel1.Padding.Bottom)
            Me.ResumeLayout()
        End If

    End Sub

    ''' <summary>
    ''' Widest run of whole slots, each the button width plus 10 for its margins. Returns 0 if even
    ''' one slot does not fit.
    ''' </summary>
    Private Function DameAnchoPluParaFlowLayout() As Integer
        Dim sz As Size = _dameTamanyoPluPaginaActual()
        Dim dimension As Integer = 0
        Do While (dimension + sz.Width + 10 <= Me.FlowLayoutPanel1.Width)
            dimension += sz.Width + 10
        Loop
        Return dimension

    End Function

    Private Function DameAltoPluParaFlowLayout() As Integer
        Dim sz As Size = _dameTamanyoPluPaginaActual()
        Dim dimension As Integer = 0
        Do While (dimension + (sz.Height + 10) <= Me.FlowLayoutPanel1.Height)
            dimension += (sz.Height + 10)
        Loop
        Return dimension

    End Function

    ''' <summary>
    ''' Enum values outside the four sizes get the Normal size.
    ''' </summary>
    Private Function _dameTamanyoPluPaginaActual() As Size
        Dim tamanyoPlu As Size
        Select Case Me.mTamanyoPlus
            Case TamanyoPLUs.Pequeño
                tamanyoPlu = New Size(123, 136)
            Case TamanyoPLUs.Normal
                tamanyoPlu = New Size(154, 170)
            Case TamanyoPLUs.Mediano
                tamanyoPlu = New Size(206, 226)
            Case TamanyoPLUs.Grande
                tamanyoPlu = New Size(309, 340)
            Case Else
                tamanyoPlu = New Size(154, 170)
        End Select
        Return tamanyoPlu
    End Function

    ''' <summary>
    ''' Rounds any fraction. Values other than 0 to 3 are kept and reach the Normal size only
    ''' through Case Else.
    ''' </summary>
    Private Sub _establecerTamanyoPlu(ByVal tamanyPlus As Decimal)
        Me.mTamanyoPlus = CType(tamanyPlus, TamanyoPLUs)

    End Sub

    Private Function _agregarIPluTPVVisualizacion_a_FlowPanelLayout(ByVal szplu As Size, ByVal iplu As IPluTPVVisualizacion, ByVal zoom As Single) As IPluTPVVisualizacion

        Dim pluvend As New PLUVendingVer34(iplu)
        pluvend.Size = szplu
        pluvend.Visible = True

        'establecemos el tamaño de la letra
        If Me.mTamanyoPlus = TamanyoPLUs.Pequeño Then
            pluvend.Font = New Font(pluvend.Font.FontFamily, 10, FontStyle.Bold)
        End If

        If Me.mTamanyoPlus = TamanyoPLUs.Normal Then
            pluvend.Font = New Font(pluvend.Font.FontFamily, 11, FontStyle.Bold)
        End If

        ' Five pixels per side is the 10 added per slot in the width and height counts.
        pluvend.Margin = New Padding(5)
        pluvend.Refresh()
        AddHandler pluvend.Click, AddressOf PluClickado
        Me.FlowLayoutPanel1.Controls.Add(pluvend)

        Return pluvend

    End Function
End Class
