' Three data classes hold replies parsed from JSON: device status, a transaction ticket, and a
' totals summary with a nested list of bank entries. Each class can be built empty or straight
' from a JsonTextReader. Parse first resets the fields through Inicializa, then walks the object's
' members with RenverelUtils.JSON_IterarMiembros and reads each known member with the typed getter
' that matches its field. Members the code does not list leave their defaults. PayDeskTicket and
' PayDeskTotal beep on unlisted members, while PayDeskStatus ignores them.
Imports Newtonsoft.Json

''' <summary>
''' Public fields named like the JSON members, so the Select Case in Parse maps each member to its
''' field; amounts are kept as Integer exactly as read.
''' </summary>
Public Class PayDeskStatus
    Public amount_cash As Integer
    Public amount_emv As Integer
    Public amount_cash_dispense As Integer
    Public amount_emv_dispense As Integer
    Public amount_total As Integer
    Public status As String
    Public msg As String
    Public has_cash As Boolean
    Public has_emv As Boolean
    Public has_screen As Boolean
    Public cash_input As Integer
    Public idle As Boolean

    Public Sub New()
        Inicializa()
    End Sub

    ''' <summary>
    ''' Parsing constructor; Parse resets the defaults itself, so nothing else has to run before it.
    ''' </summary>
    Public Sub New(JTR As JsonTextReader)
        Parse(JTR)
    End Sub

    ''' <summary>
    ''' Defaults for the fields listed here when their member is missing from the JSON: zero for
    ''' amounts, empty strings for text and False for flags.
    ''' </summary>
    Private Sub Inicializa()
        amount_cash = 0
        amount_emv = 0
        amount_cash_dispense = 0
        amount_emv_dispense = 0
        amount_total = 0
        status = ""
        msg = ""
        has_cash = False
        has_emv = False
        has_screen = False
        cash_input = 0
    End Sub

    ''' <summary>
    ''' Values are read through the same reader that the member iterator walks, so each case reads
    ''' its own member's value before the loop moves on.
    ''' </summary>
    Public Sub Parse(JTR As JsonTextReader)
        Inicializa()
        For Each Miembro As String In RenverelUtils.JSON_IterarMiembros(JTR, False)
            ' Names with no Case here are passed over without any signal, unlike the beep in the
            ' other two classes.
            Select Case Miembro
                Case "amount_cash"
                    amount_cash = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount_emv"
                    amount_emv = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount_cash_dispense"
                    amount_cash_dispense = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount_emv_dispense"
                    amount_emv_dispense = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount_total"
                    amount_total = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "status"
                    status = RenverelUtils.JSON_GetValueString(JTR)
                Case "msg"
                    msg = RenverelUtils.JSON_GetValueString(JTR)
                Case "has_cash"
                    has_cash = RenverelUtils.JSON_GetValueBoolean(JTR)
                Case "has_emv"
                    has_emv = RenverelUtils.JSON_GetValueBoolean(JTR)
                Case "has_screen"
                    has_screen = RenverelUtils.JSON_GetValueBoolean(JTR)
                Case "cash_input"
                    cash_input = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "idle"
                    idle = RenverelUtils.JSON_GetValueBoolean(JTR)
            End Select
        Next
    End Sub
End Class
''' <summary>
''' Transaction record from the device; string fields default to empty and the date defaults to
''' RenverelUtils.FechaMinima when the JSON leaves them out.
''' </summary>
Public Class PayDeskTicket
    Public trans_id As String
    ''' <summary>
    ''' Bracketed because Date is a VB keyword; the JSON member is still named date.
    ''' </summary>
    Public [date] As DateTime
    Public op_type As String
    Public amount_total As Integer
    Public amount_cash As Integer
    Public amount_cash_dispense As Integer
    Public amount_emv As Integer
    Public amount_emv_dispense As Integer
    Public curr_code As String
    Public contactless As Boolean
    Public entry_mode As String
    Public verif_mode As String
    Public commerce_name As String
    Public commerce_city As String
    Public commerce_fuc As String
    Public hcp As String
    Public op_num As String
    Public auth_num As String
    Public card_holder As String
    Public pan As String
    Public aid As String
    Public ddf As String
    Public app_lbl As String
    Public arc As String
    Public bin As String
    Public commerce_bcode As String
    Public text As String
    ''' <summary>
    ''' Bracketed because Set is a VB keyword; it maps to the JSON member set.
    ''' </summary>
    Public [set] As Boolean
    Public state As Boolean

    Public Sub New()
        Inicializa()
    End Sub

    Public Sub New(JTR As JsonTextReader)
        Parse(JTR)
    End Sub

    ''' <summary>
    ''' Called at the start of Parse as well as by the empty constructor, so a reused instance never
    ''' keeps values from an earlier reply.
    ''' </summary>
    Private Sub Inicializa()
        trans_id = ""
        [date] = RenverelUtils.FechaMinima()
        op_type = ""
        amount_total = 0
        amount_cash = 0
        amount_cash_dispense = 0
        amount_emv = 0
        amount_emv_dispense = 0
        curr_code = ""
        contactless = False
        entry_mode = ""
        verif_mode = ""
        commerce_name = ""
        commerce_city = ""
        commerce_fuc = ""
        hcp = ""
        op_num = ""
        auth_num = ""
        card_holder = ""
        pan = ""
        aid = ""
        ddf = ""
        app_lbl = ""
        arc = ""
        bin = ""
        commerce_bcode = ""
        text = ""
        [set] = False
        state = False
    End Sub

    Public Sub Parse(JTR As JsonTextReader)
        Inicializa()
        For Each Miembro As String In RenverelUtils.JSON_IterarMiembros(JTR, False)
            Select Case Miembro
                Case "trans_id"
                    trans_id = RenverelUtils.JSON_GetValueString(JTR)
                Case "date"
                    ' Read with JSON_GetValueDateTime, whereas PayDeskTotal reads its date with
                    ' JSON_GetValueDate.
                    [date] = RenverelUtils.JSON_GetValueDateTime(JTR)
                Case "op_type"
                    op_type = RenverelUtils.JSON_GetValueString(JTR)
                Case "amount_total"
                    amount_total = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount_cash"
                    amount_cash = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount_cash_dispense"
                    amount_cash_dispense = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount_emv"
                    amount_emv = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "amount_emv_dispense"
                    amount_emv_dispense = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "curr_code"
                    curr_code = RenverelUtils.JSON_GetValueString(JTR)
                Case "contactless"
                    contactless = RenverelUtils.JSON_GetValueBoolean(JTR)
                Case "entry_mode"
                    entry_mode = RenverelUtils.JSON_GetValueString(JTR)
                Case "verif_mode"
                    verif_mode = RenverelUtils.JSON_GetValueString(JTR)
                Case "commerce_name"
                    commerce_name = RenverelUtils.JSON_GetValueString(JTR)
                Case "commerce_city"
                    commerce_city = RenverelUtils.JSON_GetValueString(JTR)
                Case "commerce_fuc"
                    commerce_fuc = RenverelUtils.JSON_GetValueString(JTR)
                Case "hcp"
                    hcp = RenverelUtils.JSON_GetValueString(JTR)
                Case "op_num"
                    op_num = RenverelUtils.JSON_GetValueString(JTR)
                Case "auth_num"
                    auth_num = RenverelUtils.JSON_GetValueString(JTR)
                Case "card_holder"
                    card_holder = RenverelUtils.JSON_GetValueString(JTR)
                Case "pan"
                    pan = RenverelUtils.JSON_GetValueString(JTR)
                Case "aid"
                    aid = RenverelUtils.JSON_GetValueString(JTR)
                Case "ddf"
                    ddf = RenverelUtils.JSON_GetValueString(JTR)
                Case "app_lbl"
                    app_lbl = RenverelUtils.JSON_GetValueString(JTR)
                Case "arc"
                    arc = RenverelUtils.JSON_GetValueString(JTR)
                Case "bin"
                    bin = RenverelUtils.JSON_GetValueString(JTR)
                Case "commerce_bcode"
                    commerce_bcode = RenverelUtils.JSON_GetValueString(JTR)
                Case "text"
                    text = RenverelUtils.JSON_GetValueString(JTR)
                Case "set"
                    [set] = RenverelUtils.JSON_GetValueBoolean(JTR)
                Case "state"
                    state = RenverelUtils.JSON_GetValueBoolean(JTR)
                Case Else
                    ' An unrecognised member only produces a beep; no field is set and parsing
                    ' continues with the next member.
                    Beep()
            End Select
        Next
    End Sub
End Class
''' <summary>
''' Totals summary holding counts and totals for cash payments and cash refunds, plus one
''' PayDeskBank entry for each element of the bank array.
''' </summary>
Public Class PayDeskTotal
    Public [date] As DateTime
    Public num As Integer
    Public pay_num_cash As Integer
    Public pay_total_cash As Integer
    Public ref_num_cash As Integer
    Public ref_total_cash As Integer
    ''' <summary>
    ''' Created by the field initializer, which runs before the constructor body, so Inicializa can
    ''' call Clear on it even on the first call.
    ''' </summary>
    Public bank As New List(Of PayDeskBank)

    Public Sub New()
        Inicializa()
    End Sub

    Public Sub New(JTR As JsonTextReader)
        Parse(JTR)
    End Sub

    Private Sub Inicializa()
        [date] = RenverelUtils.FechaMinima()
        num = 0
        pay_num_cash = 0
        pay_total_cash = 0
        ref_num_cash = 0
        ref_total_cash = 0
        ' Clearing keeps the same list instance, so a caller that holds a reference to it sees it
        ' emptied on a reparse.
        bank.Clear()
    End Sub

    ''' <summary>
    ''' Bank entries are appended to the freshly cleared list, so after a reparse it holds only the
    ''' entries of the new reply.
    ''' </summary>
    Public Sub Parse(JTR As JsonTextReader)
        Inicializa()
        For Each Miembro As String In RenverelUtils.JSON_IterarMiembros(JTR, False)
            Select Case Miembro
                Case "date"
                    [date] = RenverelUtils.JSON_GetValueDate(JTR)
                Case "num"
                    num = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "pay_num_cash"
                    pay_num_cash = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "pay_total_cash"
                    pay_total_cash = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "ref_num_cash"
                    ref_num_cash = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "ref_total_cash"
                    ref_total_cash = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "bank"
                    ' Each array element is handed over as its own JsonTextReader and parsed by
                    ' the PayDeskBank constructor in array order; an empty array leaves the list
                    ' empty.
                    For Each Objeto As JsonTextReader In RenverelUtils.JSON_IterarArrayObjetos(JTR)
                        bank.Add(New PayDeskBank(Objeto))
                    Next
                Case Else
                    ' As in PayDeskTicket, an unknown member beeps and is otherwise ignored.
                    Beep()
            End Select
        Next
    End Sub
End Class
