' Sets the current thread's culture while an instance lives and restores the previous one on
' Dispose, so create and dispose it on the same thread, as in a Using block.
Imports System.Globalization
Imports System.Threading

''' <summary>
''' Dispose it as soon as get out of the scope.
''' </summary>
Public Class CambioTemporalCulturaEnThread
    Implements IDisposable

    Dim _oldCulture As CultureInfo

    Public Sub New(newCulture As CultureInfo)
        _oldCulture = CultureInfo.CurrentCulture
        Thread.CurrentThread.CurrentCulture = newCulture
    End Sub


    Private disposedValue As Boolean

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' The flag makes repeated Dispose calls do nothing.
        If Not Me.disposedValue Then
            If disposing Then
                Thread.CurrentThread.CurrentCulture = _oldCulture
            End If

            Me.disposedValue = True
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose

        Me.Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

End Class
