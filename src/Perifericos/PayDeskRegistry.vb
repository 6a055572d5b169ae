' Collects general settings and three denomination lists from one JSON object. The parameterless
' constructor seeds each list with the fixed value set before resetting. Parse resets the scalars
' and list counts, then hands each member either to a typed getter or to the list method that
' consumes the member's array.
Imports Newtonsoft.Json

Public Class PayDeskRegistry
    Public ValorDebug As Integer
    Public amount_dump As Decimal
    Public showButtons As Boolean
    Public default_notes As New PayDeskDenominationList
    Public base_dump As New PayDeskDenominationList
    Public disable_denominations As New PayDeskDenominationList
    Public empty_cashbox_startup As Boolean

    Public Sub New()
        default_notes.InicializaDenominaciones()
        base_dump.InicializaDenominaciones()
        disable_denominations.InicializaDenominaciones()

        InicializaVariablesParse()
    End Sub

    Public Sub New(JTR As JsonTextReader)
        ' This path skips InicializaDenominaciones, so the lists start empty and gain entries only
        ' for values that appear in the JSON.
        Parse(JTR)
    End Sub

    Public Sub Parse(JTR As JsonTextReader)
        InicializaVariablesParse()
        For Each JsonName In RenverelUtils.JSON_IterarMiembros(JTR)
            Select Case JsonName
                Case "debug"
                    ValorDebug = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount_dump"
                    ' The integer is scaled down by ten, e.g. 12345 becomes 1234.5.
                    amount_dump = RenverelUtils.JSON_GetValueInteger(JTR) / 10D
                Case "showButtons"
                    showButtons = RenverelUtils.JSON_GetValueBoolean(JTR)
                Case "default_notes"
                    default_notes.SincronizarDenominacionValorConJSON(JTR)
                Case "base_dump"
                    base_dump.SincronizarDenominacionValorConJSON(JTR)
                Case "disable_denominations"
                    disable_denominations.SincronizarUsableDesdeListaDisableJSON(JTR)
                Case "empty_cashbox_startup"
                    empty_cashbox_startup = RenverelUtils.JSON_GetValueBoolean(JTR)
                Case Else
                    Beep()
            End Select
        Next
    End Sub

    Private Sub InicializaVariablesParse()
        ValorDebug = 0
        amount_dump = 0
        showButtons = False
        ' Unlike the other flags, this one defaults to True when the member is absent.
        empty_cashbox_startup = True
        default_notes.InicializaValores()
        base_dump.InicializaValores()
        disable_denominations.InicializaValores()
    End Sub

End Class
