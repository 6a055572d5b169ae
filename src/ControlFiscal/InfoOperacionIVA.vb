''' <summary>
''' An immutable record that pairs a VAT operation type and mode with a description. The constructor
''' sets all three read-only properties once, and nothing changes them afterwards.
''' </summary>
Public Class InfoOperacionIVA

    Public ReadOnly Property TipoOperacionIVA As EnumeracionesFiscales.TipoOperacionIVA

    Public ReadOnly Property ModoOperacionIVA As EnumeracionesFiscales.ModoOperacionIVA

    Public ReadOnly Property Descripcion As String

    Public Sub New(tipoOperacionIVA As EnumeracionesFiscales.TipoOperacionIVA, modoOperacionIVA As EnumeracionesFiscales.ModoOperacionIVA, Descripcion As String)
        _TipoOperacionIVA = tipoOperacionIVA
        _ModoOperacionIVA = modoOperacionIVA
        _Descripcion = Descripcion
    End Sub

End Class
