''' <summary>
''' Sends the whole job to OmanAntenaBase.BtImprimirSol with the stored mOmanSNR, one call at a time
''' per instance, and always returns 0.
''' </summary>
Public Class HAL_PrnMatrix_BluetoothSOL
    Inherits HAL_PrnMatrix
    Private mOmanSNR As Integer
    Private mObjetoBloqueo As New Object
    Public Sub New(Nombre As String, pOmanSNR As Integer)
        MyBase.New(Nombre)
        mOmanSNR = pOmanSNR
    End Sub
    Public Overrides Function Imprimir(szString As StringBuilderImpresion) As Integer
        SyncLock mObjetoBloqueo
            OmanAntenaBase.BtImprimirSol(mOmanSNR, szString)
        End SyncLock

        Return 0
    End Function
End Class
