' Holds one recovery record read from a JSON object: id, dispensed cash amount, total amount,
' currency code and status. Parse resets every field to zero or an empty string before reading.
' Members missing from the JSON therefore keep those defaults rather than values from an earlier
' parse.
Imports Newtonsoft.Json

Public Class PayDeskRecovery
    Public id As Integer
    Public amount_cash_dispense As Integer
    Public amount_total As Integer
    Public curr_code As Integer
    Public status As String

    Public Sub New()
        Me.Inicializa()
    End Sub

    Public Sub New(ByVal JTR As JsonTextReader)
        Me.Parse(JTR)
    End Sub

    Private Sub Inicializa()
        Me.id = 0
        Me.amount_cash_dispense = 0
        Me.amount_total = 0
        Me.curr_code = 0
        Me.status = ""
    End Sub

    Public Sub Parse(ByVal JTR As JsonTextReader)
        Me.Inicializa()

        For Each miembro As String In RenverelUtils.JSON_IterarMiembros(JTR, False)
            Select Case miembro
                Case "id"
                    Me.id = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount_cash_dispense"
                    Me.amount_cash_dispense = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount_total"
                    Me.amount_total = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "curr_code"
                    Me.curr_code = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "status"
                    Me.status = RenverelUtils.JSON_GetValueString(JTR)
                ' An unrecognised member name only produces a beep, and the loop moves on to the
                ' next member.
                Case Else
                    Beep()
            End Select
        Next
    End Sub


End Class
