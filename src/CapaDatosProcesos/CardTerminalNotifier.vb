''' <summary>
''' Keeps entries by string key, each pairing a card-terminal notification state with its message.
''' The states cover the whole run of a card transaction: connecting, card presentation and removal,
''' PIN and signature steps, approval or decline, and cancel attempts.
''' </summary>
Public Class CardTerminalNotifier

    Private ReadOnly _entries As Dictionary(Of String, CardTerminalNotifier.CardTerminalEntry)

    ''' <summary>
    ''' Each value is set explicitly, from APPROVED = 0 to UNABLE_TO_CANCEL = 28, so a new member
    ''' needs its own new number and must not reuse one.
    ''' </summary>
    <Serializable()>
    Public Enum EnumNotificacion
        APPROVED = 0
        ATTEMPTING_CANCEL = 1
        BAD_SWIPE = 2
        CANCELLING = 3
        CARD_ERROR = 4
        CARD_EXPIRED = 5
        CARD_NOT_SUPPORTED = 6
        CONNECTING = 7
        CONNECTION_MADE = 8
        DECLINED = 9
        DECLINED_BY_CARD = 10
        INSERT_CARD = 11
        PIN_ENTRY = 12
        PLEASE_WAIT = 13
        PRESENT_CARD = 14
        PRESENT_ONLY_ONE_CARD = 15
        PROCESSING_ERROR = 16
        REMOVE_CARD = 17
        RETRYING = 18
        REQUEST_SENT = 19
        RE_PRESENT_CARD = 20
        SIGNATURE_VERIFICATION = 21
        SIGNATURE_VERIFICATION_PROCESS_COMPLETED = 22
        SIGNATURE_VERIFICATION_PROCESS_COULD_NOT_BE_COMPLETED = 23
        SIGNATURE_VERIFICATION_IN_PROGRESS = 24
        SIGNATURE_VERIFICATION_TIMEOUT = 25
        TRANSACTION_FINISHED = 26
        TRANSACTION_STARTED = 27
        UNABLE_TO_CANCEL = 28
    End Enum

    Public Class CardTerminalEntry
        Public ReadOnly State As CardTerminalNotifier.EnumNotificacion
        Public ReadOnly Message As String
    End Class

End Class
