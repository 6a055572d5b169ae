#If TWPOS = 0 Then
''' <summary>
''' Formulario para la migración de datos desde BDP-Cash.
''' </summary>
Public Class CashMigrationForm

    Dim isProcessing As Boolean = False
    ''' <summary>
    ''' Starts as Nothing; no source path is set when the form opens.
    ''' </summary>
    Dim sourcePath As String

End Class
#End If
