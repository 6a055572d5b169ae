' Partial class portion that declares a single private byte array field.
Partial Public Class FingerprintConfigForm

    ''' <summary>
    ''' Starts as Nothing, since no bounds or initializer are given.
    ''' </summary>
    Private huella() As Byte

End Class
