''' <summary>
''' In-memory transaction with nothing buffered. Commit and Rollback always return True, and
''' Rollback undoes nothing.
''' </summary>
Public Class ControlFiscalBaseDatosTransaccionMemoria
    Implements IControlFiscalBaseDatosTransaccion

    Public Function Commit() As Boolean Implements IControlFiscalBaseDatosTransaccion.Commit
        Return True
    End Function

    Public Function Rollback() As Boolean Implements IControlFiscalBaseDatosTransaccion.Rollback
        Return True
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Holds no resources, so Dispose only marks the instance, and repeated calls do
        ' nothing.
        If Not Me.disposedValue Then
            If disposing Then
            End If
            Me.disposedValue = True
        End If
    End Sub

    ' Visual Basic agrega este código para implementar correctamente el modelo descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en el Dispose(ByVal disposing As Boolean) anterior.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
