''' <summary>
''' Lists gift cheques in a grid so one can be picked and handed back to the caller. The fill method
''' clears currentRow, loads cheques not marked spent into ChequesDataSet and opens the form
''' modally. SelectButton_Click stores the grid's active row in currentRow and closes the form. Back
''' in the fill method, a non-Nothing currentRow is passed out through Cheque and Cancelado is set
''' to False.
''' </summary>
Public Class GiftChequeHistoryForm

    Private startDate As Date
    Private endDate As Date
    Private currentRow As CapaDatos.DsChequesRegalo.ChequesRegaloRow
    Private loaded As Boolean
    Private printer As CapaUtil.zClsImpresion
    Private referenceDate As Date
    Private selectionMode As Boolean

    'GESTION COLORES 28.04.2011
    Private normalColor As Color
    Private spentColor As Color
    Private blockedColor As Color

    ''' <summary>
    ''' Selection mode: the unspent cheques are listed read-only and the one chosen comes back in
    ''' Cheque; Cancelado stays True when none is chosen.
    ''' </summary>
    Public Sub Fill_ByNumero_Im_Solo_Activos_Lectura(ByVal Fecha As Date, ByVal Impresion As CapaUtil.zClsImpresion,
                                                    ByRef Cheque As CapaDatos.DsChequesRegalo.ChequesRegaloRow, ByRef Cancelado As Boolean)
        referenceDate = Fecha
        printer = Impresion
        selectionMode = True
        ' Without this reset, a row picked in an earlier showing would be returned even if this
        ' dialog closes with no choice.
        currentRow = Nothing
        Using ta As New CapaUtil.zTableAdapter
            ' A NULL Gastado counts as unspent, so cheques never marked are listed too, ordered by
            ' Numero.
            ta.FillConParametros(ChequesDataSet.ChequesRegalo, "*", "ChequesRegalo", "Gastado = 0 OR Gastado IS NULL",
                                 New List(Of SqlClient.SqlParameter), "Numero", True)
        End Using
        ' ShowDialog blocks until the form closes, so the check below sees whatever
        ' SelectButton_Click stored.
        ShowDialog()
        If currentRow IsNot Nothing Then
            Cheque = currentRow
            Cancelado = False
        End If
    End Sub

    Private Sub SelectButton_Click(sender As Object, e As EventArgs) Handles SelectButton.Click
        currentRow = CType(Grid.DataRowActivo(), CapaDatos.DsChequesRegalo.ChequesRegaloRow)
        ' With no active row the form stays open, so the dialog can only end with a selection or
        ' another close action.
        If currentRow IsNot Nothing Then Close()
    End Sub

End Class
