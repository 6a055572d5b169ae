''' <summary>
''' Form class exposing two write-only properties, a serie filter string and a decimal label count,
''' for callers to set.
''' </summary>
Public Class SalesNoteLabelForm

    Private FocusHandler As CapaUtil.zClsFoco
    Private mLabelCount As Decimal

    Public WriteOnly Property SerieFilter() As String
        Set(ByVal value As String)

        End Set
    End Property

    Public WriteOnly Property LabelCount() As Decimal
        Set(ByVal value As Decimal)

        End Set
    End Property

End Class
