' Partial form state: a Boolean flag, a Decimal entry value alongside a string, and private
' delegate types for callbacks.
Imports DLL_Traducciones
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Partial Public Class ValueEntryForm
    Inherits CapaUtil.FormBaseVisualConPie
    Private entryFlag As Boolean
    Private Delegate Sub StatusChangedHandler(ByVal active As Boolean, ByVal message As String)
    Private Delegate Sub ClosedHandler()
    Private Delegate Sub ConfirmedHandler()
    Private Delegate Sub CancelledHandler()

    ''' <summary>
    ''' Decimal holds the value exactly, without binary floating-point rounding.
    ''' </summary>
    Private entryValue As Decimal
    Private entryText As String
End Class
