Imports GALVONIA.WelraNor.Hermes
Imports GALVONIA.WelraNor.Hermes.Data

Namespace UseHermes
Public Class ClsSolRecordSet
    Protected mRegistro As RecordSet
    Protected mRegisDef As RecordDefinition
    ''' <summary>
    ''' Rows backing the record set, in record order.
    ''' </summary>
    Protected mDatarows() As DataRow

    Protected mColumnaCodigo, mColumnaDescripcion As String

    ' Campo para saber mas adelante si el RS ya ha sido creado y transmitido al POS
    Private mID As Integer

    ''' <summary>
    ''' Integer checksum, kept apart from the string checksums held per terminal.
    ''' </summary>
    Private mChecksum As Integer
    Private mTextoMinusculas As Boolean

End Class
End Namespace
