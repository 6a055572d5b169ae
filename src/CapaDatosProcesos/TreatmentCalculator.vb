' Holds per-line treatment totals and provides a shared helper that prices a treatment line from
' its session rows in an order. The helper reads the order's treatments table and uses no instance
' state.
Imports CapaDatos

Public Class TreatmentCalculator
    Private mLineaVenta As DsComandas.Comandas_LineasRow
    Private mComandasTratamientos As DsComandas.Comandas_TratamientosDataTable
    Private mConfigTpv As PosTerminalConfig
    Private mCantidadTratamiento As Decimal
    Private mPrecioTratamiento As Decimal
    Private mTratamiento As DsTratamientos.TratamientosRow
    Private mLineasTratamiento As DsTratamientos.Tratamientos_LineasDataTable
    Private mIndiceLinea As Integer
    Private mNumLineas As Integer
    Private mNumSesiones As Integer
    Private mImporteSesion As Decimal
    Private mImporteDescuento As Decimal
    Private mInvitado As Boolean
    Private mImporteInvitado As Decimal
    Private mImportePendiente As Decimal

    Public ReadOnly Property Total As Decimal

    Public ReadOnly Property Paid As Decimal

    Public ReadOnly Property Remaining As Decimal

    Public Event TotalsChanged As TotalsHandler

    Public Delegate Sub TotalsHandler(Total As Decimal, NumLineas As Decimal)
    ''' <summary>
    ''' The unit price of a treatment line: the total of its sessions divided by the units of the
    ''' line (the line's own price when it has no sessions).
    ''' </summary>
    Public Shared Function PrecioTratamiento(ByVal Pedido As Order2, ByVal Linea As DsComandas.Comandas_LineasRow, ByVal Tarifa As Integer) As Decimal
        ' A missing line prices at 0.
        If Linea Is Nothing Then Return 0D
        ' Without an order or a treatments table, the line's own price is used.
        If Pedido Is Nothing OrElse Pedido.Lin(Order2.Tabla.Tratamientos) Is Nothing Then Return Linea.Precio
        Dim Total As Decimal = 0
        Dim Hay As Boolean = False
        ' Sessions are matched by Linea_Comanda through a DataTable.Select filter, with the line
        ' number formatted by zSQL.Numero, and each match adds its Total_Linea.
        For Each Sesion As DsComandas.Comandas_TratamientosRow In Pedido.Lin(Order2.Tabla.Tratamientos).Select("Linea_Comanda = " & CapaUtil.zSQL.Numero(Linea.Linea))
            Total += Sesion.Total_Linea
            Hay = True
        Next
        ' No matching session, or zero units, falls back to the line's price; the zero check
        ' avoids dividing by zero.
        If Not Hay OrElse Linea.Unidades = 0 Then Return Linea.Precio
        ' Sessions totalling 90 on a line of 3 units give 30, rounded by FPrecio.
        Return CapaUtil.zDecimales.FPrecio(Total / Linea.Unidades)
    End Function

End Class
