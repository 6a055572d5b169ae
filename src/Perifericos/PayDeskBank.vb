' Holds a flat record of two strings, four integers and one flag, filled from a single JSON
' object. Parse first restores the defaults, then walks the object's member names through
' RenverelUtils.JSON_IterarMiembros and reads each known value with the matching typed getter, so
' any member absent from the JSON keeps its default.
Imports Newtonsoft.Json

Public Class PayDeskBank

    Public bank_code As String
    Public fuc As String
    Public pay_num As Integer
    Public pay_total As Integer
    Public ref_num As Integer
    Public ref_total As Integer
    Public [set] As Boolean

    Public Sub New()
        Inicializa()
    End Sub

    Public Sub New(JTR As JsonTextReader)
        Parse(JTR)
    End Sub

    Private Sub Inicializa()
        bank_code = ""
        fuc = ""
        pay_num = 0
        pay_total = 0
        ref_num = 0
        ref_total = 0
        [set] = False
    End Sub

    Public Sub Parse(JTR As JsonTextReader)
        Inicializa()
        ' Passing True means the reader is already on the object's StartObject token, as it is
        ' when handed over by JSON_IterarArrayObjetos.
        For Each JsonName In RenverelUtils.JSON_IterarMiembros(JTR, True)
            Select Case JsonName
                Case "bank_code"
                    bank_code = RenverelUtils.JSON_GetValueString(JTR)
                Case "fuc"
                    fuc = RenverelUtils.JSON_GetValueString(JTR)
                Case "pay_num"
                    pay_num = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "pay_total"
                    pay_total = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "ref_num"
                    ref_num = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "ref_total"
                    ref_total = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "set"
                    [set] = RenverelUtils.JSON_GetValueBoolean(JTR)
                Case Else
                    ' An unknown member's value is left unread; the iterator steps over it on its
                    ' next read.
                    Beep()
            End Select
        Next
    End Sub

End Class
