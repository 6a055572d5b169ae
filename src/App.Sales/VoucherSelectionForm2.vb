' Reads a voucher into one of up to three entry lines of a selection form and checks it against an
' order total. Lectura first rejects a voucher that another line already holds. It then loads the
' voucher through VoucherRecord.Leer and CargarDatosVale, adds it to the vouchers in the other
' lines and compares that sum with vImporteTotalPedido. A shortfall on the last empty line only
' warns. An excess is refused unless both pending-order flags are set and the operator or the
' automatic terminal answer accepts it. Only after every check passes is the voucher stored in
' vVale1, vVale2 or vVale3 and its number, terminal and amount shown.
Imports CapaUtil

Partial Public Class VoucherSelectionForm2
    'Variables para guardar los colores de la caja de texto cuando tiene el foco y cuando ya lo ha perdido.
    Private oColorVale1FocoNA As System.Drawing.Color
    Private oColorVale2ConFocoNA As System.Drawing.Color
    Private oColorVale1FocoEarly As System.Drawing.Color
    Private oColorVale2ConFocoEarly As System.Drawing.Color
    ''' <summary>
    ''' Count of voucher lines in play. The duplicate check runs only when this is above 1, and the
    ''' shortfall warning compares it with the count of other filled lines.
    ''' </summary>
    Private vTProcesoLineas As Integer

    Private vImpresion As CapaUtil.zClsImpresion
    Private vSonValesProcesados As Boolean


    Private vImporteOriginalPorteada As Decimal
    Private vFechaEntregaClientePorteada As Date
    Private vImportePendientePorteada As Decimal
    ''' <summary>
    ''' Both this and the REPARTO flag below must be True for Lectura to accept vouchers worth more
    ''' than the order.
    ''' </summary>
    Private vPedidoPendienteDeMarcarSiEsURGENTE As Boolean
    Private vPedidoPendienteDeMarcarSiEsREPARTO As Boolean
    ''' <summary>
    ''' Excess of the vouchers over the order total. Lectura resets it to 0 on every read and sets
    ''' it only when an excess is accepted.
    ''' </summary>
    Private vImporteActualVales As Decimal
    ''' <summary>
    ''' Order total that Lectura compares the summed vouchers against.
    ''' </summary>
    Private vImporteTotalPedido As Decimal
    ''' <summary>
    ''' Validates voucher Numero/Terminal and loads it into line vLinea (1 to 3). Any failed check
    ''' shows a message and returns without storing the voucher in that line. A zero number or
    ''' terminal does nothing at all.
    ''' </summary>
    Private Sub Lectura(ByVal vLinea As Integer, ByVal Numero As Integer, ByVal Terminal As Integer)

        If ((Numero <> 0) AndAlso (Terminal <> 0)) Then


            Dim oVale As VoucherRecord
            Dim vLi As String
            Dim vImporte As Decimal
            Dim vNumeros As Integer

            vImporte = 0
            vNumeros = 0


            Dim vClienteCorrecto As Integer
            vClienteCorrecto = 0
            ' With a single line there is nothing to clash with, so the duplicate search is
            ' skipped. vClienteCorrecto ends as the other line that already holds this voucher, or
            ' 0.
            If (vTProcesoLineas > 1) Then
                Select Case vLinea
                    Case 1
                        If (Not vVale2 Is Nothing) Then
                            If ((vVale2.Datos.Numero = Numero) AndAlso (vVale2.Datos.Terminal = Terminal)) Then vClienteCorrecto = 2
                        End If
                        If ((vClienteCorrecto = 0) AndAlso (Not vVale3 Is Nothing)) Then
                            If ((vVale3.Datos.Numero = Numero) AndAlso (vVale3.Datos.Terminal = Terminal)) Then vClienteCorrecto = 3
                        End If

                    Case 2
                        If (Not vVale1 Is Nothing) Then
                            If ((vVale1.Datos.Numero = Numero) AndAlso (vVale1.Datos.Terminal = Terminal)) Then vClienteCorrecto = 1
                        End If
                        If ((vClienteCorrecto = 0) AndAlso (Not vVale3 Is Nothing)) Then
                            If ((vVale3.Datos.Numero = Numero) AndAlso (vVale3.Datos.Terminal = Terminal)) Then vClienteCorrecto = 3
                        End If

                    Case 3
                        If (Not vVale1 Is Nothing) Then
                            If ((vVale1.Datos.Numero = Numero) AndAlso (vVale1.Datos.Terminal = Terminal)) Then vClienteCorrecto = 1
                        End If
                        If ((vClienteCorrecto = 0) AndAlso (Not vVale2 Is Nothing)) Then
                            If ((vVale2.Datos.Numero = Numero) AndAlso (vVale2.Datos.Terminal = Terminal)) Then vClienteCorrecto = 2
                        End If


                End Select
                If (vClienteCorrecto > 0) Then
                    ' Message 5037 receives the clashing line number as its argument.
                    zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(5037), vClienteCorrecto), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Exit Sub
                End If
            End If 'If (vTProcesoLineas > 1) Then

            ' The status label is hidden up front and shown again only at the end, so any
            ' rejection below leaves it hidden.
            Select Case vLinea
                Case 1
                    LblEstado1.Visible = False
                Case 2
                    Status2Label.Visible = False
                Case 3
                    Status3Label.Visible = False
            End Select

            'Cargar el vale
            oVale = New VoucherRecord


            'No hay Vale ansiado
            If (oVale.Leer(New Object() {Numero, Terminal}) = False) Then
                zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(5038), Numero, Terminal), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If
            'No hay Vale ansiado en el Terminal
            Dim vMsg As String
            vMsg = ""
            ' A record that Leer found can still be refused here, and the text CargarDatosVale
            ' puts in vMsg is shown as it is.
            If (oVale.CargarDatosVale(vMsg) = False) Then
                zInterCU.MessageBoxOk(vMsg, MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If

            'LimpiarLblsDevueltoApagar
            Me.LimpiarLblsDevueltoApagar(vLinea)


            ' Sums the amounts of the other two lines. In a single-line If, the statements after
            ' the colon are also conditional, so vNumeros counts only lines that hold a voucher.
            Select Case vLinea
                Case 1
                    If (Not vVale2 Is Nothing) Then vImporte = vImporte + vVale2.Datos.Importe : vNumeros += 1
                    If (Not vVale3 Is Nothing) Then vImporte = vImporte + vVale3.Datos.Importe : vNumeros += 1
                Case 2
                    If (Not vVale1 Is Nothing) Then vImporte = vImporte + vVale1.Datos.Importe : vNumeros += 1
                    If (Not vVale3 Is Nothing) Then vImporte = vImporte + vVale3.Datos.Importe : vNumeros += 1
                Case 3
                    If (Not vVale1 Is Nothing) Then vImporte = vImporte + vVale1.Datos.Importe : vNumeros += 1
                    If (Not vVale2 Is Nothing) Then vImporte = vImporte + vVale2.Datos.Importe : vNumeros += 1
            End Select


            If (((vTProcesoLineas - vNumeros) = 1) AndAlso (vImporteTotalPedido > (vImporte + oVale.Datos.Importe))) Then
                If (vTProcesoLineas = 1) Then
                    vLi = Traducs.Traducs.Traduc(5039)
                Else
                    vLi = Traducs.Traducs.Traduc(5040)
                End If
                zInterCU.MessageBoxOk(vLi, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            End If
            vImporte = vImporte + oVale.Datos.Importe

            ' The difference display is cleared before each evaluation and shown again only for an
            ' accepted excess.
            DifferenceValue.Visible = False
            DifferenceCaption.Visible = False
            DifferenceValue.Value = 0D
            DifferenceValue.VerCeros = False
            Dim OImporteDiferencia As Decimal

            ' A positive value means the vouchers exceed the order. With order 70 and vouchers 30
            ' + 50, the difference is 10 and the checks below apply; a zero or negative difference
            ' skips them.
            OImporteDiferencia = vImporte - vImporteTotalPedido
            vImporteActualVales = 0
            If (OImporteDiferencia > 0) Then
                If (OImporteDiferencia > 0) Then
                    ' An excess is refused outright when vVale.UsoLimitadoParaFinal is set, then
                    ' unless the order is flagged URGENTE, then unless it is flagged REPARTO.
                    If (vVale.UsoLimitadoParaFinal) Then
                        zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(5045) & ControlChars.NewLine & ControlChars.NewLine & Traducs.Traducs.Traduc(5043), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                        Exit Sub
                    Else
                        If (Not (vPedidoPendienteDeMarcarSiEsURGENTE = True)) Then
                            zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(5042) & ControlChars.NewLine & ControlChars.NewLine & Traducs.Traducs.Traduc(5043), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                            Exit Sub
                        Else
                            If (vPedidoPendienteDeMarcarSiEsREPARTO = False) Then
                                zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(5044) & ControlChars.NewLine & ControlChars.NewLine & Traducs.Traducs.Traduc(5043), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                                Exit Sub
                            Else
                                Dim vContinuar As Boolean
                                vContinuar = False
                                ' With automatic answering, zTPV.AceptarPorTPV decides instead of
                                ' a Yes/No question to the operator.
                                If (zTPV.RespuestaAutomatica) Then
                                    vContinuar = zTPV.AceptarPorTPV
                                Else
                                    vContinuar = (zInterCU.MessageBoxQuestion(Traducs.Traducs.Traduc(5045) & ControlChars.NewLine & ControlChars.NewLine & Traducs.Traducs.Traduc(5046), MessageBoxDefaultButton.Button1, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False) = DialogResult.Yes)
                                End If
                                ' A declined excess ends the read with an information message, and
                                ' the voucher is not stored.
                                If (vContinuar = False) Then
                                    zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(5043), MessageBoxIcon.Information, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                                    Exit Sub
                                End If
                                'y continuar
                                vImporteActualVales = OImporteDiferencia
                                DifferenceValue.Value = (OImporteDiferencia)
                                DifferenceCaption.Visible = True
                                DifferenceValue.Visible = True
                            End If

                        End If
                    End If
                End If
            End If

            ' Reached only after all checks pass. The voucher becomes the line's current one,
            ' which the duplicate and sum checks of later reads rely on.
            Select Case vLinea
                Case 1
                    vVale1 = oVale
                    Number1Value.Text = Numero.ToString
                    Terminal1Value.Text = Terminal.ToString

                    ' Status text is message 5041 followed by the voucher amount in currency
                    ' format, drawn with the Early colour pair.
                    LblEstado1.Text = String.Format(Traducs.Traducs.Traduc(5041) & "    {0:C}", vVale1.Datos.Importe)
                    LblEstado1.ForeColor = oColorVale2ConFocoEarly
                    LblEstado1.BackColor = oColorVale1FocoEarly
                    LblEstado1.Visible = True


                Case 2
                    vVale2 = oVale
                    Number2Value.Text = Numero.ToString
                    Terminal2Value.Text = Terminal.ToString

                    Status2Label.Text = String.Format(Traducs.Traducs.Traduc(5041) & "    {0:C}", vVale2.Datos.Importe)
                    Status2Label.ForeColor = oColorVale2ConFocoEarly
                    Status2Label.BackColor = oColorVale1FocoEarly
                    Status2Label.Visible = True

                Case 3
                    vVale3 = oVale
                    Number3Value.Text = Numero.ToString
                    Terminal3Value.Text = Terminal.ToString

                    Status3Label.Text = String.Format(Traducs.Traducs.Traduc(5041) & "    {0:C}", vVale3.Datos.Importe)
                    Status3Label.ForeColor = oColorVale2ConFocoEarly
                    Status3Label.BackColor = oColorVale1FocoEarly
                    Status3Label.Visible = True


            End Select


        End If
    End Sub
End Class
