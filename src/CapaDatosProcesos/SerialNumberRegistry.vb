Imports CapaDatos
Imports CapaUtil

''' <summary>
''' The serial numbers sold on the terminal (a number cannot be sold twice until a credit note
''' gives it back), and the consumption control of entry tickets: the consumptions an entry gives
''' (ConsumicionesDiscoteca), the one being redeemed and their saving.
''' </summary>
Public Class SerialNumberRegistry

    Private Shared ReadOnly NumerosVendidos As New HashSet(Of Decimal)

    ''' <summary>
    ''' The consumption read to be redeemed with the next take-away line (Nothing when none).
    ''' </summary>
    Public ConsumicionLeida As DsConsumiciones.ConsumicionesDiscotecaRow

    Public Function HayDatos() As Boolean
        Return ConsumicionLeida IsNot Nothing
    End Function

    ''' <summary>
    ''' The serial numbers of a sale are taken as sold.
    ''' </summary>
    Public Shared Sub Registrar(ByVal Numeros As List(Of Decimal))
        If Numeros Is Nothing Then Return
        SyncLock NumerosVendidos
            For Each Numero As Decimal In Numeros
                NumerosVendidos.Add(Numero)
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' The serial numbers a credit note gives back may be sold again.
    ''' </summary>
    Public Shared Sub LiberarNumeros(ByVal Numeros As List(Of Decimal))
        If Numeros Is Nothing Then Return
        SyncLock NumerosVendidos
            For Each Numero As Decimal In Numeros
                NumerosVendidos.Remove(Numero)
            Next
        End SyncLock
    End Sub

    Public Shared Function EstaVendido(ByVal Numero As Decimal) As Boolean
        SyncLock NumerosVendidos
            Return NumerosVendidos.Contains(Numero)
        End SyncLock
    End Function

    ''' <summary>
    ''' The consumptions an entry line gives: Numero_Consumiciones_Entrada per unit, at the
    ''' article's consumption price type, numbered after the last one saved. False, with the reason
    ''' in Mensaje, when the article gives none.
    ''' </summary>
    Public Shared Function Registrar(ByVal Fecha As Date, ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow, ByVal Linea As DsComandas.Comandas_LineasRow,
                                     ByVal Terminal As DsParametrosTpv.ParametrosDelTerminalRow, ByVal Relacion As DataRow,
                                     ByVal Consumiciones As DsConsumiciones, ByRef Mensaje As String) As Boolean
        Mensaje = ""
        Dim PorEntrada As Decimal = If(Articulo.IsNull("Numero_Consumiciones_Entrada"), 0D, Articulo.Numero_Consumiciones_Entrada)
        If PorEntrada <= 0 Then Return True
        Dim Ultimo As Decimal = 0
        Using Ta As New zTableAdapter
            Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT MAX(Numero) FROM ConsumicionesDiscoteca", New List(Of SqlClient.SqlParameter))
            If Valor IsNot Nothing AndAlso Not IsDBNull(Valor) Then Ultimo = CDec(Valor)
        End Using
        For Each Fila As DsConsumiciones.ConsumicionesDiscotecaRow In Consumiciones.ConsumicionesDiscoteca
            If Fila.Numero > Ultimo Then Ultimo = Fila.Numero
        Next
        Dim Tipo As Decimal = If(Articulo.IsNull("Tipo_Precio_Consumicion"), 0D, Articulo.Tipo_Precio_Consumicion)
        For n As Integer = 1 To CInt(PorEntrada * Math.Abs(Linea.Unidades))
            Ultimo += 1
            Consumiciones.ConsumicionesDiscoteca.AddConsumicionesDiscotecaRow(Ultimo, 0D, Tipo, False, True, 0D, 0D, 0D, Fecha, Date.Now, "")
        Next
        Return True
    End Function

    ''' <summary>
    ''' The consumptions are given the document that sold their entries.
    ''' </summary>
    Public Shared Sub Registrar(ByVal Consumiciones As DsConsumiciones.ConsumicionesDiscotecaDataTable, ByVal Cabecera As DsDocumentos.Documentos_CabeceraRow)
        For Each Fila As DsConsumiciones.ConsumicionesDiscotecaRow In Consumiciones
            Fila("DocVenta_Tipo") = Cabecera.Tipo
            Fila("DocVenta_Numero") = Cabecera.Numero
            Fila("DocVenta_Terminal") = Cabecera.Terminal
            Fila("DocVenta_Fecha") = Cabecera.Fecha
            Fila("DocVenta_Serie") = Cabecera.Serie
        Next
    End Sub

    ''' <summary>
    ''' Saves the consumptions with the time of the sale.
    ''' </summary>
    Public Sub Guardar(ByVal Consumiciones As DsConsumiciones, ByVal Hora As Date)
        If Consumiciones Is Nothing OrElse Consumiciones.ConsumicionesDiscoteca.Rows.Count = 0 Then Return
        For Each Fila As DsConsumiciones.ConsumicionesDiscotecaRow In Consumiciones.ConsumicionesDiscoteca
            Fila("DocVenta_Hora") = Hora
        Next
        Using Ta As New DsConsumicionesTableAdapters.ConsumicionesDiscotecaTableAdapter
            Ta.Update(Consumiciones.ConsumicionesDiscoteca)
        End Using
    End Sub

End Class
