''' <summary>
''' Pairs a VAT regime value with its description in two public, writable fields.
''' </summary>
Public Class InfoRegimenIVA

    Public RegimenIVA As EnumeracionesFiscales.TipoRegimenIVA
    Public Descripcion As String

    Public Sub New(RegimenIVA As EnumeracionesFiscales.TipoRegimenIVA, Descripcion As String)
        Me.RegimenIVA = RegimenIVA
        Me.Descripcion = Descripcion
    End Sub

End Class
