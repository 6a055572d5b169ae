Imports CapaDatos.DsParametrosTpv
Imports CapaUtil.ModTiposTpv
Imports CapaDatos.clsLoadConfig
Imports CapaUtil.CapaPad
Imports CapaUtil.DsClases

''' <summary>
''' Holds per-key registries of TPV functions and seats, plus the waiter currently in use.
''' </summary>
Public Class WaiterTableMap

#Region " ENUMERACIONES "

    ''' <summary>
    ''' The waiter permissions HasPermission checks: positions First = 0 up to Eighth = 7 (0 cancel lines with
    ''' a receipt issued, 1 of a parked order, 2 sent to the kitchen), then price change and
    ''' negative units.
    ''' </summary>
    Public Enum Seat As Integer

        First = 0
        Second = 1
        Third = 2
        Fourth = 3
        Fifth = 4
        Sixth = 5
        Seventh = 6
        Eighth = 7
        ModificarPrecio = 8
        Devolucion_Vale = 9

    End Enum

#End Region

#Region " Campos Privados "

    Private mRegistroFuncTpv As Dictionary(Of Decimal, List(Of CapaUtil.ModTiposTpv.FuncionesTpv))

    Private mRegistroActivo As Boolean

    ''' <summary>
    ''' Two registries with the same key and value shape; the backlog one is kept separately from
    ''' the active one.
    ''' </summary>
    Private mRegistroModoPedidoCamarero As Dictionary(Of Decimal, List(Of Seat))
    Private mRegistroModoPedidoCamareroBackLog As Dictionary(Of Decimal, List(Of Seat))

    Private mUsuarioEnUso As CapaDatos.DsCamareros.CamarerosRow
    Private mTemporizador As Boolean
    Private mEsHandy As Boolean
#End Region

#Region " Propiedades "

    ''' <summary>
    ''' Write-only: the assigned waiter cannot be read back through this property.
    ''' </summary>
    Public WriteOnly Property WaiterAssignment As CapaDatos.DsCamareros.CamarerosRow
        Set(ByVal value As CapaDatos.DsCamareros.CamarerosRow)
            mUsuarioEnUso = value
        End Set
    End Property

#End Region

#Region " Metodos "

    Public Sub New(ByVal EsHandy As Boolean)
        mRegistroFuncTpv = New Dictionary(Of Decimal, List(Of CapaUtil.ModTiposTpv.FuncionesTpv))
        mRegistroModoPedidoCamarero = New Dictionary(Of Decimal, List(Of Seat))
        mRegistroModoPedidoCamareroBackLog = New Dictionary(Of Decimal, List(Of Seat))
        mEsHandy = EsHandy
    End Sub

    ''' <summary>
    ''' Whether the waiter in use holds the permission (his Camareros option, the handheld one on a
    ''' handheld): 0 cancel lines with a receipt issued, 1 cancel lines of a parked order, 2 cancel
    ''' lines sent to the kitchen, change prices, negative units. No waiter in use, no restriction.
    ''' </summary>
    Public Function HasPermission(ByVal Permiso As Seat) As Boolean
        If mUsuarioEnUso Is Nothing Then Return True
        Dim Columna As String
        Select Case Permiso
            Case Seat.First
                If Not mEsHandy Then Return mUsuarioEnUso.IsNull("Opc_NoBorrar_SiComprobante") OrElse Not mUsuarioEnUso.Opc_NoBorrar_SiComprobante
                Columna = "Handy_Anular_Linea_Comprobante"
            Case Seat.Second
                Columna = If(mEsHandy, "Handy_AnularLineaComandaAparcada", "Opc_AnularLineaComandaAparcada")
            Case Seat.Third
                Columna = If(mEsHandy, "Handy_Anular_Linea_Envio_Cocina", "Opc_AnularLineaCocina")
            Case Seat.ModificarPrecio
                Columna = If(mEsHandy, "Handy_Modif_Precio", "Opc_ModificarPrecio")
            Case Seat.Devolucion_Vale
                Columna = If(mEsHandy, "Handy_Unidades_Negativas", "Opc_AbonoPorLinea")
            Case Else
                Return True
        End Select
        Return Not mUsuarioEnUso.IsNull(Columna) AndAlso CBool(mUsuarioEnUso(Columna))
    End Function

    ''' <summary>
    ''' Whether the waiter in use may run the function: refused only when the function registry is
    ''' active and lists the function among his refused ones.
    ''' </summary>
    Public Function CanRunFunction(ByVal Funcion As CapaUtil.ModTiposTpv.FuncionesTpv, ByVal HayLinea As Boolean) As Boolean
        If Not mRegistroActivo OrElse mUsuarioEnUso Is Nothing Then Return True
        Dim Funciones As List(Of CapaUtil.ModTiposTpv.FuncionesTpv) = Nothing
        If Not mRegistroFuncTpv.TryGetValue(mUsuarioEnUso.Codigo, Funciones) Then Return True
        Return Not Funciones.Contains(Funcion)
    End Function

#End Region

End Class
