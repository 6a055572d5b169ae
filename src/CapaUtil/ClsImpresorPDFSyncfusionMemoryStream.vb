Imports Syncfusion.Pdf

''' <summary>
''' Holds the generated PDF in memory instead of on disk. The stream lives until Dispose, so
''' read it through DamePDF before disposing this object.
''' </summary>
Public Class ClsImpresorPDFSyncfusionMemoryStream : Inherits ClsImpresorPDFSyncfusion : Implements IDisposable
    Private ms As New IO.MemoryStream

    Public Sub New(NombreFicheroDestino As String, AnchuraPapel As Integer, AlturaPapel As Integer, InfoFirma As ClsFirmaDigitalInfo)
        MyBase.New(NombreFicheroDestino, AnchuraPapel, AlturaPapel, Nothing, InfoFirma)
    End Sub


    Public Function DamePDF() As IO.MemoryStream
        ' Rewinds so the caller reads from the first byte. Every call returns the same stream.
        ms.Position = 0
        Return ms
    End Function

    Public Overrides Sub DespueDeGenerarDocumento(DocumentoPdfGenerado As PdfDocument)
        ' Each generation writes into the same stream from the start.
        ms.SetLength(0)
        ms.Position = 0
        DocumentoPdfGenerado.Save(ms)
        DocumentoPdfGenerado.Close(True)
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            ms.Dispose()
        End If
        Me.disposedValue = True
    End Sub

    ' Código agregado por Visual Basic para implementar correctamente el modelo descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Ponga el código de limpieza en el método Dispose(disposing As Boolean).
        Dispose(True)
    End Sub
#End Region

End Class
