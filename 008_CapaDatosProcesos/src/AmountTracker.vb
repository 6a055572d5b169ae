''' <summary>
''' Keeps three amounts with a flag for each, a counter and the last amount, and raises
''' AmountChanged.
''' </summary>
Public Class AmountTracker

#Region " CAMPOS "

    Private mPrimerImporte As Decimal
    Private mSegundoImporte As Decimal
    Private mTercerImporte As Decimal
    Private mPrimerIndicador As Boolean
    Private mSegundoIndicador As Boolean
    Private mTercerIndicador As Boolean
    Private mContador As Integer
    Private mUltimoImporte As Decimal

#End Region

#Region " PROPIEDADES "

    Public Property Paid As Decimal

    ''' <summary>
    ''' ReadOnly auto-properties can be assigned only from inside this class.
    ''' </summary>
    Public ReadOnly Property Subtotal As Decimal

    Public ReadOnly Property Total As Decimal

#End Region

#Region " EVENTOS "

    Public Event AmountChanged As AmountChangedHandler

#End Region

#Region " DELEGADOS "

    ''' <summary>
    ''' changeType is passed as a plain Integer together with two amounts.
    ''' </summary>
    Public Delegate Sub AmountChangedHandler(ByVal changeType As Integer, ByVal firstAmount As Decimal, ByVal secondAmount As Decimal)

#End Region

End Class
