''' <summary>
''' Holds a grid row reference and two decimal values as form-level state.
''' </summary>
Public Class VirtualStoreControlForm

    Private enteredValue As Decimal
    ''' <summary>
    ''' Starts as Nothing until assigned, so check it before use.
    ''' </summary>
    Private currentRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private previousValue As Decimal

End Class
