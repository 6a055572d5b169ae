''' <summary>
''' Holds a charge's id, account, room, guest, quantity, user, date and terminal, plus a phase, two
''' version strings and a sent flag, all private, with four public text properties.
''' </summary>
Public Class ChargeDetails

#Region "Variables Privadas"

    Private chargeId As Integer
    Private accountCode As String
    Private roomCode As String
    Private guestName As String
    Private quantity As Integer
    Private userName As String
    Private chargeDate As Date
    Private terminalId As Integer

    Private phase As String
    Private serverVersion As String
    Private latestVersion As String

    Private isSent As Boolean

#End Region


#Region "Propiedades Publicas"

    Public Property Code() As String
    Public Property Reference() As String
    Public Property Label() As String
    Public Property Narrative() As String

#End Region


End Class
