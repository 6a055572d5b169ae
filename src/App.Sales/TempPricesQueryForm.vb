''' <summary>
''' Holds four per-instance Color fields and one Boolean flag as form state.
''' </summary>
Public Class TempPricesQueryForm

#Region "Constantes y Variables"
    Dim StateColor1 As Color
    Dim StateColor2 As Color
    Dim StateColor3 As Color
    Dim StateColor4 As Color
    Dim StatusFlag As Boolean

#End Region

End Class
