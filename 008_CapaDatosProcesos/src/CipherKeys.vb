Public Class CipherKeys

    ''' <summary>
    ''' ReadOnly fixes only the array reference; its bytes can still be changed.
    ''' </summary>
    Private Shared ReadOnly _key As Byte()

End Class
