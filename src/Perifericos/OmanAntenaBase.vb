Public MustInherit Class OmanAntenaBase
    Implements IDisposable
#Region "Factory"
    Protected Shared ShImpresorInstance As OmanAntenaBase

    ''' <summary>
    ''' Abstracto funciones concretas a implementar por child
    ''' </summary>
    ''' <param name="SNR"></param>
    ''' <param name="Documento"></param>
    ''' <returns></returns>
    Public MustOverride Function ImprimirPrinterStation(ByVal SNR As Integer, ByVal Documento As String) As Boolean
    Public MustOverride Function ImprimirBlueTooth(ByVal SNR As Integer, DocumentoBt As List(Of String)) As Boolean
    Public MustOverride Function ImprimirBlueToothSOL(ByVal SNR As Integer, szString As StringBuilderImpresion) As Boolean

#End Region
#Region "Imprimir"

    ''' <summary>
    ''' Relación SNR-Id impresora. A la que se le cambiará el state
    ''' </summary>
    ''' <remarks></remarks>
    Protected Shared mIdImpresoraXSNR As New Dictionary(Of Decimal, Integer)

    Protected Sub New()
        ShImpresorInstance = Me
    End Sub
    Public Event AddLog(ByVal s As String)
    Public Sub onAddLog(s As String)
        RaiseEvent AddLog(s)
    End Sub

    ''' <summary>
    ''' Imprime en "printer station" si hay impresoras registradas para cl snr.
    ''' </summary>
    ''' <param name="SNR"></param>
    ''' <param name="Documento">La ESC/POS a imprimir. Se convierte con 850 en el .net</param>
    Public Shared Function PsImprimir(ByVal SNR As Integer, ByVal Documento As String) As Boolean
        If Not mIdImpresoraXSNR.ContainsKey(SNR) Then Return False

        ShImpresorInstance.ImprimirPrinterStation(SNR, Documento)
        Return True
    End Function

    Public Shared Function BtImprimir(ByVal SNR As Integer, ByVal DocumentoBt As List(Of String)) As Boolean
        'Anteriormente  True/False  - Añadente se pierde REDUNDANCIA
        ShImpresorInstance.ImprimirBlueTooth(SNR, DocumentoBt)
        Return True

    End Function


    ''' <summary>
    ''' Lo mismo para las StringBuilderImpresion
    ''' </summary>
    ''' <param name="SNR"></param>
    ''' <param name="szString"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function BtImprimirSol(ByVal SNR As Integer, szString As StringBuilderImpresion) As Boolean
        Return ShImpresorInstance.ImprimirBlueToothSOL(SNR, szString)
    End Function

#End Region
#Region "IDisposable Support"
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            Me.zLiberarRecursos()
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
    Private Sub zLiberarRecursos()

    End Sub
#End Region

End Class
