''' <summary>
''' Mass change of the tariff (price) columns of a table, row by row (FormsBasicos MassPriceForm): copies one
''' price column into another, or writes a column varied by a percentage or an amount, up or down,
''' rounded to a multiple. Column names are the form's tariff field names; values go as parameters.
''' </summary>
Public Class TariffColumnUpdater

    Private ReadOnly Tabla As String
    Private ReadOnly Clave As String

    Public Sub New(ByVal Tabla As String, ByVal Clave As String)
        Me.Tabla = Tabla
        Me.Clave = Clave
    End Sub

    ''' <summary>
    ''' Copies the source price into the target price on every row.
    ''' </summary>
    Public Sub zoAct_ValCampo_Basica(ByVal Origen As String, ByVal Destino As String)
        Dim n As Integer
        Using Ta As New CapaUtil.zTableAdapter
            Ta.EjecutarNonQuery(n, String.Format("UPDATE [{0}] SET [{1}] = [{2}]", Tabla, Destino, Origen))
        End Using
    End Sub

    ''' <summary>
    ''' Varies the target price from its own value.
    ''' </summary>
    Public Sub zoAct_ValCampo_Variacion(ByVal Destino As String, ByVal Modo As Integer, ByVal Variacion As Decimal, ByVal Redondeo As Decimal, ByVal IncDec As Integer)
        zoAct_ValCampo_Variacion(Destino, Destino, Modo, Variacion, Redondeo, IncDec)
    End Sub

    ''' <summary>
    ''' Writes in the target price the source price varied: Modo 0 by Variacion percent, 1 by the
    ''' amount Variacion; IncDec 0 up, 1 down; then rounded to the multiple Redondeo (0: not rounded).
    ''' Rows without a source price are left as they are.
    ''' </summary>
    Public Sub zoAct_ValCampo_Variacion(ByVal Origen As String, ByVal Destino As String, ByVal Modo As Integer, ByVal Variacion As Decimal, ByVal Redondeo As Decimal, ByVal IncDec As Integer)
        Dim Filas As New DataTable
        Using Ta As New CapaUtil.zTableAdapter
            Ta.FillRaw(Filas, String.Format("SELECT [{0}], [{1}] FROM [{2}] WHERE [{1}] IS NOT NULL", Clave, Origen, Tabla), True, True)
            For Each Fila As DataRow In Filas.Rows
                Dim Precio As Decimal = CDec(Fila(1))
                Dim Cambio As Decimal = If(Modo = 0, Precio * Variacion / 100, Variacion)
                If IncDec = 1 Then Cambio = -Cambio
                Precio += Cambio
                If Redondeo > 0 Then Precio = Math.Round(Precio / Redondeo, MidpointRounding.AwayFromZero) * Redondeo
                Ta.EjecutarEscalarConParametros(String.Format("UPDATE [{0}] SET [{1}] = @Precio WHERE [{2}] = @Clave", Tabla, Destino, Clave),
                                                New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Precio", Precio), New SqlClient.SqlParameter("@Clave", Fila(0))})
            Next
        End Using
    End Sub

End Class
