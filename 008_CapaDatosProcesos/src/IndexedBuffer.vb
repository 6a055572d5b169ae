Imports System.Web


''' <summary>
''' Derived types supply both lookups, from a T0 value to an integer and back.
''' </summary>
Public MustInherit Class IndexedBuffer(Of T0)
    Protected Buffer() As Char

    Protected MustOverride Function IndexOf(ByVal bit As T0) As Integer
    Protected MustOverride Function ItemAt(ByVal bit As Integer) As T0


End Class
