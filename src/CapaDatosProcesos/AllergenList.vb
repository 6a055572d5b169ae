' A list of allergens, copied at construction so later changes to the source sequence don't affect
' it.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class AllergenList
    Public ReadOnly Property Allergens As IEnumerable(Of AlergenoDataType)

    Public Sub New(ByVal allergens As IEnumerable(Of AlergenoDataType))
        Me.Allergens = New List(Of AlergenoDataType)(allergens)
    End Sub
End Class
