''' <summary>
''' Contenedor del PLU Visualizacion
''' </summary>
''' <remarks>lo que hace es ordenarlos</remarks>
<System.ComponentModel.DefaultEvent("clickDepartamento")> _
Public Class ContenedorDepartamentosVending
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' One list per page. No page holds more items than there are buttons, and each item is shown
    ''' on the button at the same position.
    ''' </summary>
    Dim mDepXpagina As New List(Of List(Of IDepartamentoTPVVisualizacion))
    Dim mPaginaActual As Integer = 0
    ''MAL La estoy ordenando como de he visto las comandas. 
    '   Pero tenemos mas botones de SIGUIENTE y ANTERIOR

    Public Event clickDepartamento(ByVal dr As DataRow)

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    'Es probar a ver si obtengo primero el tamaño del botan.
    'para calcular cuantos se pueden poner en una página

    Property MaxPlusXPagina As Integer
        Get
            ' The page size is the number of buttons the setter created, not a separately stored
            ' value.
            Return Me.FlowLayoutPanel1.Controls.Count
        End Get

        Set(ByVal Value As Integer)

            If Value = 0 Then Exit Property
            ''quitamos la anchura , altura del margen

            Dim nudo As New DepartamentoVending2

            Dim Tamaño As Size
            ' Each button is as wide as the panel, so the flow panel stacks them one per row.
            ' Height splits the panel into Value rows: a height of 452 with Value 4 gives 113 per
            ' row, less the button's vertical margin.
            Tamaño.Width = Me.FlowLayoutPanel1.Width - nudo.Margin.Horizontal
            '''que tengar tipados los botones
            Tamaño.Height = -nudo.Margin.Vertical + Me.FlowLayoutPanel1.Height \ Value
            nudo.Dispose()

            Me.SuspendLayout()

            ' Pages are not rebuilt here; call EstablecerDepartamentos again after changing the
            ' button count.
            For i As Integer = Me.FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
                Me.FlowLayoutPanel1.Controls(i).Dispose()
            Next
            Me.FlowLayoutPanel1.Controls.Clear()
            For i As Integer = 0 To Value - 1
                ' Buttons start hidden; PonerPagina shows only the ones the current page fills.
                Dim New_Flow As New DepartamentoVending2 With {.Size = Tamaño, .Visible = False}
                Dim boton As DepartamentoVending2 = New_Flow

                AddHandler boton.Click, AddressOf Me.DepartamentoClickado

                Me.FlowLayoutPanel1.Controls.Add(boton)
            Next

            Me.ResumeLayout()

        End Set
    End Property

    Private Sub DepartamentoClickado(ByVal sender As Object, ByVal e As EventArgs)

        Dim nudo As Control = sender
        Dim Pos = Me.FlowLayoutPanel1.Controls.IndexOf(nudo)

        ''RESULTADO El flowlayoutpanel lo separa en paginas
        ''los 2 ultimos siguientes.,los dos rimeros anteriores , menos el primero apra adelante y el ultimo para atras.===========

        ''idea tenemos que redimensionar todos los componentes puse pluX  por pagina
        ''ponimos el tamaño maximo , a pluX -2 , para dejar el espcio a los siguientes

        '''los que sobran se ponen juntos al final 
        If mDepXpagina.Count = 1 Then
            ' A single page has no navigation items, so every button is a department.
            RaiseEvent clickDepartamento(Me.mDepXpagina(0).Item(Pos).drDatos)
            Exit Sub
        End If

        ' Slot 0 is "Anterior" on every page after the first.
        If Pos = 0 And Me.mPaginaActual > 0 Then
            ''atraz 
            Me.PonerPagina(Me.mPaginaActual - 1)
            Exit Sub
        ElseIf Me.mPaginaActual < Me.mDepXpagina.Count - 1 AndAlso Pos = Me.mDepXpagina(mPaginaActual).Count - 1 Then
            'alante
            Me.PonerPagina(Me.mPaginaActual + 1)
            Exit Sub
        Else
            ' On the last page the final slot is a department, because no "Siguiente" is kept
            ' there.
            RaiseEvent clickDepartamento(Me.mDepXpagina(Me.mPaginaActual).Item(Pos).drDatos)
        End If
    End Sub

    Public Sub EstablecerDepartamentos(ByVal lDep As List(Of IDepartamentoTPVVisualizacion))
        Me.mDepXpagina.Clear()
        For Each botonViejo As Control In Me.FlowLayoutPanel1.Controls
            botonViejo.Visible = False
        Next
        ' Pages are cleared first, so null or empty input, or having no buttons, leaves no pages.
        If lDep Is Nothing OrElse lDep.Count = 0 Then Exit Sub

        Dim MaxPlusXPagina As Integer = Me.FlowLayoutPanel1.Controls.Count
        If MaxPlusXPagina < 1 Then Exit Sub

        Dim TotalPlu = lDep.Count

        ''si Caben en una sola pagina , ponemos solo esos.
        If TotalPlu <= MaxPlusXPagina Then
            ''pagina 0
            Dim nuPagina = New List(Of IDepartamentoTPVVisualizacion)
            Me.mDepXpagina.Add(nuPagina)
            For z As Integer = 0 To TotalPlu - 1
                nuPagina.Add(lDep(z))
            Next
            Me.PonerPagina(0)
            Exit Sub
        End If

        ''Ponemos todos menos 1, para dejar el hueco del siguiente
        Dim nuPaginaINICIAL = New List(Of IDepartamentoTPVVisualizacion)
        Me.mDepXpagina.Add(nuPaginaINICIAL)
        ' The first page takes N-1 departments (indices 0 to N-2), with "Siguiente" in the last
        ' slot.
        For z As Integer = 0 To MaxPlusXPagina - 2
            nuPaginaINICIAL.Add(lDep(z))
        Next
        ''''''''pasamos al siguientePaginas
        Dim posActual As Integer

        ' The same two navigation objects are shared by every page.
        Dim pluSiguiente As New DepartamentoTpvVisuaizacionNeutro With {.Descripcion = "Siguiente", .ColorFondoOLE = ColorTranslator.ToOle(Color.Silver)}
        nuPaginaINICIAL.Add(pluSiguiente)
        Dim pluAnterior As New DepartamentoTpvVisuaizacionNeutro With {.Descripcion = "Anterior", .ColorFondoOLE = ColorTranslator.ToOle(Color.Silver)}

        ''el []0 es el anterior , así que hay que ponerlo; 
        ''de 1 a (MaxPlu En Pagina -2) van los departamentos y el ultimo es el siguiente.

        Dim restoDeDeparamentos As Integer = (TotalPlu - (MaxPlusXPagina - 1)) Mod (MaxPlusXPagina - 2)

        ' Middle pages hold "Anterior", N-2 departments and "Siguiente". For N=5 and T=12, the
        ' first page holds 0-3, the middle pages hold 4-6 and 7-9, the remainder is 2, and a last
        ' page holds 10-11. The Mod divides by N-2, so paging needs at least three buttons.
        For posActual = MaxPlusXPagina To TotalPlu - restoDeDeparamentos Step MaxPlusXPagina - 2

            Dim lPagina As New List(Of IDepartamentoTPVVisualizacion)
            Me.mDepXpagina.Add(lPagina)
            Dim nuPaginaIndice As Integer = Me.mDepXpagina.Count - 1

            lPagina.Add(pluAnterior)
            For i As Integer = 0 To MaxPlusXPagina - 2 - 1
                ' posActual runs one ahead of the first department index, hence the -1.
                lPagina.Add(lDep(posActual + i - 1))
            Next
            lPagina.Add(pluSiguiente)

        Next

        ' With remainder 0, the last middle page ends the list, so its "Siguiente" is dropped.
        ' With remainder 1, the last department takes that slot instead of opening a new page.
        If restoDeDeparamentos = 0 Then
            ''sobra el siguiente.
            Me.mDepXpagina(Me.mDepXpagina.Count - 1).RemoveAt(MaxPlusXPagina - 1)
        ElseIf restoDeDeparamentos = 1 Then
            ''sobra uno. Lo ponemos en el hueco del siguiente
            Me.mDepXpagina(Me.mDepXpagina.Count - 1)(MaxPlusXPagina - 1) = lDep(lDep.Count - 1)
        Else
            ' After the loop, posActual is one past the next unused index, or N if no middle page
            ' ran.
            Dim nuPagina As New List(Of IDepartamentoTPVVisualizacion)

            nuPagina.Add(pluAnterior)
            For i As Integer = posActual - 1 To posActual + restoDeDeparamentos - 2
                nuPagina.Add(lDep(i))
            Next

            Me.mDepXpagina.Add(nuPagina)

        End If
        PonerPagina(0)
    End Sub
    Private Sub PonerPagina(ByVal numPagina As Integer)


        If numPagina > Me.mDepXpagina.Count OrElse Me.mDepXpagina.Count = 0 OrElse numPagina < 0 Then Exit Sub
        Dim Pos As Integer = 0

        Me.SuspendLayout()
        Dim Controles As Integer = Me.FlowLayoutPanel1.Controls.Count
        For Each departamento As IDepartamentoTPVVisualizacion In Me.mDepXpagina(numPagina)
            CType(Me.FlowLayoutPanel1.Controls(Pos), IDepartamentoTPVVisualizacion).EstablecerPropiedades(departamento)
            Me.FlowLayoutPanel1.Controls(Pos).Visible = True
            Me.FlowLayoutPanel1.Controls(Pos).Refresh()
            Pos += 1
        Next
        ' Buttons past the page's items are hidden, so a short last page shows fewer buttons.
        For i As Integer = Pos To Me.FlowLayoutPanel1.Controls.Count - 1
            Me.FlowLayoutPanel1.Controls(i).Visible = False
        Next
        Me.ResumeLayout()

        ' Set after the buttons show the page, because the click handler reads it to decide
        ' navigation.
        Me.mPaginaActual = numPagina

    End Sub




End Class
