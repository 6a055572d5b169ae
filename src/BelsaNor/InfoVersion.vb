' Builds version strings in which every dotted part is left-padded to two digits, so that text
' comparison orders them numerically while each part stays below 100.
Imports System.Diagnostics

Public Module InfoVersion
    Public Function CadenaVersionNormalizada(V As FileVersionInfo) As String
        Return String.Format("{0}.{1}.{2}.{3}",
                             V.ProductMajorPart.ToString().PadLeft(2, "0"c),
                             V.ProductMinorPart.ToString().PadLeft(2, "0"c),
                             V.ProductBuildPart.ToString().PadLeft(2, "0"c),
                             V.ProductPrivatePart.ToString().PadLeft(2, "0"c))
    End Function

    Public Function NormalizaCadenaVersion(sVersion As String) As String
        ' Empty or Nothing becomes "00.00", and "10" becomes "10.00". Parts longer than two digits
        ' are kept as they are, so "6.1.7601" becomes "06.01.7601".
        If sVersion Is Nothing OrElse sVersion = "" Then sVersion = "0.0"

        If Not sVersion.Contains(".") Then sVersion = sVersion & ".0"

        Dim aPartes = sVersion.Split("."c)
        For I = 0 To aPartes.GetUpperBound(0)
            aPartes(I) = aPartes(I).PadLeft(2, "0"c)
        Next I
        Return String.Join(".", aPartes)
    End Function
End Module
