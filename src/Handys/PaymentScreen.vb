''' <summary>
''' Screen subclass holding a processing flag, three printer formats, three edit controls and two
''' pick lists whose events it can handle, plus two order documents.
''' </summary>
Public Class PaymentScreen
    Inherits Screen
    Private _processing As Boolean, _format1 As PrinterConfig, _format2 As PrinterConfig, _format3 As PrinterConfig
    Private WithEvents _edit1 As EditControl
    Private WithEvents _edit2 As EditControl
    Private WithEvents _edit3 As EditControl
    Private WithEvents _pickList1 As PickListControl
    Private WithEvents _pickList2 As PickListControl
    Private _document1 As OrderDocument, _document2 As OrderDocument
    Private Enum PanelState
        Closed = 0
        Opened = 1
        Pending = 2
    End Enum
End Class
