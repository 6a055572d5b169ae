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

#Region " METODOS "

    Public Sub New(ByVal PrimerImporte As Decimal, ByVal SegundoImporte As Decimal, ByVal TercerImporte As Decimal)
        AsignarAvisos(PrimerImporte, SegundoImporte, TercerImporte)
    End Sub

    ''' <summary>
    ''' The three cash notice amounts of the terminal (0 = no notice at that level).
    ''' </summary>
    Public Sub AsignarAvisos(ByVal PrimerImporte As Decimal, ByVal SegundoImporte As Decimal, ByVal TercerImporte As Decimal)
        mPrimerImporte = PrimerImporte
        mSegundoImporte = SegundoImporte
        mTercerImporte = TercerImporte
    End Sub

    ''' <summary>
    ''' Adds to the cash total the payments made with the methods that count for the cash notices
    ''' (Restar takes them off, as for the earlier copy of a document saved again), and raises
    ''' AmountChanged once for each notice amount the total reaches.
    ''' </summary>
    Public Sub RegistrarPagos(ByVal Pagos As CapaDatos.DsDocumentos.Documentos_PagosRow(), ByVal FormasAviso As List(Of Decimal), ByVal Restar As Boolean)
        If Pagos Is Nothing OrElse FormasAviso Is Nothing Then Return
        For Each Pago As CapaDatos.DsDocumentos.Documentos_PagosRow In Pagos
            If Pago.IsNull("Forma_Pago") OrElse Pago.IsNull("Importe_Pago") OrElse Not FormasAviso.Contains(Pago.Forma_Pago) Then Continue For
            mUltimoImporte = If(Restar, -Pago.Importe_Pago, Pago.Importe_Pago)
            _Total += mUltimoImporte
            mContador += 1
        Next
        mPrimerIndicador = Avisar(1, mPrimerImporte, mPrimerIndicador)
        mSegundoIndicador = Avisar(2, mSegundoImporte, mSegundoIndicador)
        mTercerIndicador = Avisar(3, mTercerImporte, mTercerIndicador)
    End Sub

    Public Sub RegistrarPagos(ByVal Pagos As CapaDatos.DsDocumentos.Documentos_PagosDataTable, ByVal Configuracion As PosTerminalConfig, ByVal Restar As Boolean)
        If Pagos Is Nothing OrElse Configuracion Is Nothing Then Return
        RegistrarPagos(CType(Pagos.Select(), CapaDatos.DsDocumentos.Documentos_PagosRow()), Configuracion.ObtenerFormasPagoAviso(), Restar)
    End Sub

    ''' <summary>
    ''' True while the total stands at or above the notice amount; the notice is raised when the
    ''' total first gets there.
    ''' </summary>
    Private Function Avisar(ByVal Nivel As Integer, ByVal Importe As Decimal, ByVal Avisado As Boolean) As Boolean
        If Importe <= 0 OrElse _Total < Importe Then Return False
        If Not Avisado Then RaiseEvent AmountChanged(Nivel, _Total, Importe)
        Return True
    End Function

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
