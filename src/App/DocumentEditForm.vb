' Holds header and line tables and rows of a documents dataset, a status callback and event, and a
' shared integer code lookup.
Partial Public Class DocumentEditForm

    Private headerTable As CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
    Private headerRow As CapaDatos.DsDocumentos.Documentos_CabeceraRow
    Private linesTable As CapaDatos.DsDocumentos.Documentos_LineasDataTable
    Private lineRow As CapaDatos.DsDocumentos.Documentos_LineasRow
    Private statusCallback As StatusHandler

    Private Event StatusChanged As StatusHandler

    ''' <summary>
    ''' Switches on x minus 145, so 146 gives offset 1 and returns -32, and 161 gives 16 and returns
    ''' -237; unlisted offsets, including any input below 145, return -1.
    ''' </summary>
    Friend Shared Function MapCodeValue(x As Integer) As Integer
        Dim code As Integer = x
        Select Case code - 145
            Case 1
                Return -32
            Case 4
                Return -21
            Case 0
                Return -18
            Case 3
                Return -17
            Case 16
                Return -237
            Case 13
                Return -55
            Case 7
                Return -58
            Case 14
                Return -54
            Case 8
                Return -53
            Case 11
                Return -48
            Case Else
                Return -1
        End Select
    End Function

    ''' <summary>
    ''' Signature shared by statusCallback and the StatusChanged event.
    ''' </summary>
    Private Delegate Sub StatusHandler(text As String)

End Class
