''' <summary>
''' Holds a read-only decimal code and name, plus a description that can change.
''' </summary>
Public Class ItemDetails

    Private ReadOnly mCodigo As Decimal
    Private ReadOnly mNombre As String
    Private mDescripcion As String

End Class
