''' <summary>
''' Form with a shared lookup that maps integer codes to fixed negative values.
''' </summary>
Public Class StockReportForm

    Private zFoco As CapaUtil.zClsFoco

    ''' <summary>
    ''' Only 162 and 180 are matched; any other input, including zero or a negative, returns -1.
    ''' </summary>
    Friend Shared Function ResolveStateCode(ByVal x As Integer) As Integer
        Select Case x
            Case 162
                Return -43
            Case 180
                Return -20
            Case Else
                Return -1
        End Select
    End Function

End Class
