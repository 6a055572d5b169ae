' Fills up to three gift cheque slots whose combined amount is weighed against dTotalImporte. A
' click on a slot's number button takes a cheque number from the calculator display or from a
' history picker. It then rejects a number already held by another slot, loads and validates the
' record, and places it in that slot, showing its number and amount. It then recomputes slot sum
' minus total. A positive excess is kept in dDiferenciaNegativa and shown only when the permission
' flags allow it and the user confirms. dameoCheque loads records and VaciarNum clears a slot,
' both driven by the slot index 1 to 3.
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaDatos_Stocks
Imports CapaUtil.zExcepcion
Imports CapaUtil.zInterCU
Imports System.Drawing.Drawing2D


Partial Public Class ChequeRegaloSelectionForm
    ''' <summary>
    ''' Expected number of cheques; it decides whether duplicates are checked and when a cheque
    ''' counts as the last one still to place.
    ''' </summary>
    Private nNumCheques As Integer
    Private oImp As zClsImpresion
    Private bAceptado As Boolean
    ''' <summary>
    ''' Reference date handed to the history picker when the calculator is empty.
    ''' </summary>
    Private dFechaReferencia As Date
    Private PermitidoNegacion As Boolean
    Private PedirJustificacion As Boolean
    ''' <summary>
    ''' Accepted excess of the slot sum over the total; it is reset to zero on every successful load
    ''' and set only after the user confirms.
    ''' </summary>
    Private dDiferenciaNegativa As Decimal
    Private sComentario As String
    Private dTotalImporte As Decimal
    ''' <summary>
    ''' When set, any excess is refused before PermitidoNegacion or PedirJustificacion are
    ''' consulted.
    ''' </summary>
    Private NuncaNumerosNegativos As Boolean
    ''' <summary>
    ''' The cheques in the three slots (Nothing while a slot is empty).
    ''' </summary>
    Private oCheque1 As ChequeRegaloRecord, oCheque2 As ChequeRegaloRecord, oCheque3 As ChequeRegaloRecord

    ''' <summary>
    ''' Shared handler for the three number buttons; the sender identifies the slot to fill.
    ''' </summary>
    Private Sub BtnNumero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Const NO_PUEDE_LA_CAP_DEC As Integer = 4213
        Const ESTE_CHEQUE_REPETIDO As Integer = 4214

        Dim nNroCh As Integer
        Dim nNroChEnContra As Integer
        Dim oCh As ChequeRegaloRecord
        Dim dImporteCh As Decimal
        Dim nNumChequesPoner As Integer
        Dim nNumChequesYaPuestos As Integer

        Dim nCh As Integer

        If sender Is ChequeNumberButton1 Then nCh = 1 Else If sender Is ChequeNumberButton2 Then nCh = 2 Else If sender Is ChequeNumberButton3 Then nCh = 3

        ' A typed number takes priority over the picker, and CInt rounds a decimal entry to the
        ' nearest whole number.
        If Calculator.LabCal.Trim <> "" Then
            If IsNumeric(Calculator.LabCal) Then
                nNroCh = CInt(Calculator.LabCal_Decimal)
            Else
                MessageBoxOk(Traducs.Traducs.Traduc(NO_PUEDE_LA_CAP_DEC), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                ' The calculator is cleared on both the error path and the success path, so the
                ' next click starts empty.
                Calculator.PulsarC()
                Exit Sub
            End If
            Calculator.PulsarC()
        Else
            ' Without typed input, the picker is shown; a True bAdd or a Nothing row on return
            ' ends the click without touching any slot.
            Dim dsc As CapaDatos.DsChequesRegalo.ChequesRegaloRow = Nothing
            Dim bAdd As Boolean = True
            Using Cih As New GiftChequeHistoryForm
                Cih.Fill_ByNumero_Im_Solo_Activos_Lectura(dFechaReferencia, oImp, dsc, bAdd)
            End Using
            If bAdd = True Then
                Exit Sub
            ElseIf dsc Is Nothing Then
                Exit Sub
            Else
                nNroCh = CInt(dsc.Numero)
            End If
        End If

        ' The duplicate check runs only when more than one cheque is expected. It stores the slot
        ' number of the other slot holding the same cheque. For example, entering 500 into slot 1
        ' while slot 3 holds 500 gives 3, and the message ends with " 3.". Re-entering a slot's
        ' own number is not flagged.
        nNumChequesYaPuestos = 0
        If nNumCheques > 1 Then
            Select Case nCh
                Case 1
                    If Not oCheque2 Is Nothing Then
                        If oCheque2.Numero = nNroCh Then
                            nNumChequesYaPuestos = 2
                        End If
                    End If
                    If nNumChequesYaPuestos = 0 AndAlso Not oCheque3 Is Nothing Then
                        If oCheque3.Numero = nNroCh Then
                            nNumChequesYaPuestos = 3
                        End If
                    End If
                Case 2
                    If Not oCheque1 Is Nothing Then
                        If oCheque1.Numero = nNroCh Then
                            nNumChequesYaPuestos = 1
                        End If
                    End If
                    If nNumChequesYaPuestos = 0 AndAlso Not oCheque3 Is Nothing Then
                        If oCheque3.Numero = nNroCh Then
                            nNumChequesYaPuestos = 3
                        End If
                    End If
                Case 3
                    If Not oCheque1 Is Nothing Then
                        If oCheque1.Numero = nNroCh Then
                            nNumChequesYaPuestos = 1
                        End If
                    End If
                    If nNumChequesYaPuestos = 0 AndAlso Not oCheque2 Is Nothing Then
                        If oCheque2.Numero = nNroCh Then
                            nNumChequesYaPuestos = 2
                        End If
                    End If
            End Select
            If nNumChequesYaPuestos > 0 Then
                MessageBoxOk(String.Format(Traducs.Traducs.Traduc(ESTE_CHEQUE_REPETIDO) & " {0}.", nNumChequesYaPuestos), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If
        End If
        ' ---------------------------------------------------------------
        ' aqui comprobar el nuevo cheque que acaba de buscar y seleccionar
        oCh = dameoCheque(nNroCh)
        ' An unknown number leaves the slot unchanged with no message.
        If oCh Is Nothing Then Exit Sub
        Dim sMsgResult As String = ""
        ' ValidarCheque's own message text is shown on failure, and the slot keeps its previous
        ' cheque.
        If Not oCh.ValidarCheque(sMsgResult) Then
            MessageBoxOk(sMsgResult, MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If
        ' si llega vale. . . Y a actualizar . . .
        VaciarNum(nCh)

        ' para comprobar si era el penultimo cheque
        Select Case nCh
            ' The target slot was emptied just above, so only the other two slots contribute to
            ' the running amount and count.
            Case 1
                If Not oCheque2 Is Nothing Then
                    dImporteCh = dImporteCh + oCheque2.Importe
                    nNumChequesPoner = nNumChequesPoner + 1
                End If
                If Not oCheque3 Is Nothing Then
                    dImporteCh = dImporteCh + oCheque3.Importe
                    nNumChequesPoner = nNumChequesPoner + 1
                End If
            Case 2
                If Not oCheque1 Is Nothing Then
                    dImporteCh = dImporteCh + oCheque1.Importe
                    nNumChequesPoner = nNumChequesPoner + 1
                End If
                If Not oCheque3 Is Nothing Then
                    dImporteCh = dImporteCh + oCheque3.Importe
                    nNumChequesPoner = nNumChequesPoner + 1
                End If
            Case 3
                If Not oCheque1 Is Nothing Then
                    dImporteCh = dImporteCh + oCheque1.Importe
                    nNumChequesPoner = nNumChequesPoner + 1
                End If
                If Not oCheque2 Is Nothing Then
                    dImporteCh = dImporteCh + oCheque2.Importe
                    nNumChequesPoner = nNumChequesPoner + 1
                End If
        End Select

        ' This fires when the new cheque is the last one expected. For example, with nNumCheques
        ' 2, slot 2 holding 30, and 50 entered in slot 1 against a total of 100: 2 minus 1 is 1
        ' and 100 exceeds 80, so text 4216 is shown, but the cheque is still stored.
        If (nNumCheques - nNumChequesPoner) = 1 Then
            If dTotalImporte > dImporteCh + oCh.Importe Then
                Dim sMsgCheques As String
                If nNumCheques = 1 Then
                    sMsgCheques = Traducs.Traducs.Traduc(4215)
                Else
                    sMsgCheques = Traducs.Traducs.Traduc(4216)
                End If
                MessageBoxOk(sMsgCheques, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            End If
        End If

        ' para actualizar los cheques
        dImporteCh = dImporteCh + oCh.Importe
        ' From here the slot holds the new cheque, and nNroCh is the displayed number.
        Select Case nCh
            Case 1
                oCheque1 = oCh
                ChequeNumberValue1.Text = nNroCh.ToString
                AmountValue1.Value = oCheque1.Importe
                AmountValue1.VerCeros = True
            Case 2
                oCheque2 = oCh
                ChequeNumberValue2.Text = nNroCh.ToString
                AmountValue2.Value = oCheque2.Importe
                AmountValue2.VerCeros = True
            Case 3
                oCheque3 = oCh
                ChequeNumberValue3.Text = nNroCh.ToString
                AmountValue3.Value = oCheque3.Importe
                AmountValue3.VerCeros = True
        End Select
        ' The difference display is reset before recomputing, so a shortfall or an exact match
        ' leaves the panel hidden.
        DifferencePanel.Visible = False
        DifferenceValue.Value = 0D
        DifferenceValue.VerCeros = False
        dDiferenciaNegativa = 0

        ' Slots of 60 and 50 against a total of 100 give 10. Only a positive value reaches the
        ' checks below, and by then the slot already holds the new cheque even if a check exits.
        Dim dDiferencia As Decimal = dImporteCh - dTotalImporte
        If dDiferencia > 0 Then
            dDiferenciaNegativa = 0
            If dDiferencia > 0 Then
                ' The checks run in order: the never-negative flag, then PermitidoNegacion, then
                ' PedirJustificacion, then the user's confirmation. The first failing one shows
                ' its text followed by 4218 and ends the click.
                If NuncaNumerosNegativos Then
                    MessageBoxOk(Traducs.Traducs.Traduc(4220) & vbNewLine & vbNewLine & Traducs.Traducs.Traduc(4218), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Exit Sub
                End If
                If Not PermitidoNegacion Then
                    MessageBoxOk(Traducs.Traducs.Traduc(4217) & vbNewLine & vbNewLine & Traducs.Traducs.Traduc(4218), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Exit Sub
                Else
                    If Not PedirJustificacion Then
                        MessageBoxOk(Traducs.Traducs.Traduc(4219) & vbNewLine & vbNewLine & Traducs.Traducs.Traduc(4218), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                        Exit Sub
                    End If
                    ' Declining the question shows text 4218 as information and leaves
                    ' dDiferenciaNegativa at zero.
                    If MessageBoxQuestion(Traducs.Traducs.Traduc(4220) & vbNewLine & vbNewLine & Traducs.Traducs.Traduc(4221), MessageBoxDefaultButton.Button1, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False) <> DialogResult.Yes Then
                        MessageBoxOk(Traducs.Traducs.Traduc(4218), MessageBoxIcon.Information, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                        Exit Sub
                    End If
                    ' The excess is kept for later use and displayed in the panel.
                    dDiferenciaNegativa = dDiferencia
                    DifferenceValue.Value = dDiferencia
                    DifferencePanel.Visible = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The cheque of that number, Nothing when ChequesRegalo has none.
    ''' </summary>
    Private Function dameoCheque(ByVal Numero As Integer) As ChequeRegaloRecord
        ' The constructor looks the number up, and Existe tells whether a record was found.
        Dim Cheque As New ChequeRegaloRecord(Numero)
        If Not Cheque.Existe Then Return Nothing
        Return Cheque
    End Function

    ''' <summary>
    ''' Empties slot nCh: no cheque, no number and no amount shown.
    ''' </summary>
    Private Sub VaciarNum(ByVal nCh As Integer)
        ' An index other than 1 to 3 changes nothing.
        Select Case nCh
            Case 1
                oCheque1 = Nothing
                ChequeNumberValue1.Text = ""
                AmountValue1.Value = 0D
                AmountValue1.VerCeros = False
            Case 2
                oCheque2 = Nothing
                ChequeNumberValue2.Text = ""
                AmountValue2.Value = 0D
                AmountValue2.VerCeros = False
            Case 3
                oCheque3 = Nothing
                ChequeNumberValue3.Text = ""
                AmountValue3.Value = 0D
                AmountValue3.VerCeros = False
        End Select
    End Sub
End Class
