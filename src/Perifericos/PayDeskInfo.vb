' Holds a flag and three integers read from one JSON object, with code staying -1 until the JSON
' supplies it. Parse resets the fields, then reads each known member.
Imports Newtonsoft.Json

Public Class PayDeskInfo
    Public enable As Boolean
    Public input As Integer
    Public amount As Integer
    Public code As Integer

    Public Sub New()
        Inicializa()
    End Sub

    Public Sub New(JTR As JsonTextReader)
        Parse(JTR)
    End Sub

    Private Sub Inicializa()
        enable = False
        input = 0
        amount = 0
        code = -1
    End Sub

    Public Sub Parse(JTR As JsonTextReader)
        Inicializa()
        ' Without the second argument the iterator reads the StartObject itself, so the reader
        ' must sit just before the object.
        For Each JsonName In RenverelUtils.JSON_IterarMiembros(JTR)
            Select Case JsonName
                Case "enable"
                    enable = RenverelUtils.JSON_GetValueBoolean(JTR)
                Case "input"
                    input = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount"
                    amount = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "code"
                    code = RenverelUtils.JSON_GetValueInteger(JTR)
                Case Else
                    Beep()
            End Select
        Next
    End Sub

End Class
