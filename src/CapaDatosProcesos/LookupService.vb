Imports CapaUtil

''' <summary>
''' The search dialogs that the listings' parameters open through their own calls
''' (ParameterListing.ParameterPrompt's Llamada types). Each one shows a table in zFormBuscador and
''' hands back the chosen code; Cancelado is True when the dialog is left without a choice, and the
''' value passed in is then left as it was.
''' </summary>
Public Module LookupService

    Private Function Elegir(ByVal Tabla As String, ByVal Campos As String, ByVal Filtro As String, ByRef Cancelado As Boolean) As DataRow
        Using Buscador As New zFormBuscador
            Buscador.EnlaceDatos(Tabla, Campos, Filtro, "", 1)
            Cancelado = Buscador.ShowDialog() <> DialogResult.OK OrElse Buscador.RowSeleccionado Is Nothing
            If Cancelado Then Return Nothing
            Return Buscador.RowSeleccionado
        End Using
    End Function

    Private Function Elegir(ByVal Datos As DataTable, ByRef Cancelado As Boolean) As DataRow
        Using Buscador As New zFormBuscador
            Buscador.EnlaceDatos(Datos, 1)
            Cancelado = Buscador.ShowDialog() <> DialogResult.OK OrElse Buscador.RowSeleccionado Is Nothing
            If Cancelado Then Return Nothing
            Return Buscador.RowSeleccionado
        End Using
    End Function

    ''' <summary>A sales document: its number.</summary>
    Public Sub BuscarVentas(ByRef Valor As String, ByRef Cancelado As Boolean)
        Dim Fila As DataRow = Elegir("Documentos_Cabecera", "Numero_Documento,Serie,Terminal,Fecha,Total", "", Cancelado)
        If Fila IsNot Nothing Then Valor = CStr(Fila(0))
    End Sub

    ''' <summary>One of the TPV series given; Nothing when none is chosen.</summary>
    Public Function BuscarSerieTpv(ByVal Series As CapaDatos.DsSeriesTpv.SeriesTpvDataTable) As CapaDatos.DsSeriesTpv.SeriesTpvRow
        Dim Cancelado As Boolean
        Dim Fila As DataRow = Elegir(Series.Copy(), Cancelado)
        If Fila Is Nothing Then Return Nothing
        Return Series.FindBySerie(CStr(Fila("Serie")))
    End Function

    ''' <summary>A key of the TPV keyboards: its function.</summary>
    Public Sub BuscarBoton(ByRef Valor As String, ByRef Cancelado As Boolean)
        Dim Fila As DataRow = Elegir("BotoneraTPV", "Funcion,Texto1", "Funcion IS NOT NULL", Cancelado)
        If Fila IsNot Nothing Then Valor = CStr(Fila(0))
    End Sub

    ''' <summary>A payment form; with Todas the list starts with code 0, every form.</summary>
    Public Sub BuscarFormasDePago(ByRef Codigo As Integer, ByRef Cancelado As Boolean, ByVal Todas As Boolean)
        Dim Formas As New DataTable("FormasDePago")
        Using Ta As New zTableAdapter
            Ta.Fill(Formas, "Codigo,Descripcion", "FormasDePago", "", "Codigo", False, True, "")
        End Using
        If Todas AndAlso Formas.Columns.Count > 1 Then
            Dim Fila As DataRow = Formas.NewRow
            Fila(0) = 0
            Fila(1) = "*"
            Formas.Rows.InsertAt(Fila, 0)
        End If
        Dim Elegida As DataRow = Elegir(Formas, Cancelado)
        If Elegida IsNot Nothing Then Codigo = CInt(Elegida(0))
    End Sub

    ''' <summary>A home-delivery customer.</summary>
    Public Sub BuscarClienteSDO(ByRef Codigo As Integer, ByRef Cancelado As Boolean)
        Dim Fila As DataRow = Elegir("Clientes_SDO", "Codigo,Nombre,Direccion,Numero,Poblacion,Tel_Fijo,Tel_Movil", "", Cancelado)
        If Fila IsNot Nothing Then Codigo = CInt(Fila(0))
    End Sub

    ''' <summary>A hospitality element of the first kind: a room.</summary>
    Public Sub BuscarElementoHostelero_Tipo1(ByRef Codigo As Integer, ByRef Cancelado As Boolean)
        Dim Fila As DataRow = Elegir("Salones", "Codigo,Descripcion", "", Cancelado)
        If Fila IsNot Nothing Then Codigo = CInt(Fila(0))
    End Sub

    ''' <summary>A hospitality element of the second kind: a waiter.</summary>
    Public Sub BuscarElementoHostelero_Tipo2(ByRef Codigo As Integer, ByRef Cancelado As Boolean)
        Dim Fila As DataRow = Elegir("Camareros", "Codigo,Nombre", "", Cancelado)
        If Fila IsNot Nothing Then Codigo = CInt(Fila(0))
    End Sub

End Module
