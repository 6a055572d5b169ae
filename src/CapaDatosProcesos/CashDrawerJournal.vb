Public Class CashDrawerJournal : Implements System.IDisposable

#Region " Miembros "

  ''' <summary>
  ''' Shared, so every instance works on the same display list.
  ''' </summary>
  Private Shared _displays As Collections.Generic.List(Of Perifericos.HAL_DisplayBase)

  Private _disposed, _abierto, _conectado, _iniciado As Boolean

  Private _puerto, _modelo, _mensaje, _linea1, _linea2, _configuracion As String

  Private _terminal As Integer

#End Region


    ''' <summary>
    ''' The till's customer display: the one its terminal parameters name (Impresora_Display, a
    ''' printer row set up as a display), opened only when mostrar is True; with a display that
    ''' follows the order lines itself, those lines are bound to it.
    ''' </summary>
    Public Sub New(ByVal mostrar As Boolean, ByVal parametros As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow, ByVal lineas As DataTable)
        _parametros = parametros
        _displays = New Collections.Generic.List(Of Perifericos.HAL_DisplayBase)
        If Not mostrar OrElse parametros Is Nothing OrElse parametros.IsNull("Impresora_Display") OrElse parametros.Impresora_Display = 0 Then Exit Sub
        _terminal = CInt(parametros.Codigo)
        Try
            Dim impresora As CapaDatos.DsImpresoras.ImpresorasRow = PrintSettings.DatosImpresora(parametros.Impresora_Display)
            If impresora Is Nothing Then Exit Sub
            Dim display As Perifericos.HAL_DisplayBase = Perifericos.HAL_SelectorDisplay.DameDisplay(impresora)
            If display Is Nothing Then Exit Sub
            If display.RequiereVinculoLineasComanda AndAlso lineas IsNot Nothing Then display.VincularLineasComanda(lineas)
            _displays.Add(display)
            _conectado = True
        Catch ex As Exception
            _mensaje = ex.Message
        End Try
    End Sub

    Private _parametros As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow

    ''' <summary>
    ''' Opens the day on the display: the initial lines of the terminal parameters, or the
    ''' courtesy message when there are none.
    ''' </summary>
    Public Sub Iniciar()
        _iniciado = True
        _abierto = True
        Dim l1 As String = Texto("Texto_Display_Linea_Inicial1"), l2 As String = Texto("Texto_Display_Linea_Inicial2")
        If l1 = "" AndAlso l2 = "" Then
            MostrarCortesia()
        Else
            EnCadaDisplay(Sub(d) d.MensajeCortesia(l1, l2))
        End If
    End Sub

    ''' <summary>
    ''' Seconds without activity before the display goes back to its courtesy message
    ''' (Tiempo_Display_Mensaje_Cortesia: minutes and seconds of the time set); 0 when not set.
    ''' </summary>
    Public Function SegundosMensajeCortesia() As Integer
        If _parametros Is Nothing OrElse _parametros.IsNull("Tiempo_Display_Mensaje_Cortesia") Then Return 0
        Return _parametros.Tiempo_Display_Mensaje_Cortesia.Minute * 60 + _parametros.Tiempo_Display_Mensaje_Cortesia.Second
    End Function

    ''' <summary>
    ''' Shows a document's total and, when there is any, the change given. The document type is
    ''' the caller's; the total carries its own sign (a credit note shows negative).
    ''' </summary>
    Public Sub MostrarTotal(ByVal tipoDocumento As Decimal, ByVal total As Decimal, ByVal cambio As Decimal)
        _linea1 = CapaUtil.zDecimales.bDecPrecioParaTotal(total)
        _linea2 = If(cambio <> 0, CapaUtil.zDecimales.bDecPrecioParaTotal(cambio), "")
        Dim concepto As String = Traducs.Traducs.Traduc(3777).ToUpper
        EnCadaDisplay(Sub(d) d.Total(concepto, _linea1, _linea2))
    End Sub

    ''' <summary>
    ''' After a ticket: the display is cleared when the terminal asks so (BorrarDisplayDespuesDeTicket),
    ''' else it shows the final lines, or the courtesy message when there are none.
    ''' </summary>
    Public Sub FinalizarTicket()
        If _parametros IsNot Nothing AndAlso Not _parametros.IsNull("BorrarDisplayDespuesDeTicket") AndAlso _parametros.BorrarDisplayDespuesDeTicket Then
            EnCadaDisplay(Sub(d) d.Borrar())
            Exit Sub
        End If
        Dim l1 As String = Texto("Texto_Display_Linea_Final1"), l2 As String = Texto("Texto_Display_Linea_Final2")
        If l1 = "" AndAlso l2 = "" Then
            MostrarCortesia()
        Else
            EnCadaDisplay(Sub(d) d.MensajeCortesia(l1, l2))
        End If
    End Sub

    ''' <summary>
    ''' The courtesy message of the terminal parameters.
    ''' </summary>
    Public Sub MostrarCortesia()
        Dim l1 As String = Texto("Texto_Display_Cortesia_Linea1"), l2 As String = Texto("Texto_Display_Cortesia_Linea2")
        EnCadaDisplay(Sub(d) d.MensajeCortesia(l1, l2))
    End Sub

    ''' <summary>
    ''' An article sold by weight (or any article, when the terminal does not show weights):
    ''' description with weight, price and amount, or description and amount.
    ''' </summary>
    Public Sub ShowWeighedItem(ByVal descripcion As String, ByVal unidades As Decimal, ByVal precio As Decimal, ByVal importe As Decimal, ByVal esPeso As Boolean)
        Dim textoImporte As String = CapaUtil.zDecimales.bDecPrecioParaTotal(importe)
        Dim porPeso As Boolean = esPeso AndAlso _parametros IsNot Nothing AndAlso Not _parametros.IsNull("VisualizacionDisplayPeso") AndAlso _parametros.VisualizacionDisplayPeso
        If porPeso Then
            Dim peso As String = CapaUtil.zDecimales.FUds(unidades).ToString()
            Dim textoPrecio As String = CapaUtil.zDecimales.bDecPrecio(precio)
            EnCadaDisplay(Sub(d) d.ArticuloPeso(descripcion, peso, textoPrecio, textoImporte, False, False))
        Else
            EnCadaDisplay(Sub(d) d.Articulo(descripcion, textoImporte, textoImporte, False, False))
        End If
    End Sub

    Private Function Texto(ByVal columna As String) As String
        If _parametros Is Nothing OrElse Not _parametros.Table.Columns.Contains(columna) OrElse _parametros.IsNull(columna) Then Return ""
        Return CStr(_parametros(columna))
    End Function

    ''' <summary>
    ''' Runs an action on every open display; a device error is kept in _mensaje and never stops
    ''' the sale.
    ''' </summary>
    Private Sub EnCadaDisplay(ByVal accion As Action(Of Perifericos.HAL_DisplayBase))
        If _disposed OrElse _displays Is Nothing Then Exit Sub
        For Each d As Perifericos.HAL_DisplayBase In _displays
            Try
                accion(d)
            Catch ex As Exception
                _mensaje = ex.Message
            End Try
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _disposed = True
    End Sub
End Class
