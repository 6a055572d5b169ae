Imports CapaDatos

''' <summary>
''' Holds the treatment attached to one sale line: its quantity, price, sessions, discount and
''' invitation amounts. Total, Paid and Remaining are exposed read-only.
''' </summary>
Public Class TreatmentCalculator
    Private mLineaVenta As DsComandas.Comandas_LineasRow
    Private mComandasTratamientos As DsComandas.Comandas_TratamientosDataTable
    Private mConfigTpv As PosTerminalConfig
    Private mCantidadTratamiento As Decimal
    Private mPrecioTratamiento As Decimal
    Private mTratamiento As DsTratamientos.TratamientosRow
    Private mLineasTratamiento As DsTratamientos.Pel_Tratamientos_LineasDataTable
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

    ''' <summary>
    ''' The line count is passed as Decimal, although it is kept internally as an Integer.
    ''' </summary>
    Public Delegate Sub TotalsHandler(Total As Decimal, NumLineas As Decimal)
End Class
