' Prints a fixed-width, 56-character text summary through a CapaUtil.zClsImpresionGeneral printer
' created from the company row. The first section, printed only after the user confirms, lists p
' rows from the RowLabels, RowDates, RowAmounts and RowTaxes arrays and adds up the amount and tax
' columns. A second confirmation adds a section for every header row in DocumentData. After that,
' the document is finished. The red ForeColor on ButtonClose chooses between two layouts: one
' shows each document's outstanding amount, the other shows its payment status and a tax breakdown
' grouped by rate.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports CapaUtil.zFormatStr
Imports CapaUtil.zInterCU
Imports FormsBasicos.zClsListasBasicos

Imports CapaDatos.CDocumentos
Imports CapaDatos.zClsTickets
Imports CapaDatos.CProcesos
Imports CapaDatos.zClsPedidos

Imports CapaDatos.DsDocumentos
Imports CapaDatos.DsProcesos

Imports CapaDatos
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports System.Drawing
Imports CapaRecursos
Imports CapaUtil
Imports CapaUtil.zClsTraducConfig
Imports CapaUtil.zMsgBox
Imports Traducs.Traducs

Partial Public Class DocumentPrintForm
    Inherits CapaUtil.FormBaseVisualConPie


    ''' <summary>
    ''' If p is zero, nothing is printed and no prompt appears. The value r is printed only in the
    ''' header, and p sets how many summary rows are read.
    ''' </summary>
    Private Sub PrintSummary(p As Integer, r As Decimal)
        If p <> 0 Then
            If MessageBoxRENVEREL(Traduc(4258), KdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2, EstiloBasico.Normal, 0, False) _
        = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            ' One printer object receives every line written below, from IniciarDocumento through
            ' FinalizarDocumento.
            Dim CrCabecera As New CapaUtil.zClsImpresionGeneral(ConversorFilas.ObtenerFila(Empresa.Fila))
            Dim x As Integer
#Region "Cabeceras"

            Dim part1 As String
            Dim part2 As String
            Dim part3 As String
            Dim part4 As String
            Dim fi As Decimal
            Dim fi2 As Decimal

            Dim rayitas As String

            ' Every rule line and centred heading uses this 56-character width.
            x = 56

            rayitas = New String("-"c, x)
            CrCabecera.IniciarDocumento()

            CrCabecera.EscribirTexto(sString(Empresa.Direccion.Trim, x, TipoAlineado.Centro))
            CrCabecera.EscribirTexto(sString(Empresa.Telefono.Trim, x, TipoAlineado.Centro))
            CrCabecera.EscribirTexto(sString(Empresa.Fax.Trim, x, TipoAlineado.Centro))
            CrCabecera.EscribirTexto(sString(Empresa.NIF.Trim, x, TipoAlineado.Centro))

            CrCabecera.EscribirTexto(" ")

            ' The count label gets x - 16 = 40 columns after its caption.
            CrCabecera.EscribirTexto(Traduc(4261) & sString(LabelCount.Text.Trim, x - 16, TipoAlineado.Izquierda))
            CrCabecera.EscribirTexto(Traduc(4262) & sFecha(_documentDate, TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda))
            CrCabecera.EscribirTexto(Traduc(4263) & sDecimal(r, TipoDecimales.Basico, 2, True, False, 15, TipoAlineado.Izquierda))


            CrCabecera.EscribirTexto(Traduc(4264))
            CrCabecera.EscribirTexto(rayitas)

            ' The columns are 18, 10, 7 and 7 characters wide. With three single-space separators,
            ' each header and data row is 45 characters wide, inside the 56-character rule.
            part1 = sString(Traduc(4265), 18, TipoAlineado.Izquierda)
            part2 = sString(Traduc(3369), 10, TipoAlineado.Izquierda)
            part3 = sString(Traduc(3370), 7, TipoAlineado.Derecha)
            part4 = sString(Traduc(4266), 7, TipoAlineado.Derecha)
            CrCabecera.EscribirTexto(part1 & " " & part2 & " " & part3 & " " & part4)
            CrCabecera.EscribirTexto(rayitas)

            Dim i As Integer = 0

#End Region

            ' The arrays are read from index 1 up to p, so index 0 is never printed here. The
            ' running sums fi and fi2 start at the Decimal default of zero.
            For i = 1 To p

                part1 = sString(RowLabels(i), 18, TipoAlineado.Izquierda)
                part2 = sFecha(RowDates(i), TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda)
                part3 = sDecimal(RowAmounts(i), TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)
                part4 = sDecimal(RowTaxes(i), TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)
                CrCabecera.EscribirTexto(part1 & " " & part2 & " " & part3 & " " & part4)

                fi = fi + RowAmounts(i)
                fi2 = fi2 + RowTaxes(i)

            Next

            CrCabecera.EscribirTexto(rayitas)
            ' The totals line is 19 + 10 + 1 + 10 = 40 characters, so the two sums sit roughly
            ' under the amount and tax columns.
            part1 = sString(Traduc(4267), 19, TipoAlineado.Izquierda)
            part2 = sDecimal(fi, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
            part3 = sDecimal(fi2, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
            CrCabecera.EscribirTexto(part1 & part2 & " " & part3)
            CrCabecera.EscribirTexto(rayitas)

            ' The document section is written only if the user answers Yes here. If the answer is
            ' No, the code goes straight to FinalizarDocumento, so the summary still prints.
            If MessageBoxRENVEREL(Traduc(4268), KdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2, EstiloBasico.Normal, 0, False) _
 = Windows.Forms.DialogResult.Yes Then
                SelectDocumentType("P")
                Dim EsPedido As Boolean

                CrCabecera.EscribirTexto(" ")
                CrCabecera.EscribirTexto(" ")
                CrCabecera.EscribirTexto(" ")
                CrCabecera.EscribirTexto(" ")

                ' The layout is chosen from the button colour, which is read after
                ' SelectDocumentType("P") has run. Red selects the outstanding-amount layout, and
                ' any other colour selects the status-and-tax layout.
                If ButtonClose.ForeColor = Color.Red Then
                    EsPedido = True
                Else
                    EsPedido = False
                End If

                If EsPedido Then
                    CrCabecera.EscribirTexto(Traduc(4269))
                    CrCabecera.EscribirTexto(Traduc(3800) & sString(LabelCount.Text.Trim, x - 10, TipoAlineado.Izquierda))

                    CrCabecera.EscribirTexto(Traduc(4270) & LabelTitle.Text.Trim)

                End If

                If EsPedido = False Then
                    CrCabecera.EscribirTexto(Traduc(4271))
                    CrCabecera.EscribirTexto(Traduc(3800) & sString(LabelCount.Text.Trim, x - 10, TipoAlineado.Izquierda))

                    CrCabecera.EscribirTexto(Traduc(4272) & sFecha(ChartFormat.ValueDateTime(), TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda))
                    CrCabecera.EscribirTexto(Traduc(4273) & sFecha(PercentFormat.ValueDateTime(), TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda))

                    CrCabecera.EscribirTexto(Traduc(4270) & LabelTitle.Text.Trim)

                End If


                CrCabecera.EscribirTexto(rayitas)
                part1 = sString(Traduc(3369), 10, TipoAlineado.Izquierda)
                part2 = sString(Traduc(3370), 7, TipoAlineado.Derecha)
                part3 = ""
                If EsPedido Then
                    part3 = sString(Traduc(4274), 7, TipoAlineado.Derecha)
                End If
                If EsPedido = False Then
                    part3 = sString(Traduc(4275), 7, TipoAlineado.Derecha)
                End If

                Dim part11 As String
                part11 = sString(Traduc(4265), 18, TipoAlineado.Izquierda)

                CrCabecera.EscribirTexto(part11 & " " & part1 & " " & part2 & " " & part3)

                CrCabecera.EscribirTexto(rayitas)

                Dim Part1A As String = ""
                Dim Part2A As String = ""
                Dim Part3A As String = ""

                Dim Part4A As String = ""

                Dim Todos As Decimal = 0

                Dim Debemos As Decimal = 0
                Dim Pagado As Decimal = 0

                Dim Estado As String = ""
                Dim j As Integer

                ' These are 100 buckets, indexed 0 to 99. Each header's tax rate is used directly
                ' as the index, so all bases and taxes that share a rate are summed in one slot.
                Dim Porcentajes(99) As Decimal
                Dim ImporteBase(99) As Decimal
                Dim ImporteImpuesto(99) As Decimal

                Dim CabeceraDoc As Documentos_CabeceraRow
                Dim PagoDoc As Documentos_PagosRow
                Dim TotalPagos As Decimal

                Dim DocsC() As DataRow

                ' Select() with no filter expression returns every header row in the table.
                DocsC = DocumentData.Documentos_Cabecera.Select()

                For Each CabeceraDoc In DocsC

                    ' Each header has up to five rate/base/tax triples. Only triples with a
                    ' non-zero base are added to the buckets.
                    If CabeceraDoc.Base1 <> 0 Then
                        Porcentajes(CabeceraDoc.IVA1) = CabeceraDoc.IVA1
                        ImporteBase(CabeceraDoc.IVA1) += CabeceraDoc.Base1
                        ImporteImpuesto(CabeceraDoc.IVA1) += CabeceraDoc.Importe_IVA1
                    End If

                    If CabeceraDoc.Base2 <> 0 Then
                        Porcentajes(CabeceraDoc.IVA2) = CabeceraDoc.IVA2
                        ImporteBase(CabeceraDoc.IVA2) += CabeceraDoc.Base2
                        ImporteImpuesto(CabeceraDoc.IVA2) += CabeceraDoc.Importe_IVA2
                    End If

                    If CabeceraDoc.Base3 <> 0 Then
                        Porcentajes(CabeceraDoc.IVA3) = CabeceraDoc.IVA3
                        ImporteBase(CabeceraDoc.IVA3) += CabeceraDoc.Base3
                        ImporteImpuesto(CabeceraDoc.IVA3) += CabeceraDoc.Importe_IVA3
                    End If

                    If CabeceraDoc.Base4 <> 0 Then
                        Porcentajes(CabeceraDoc.IVA4) = CabeceraDoc.IVA4
                        ImporteBase(CabeceraDoc.IVA4) += CabeceraDoc.Base4
                        ImporteImpuesto(CabeceraDoc.IVA4) += CabeceraDoc.Importe_IVA4
                    End If

                    If CabeceraDoc.Base5 <> 0 Then
                        Porcentajes(CabeceraDoc.IVA5) = CabeceraDoc.IVA5
                        ImporteBase(CabeceraDoc.IVA5) += CabeceraDoc.Base5
                        ImporteImpuesto(CabeceraDoc.IVA5) += CabeceraDoc.Importe_IVA5
                    End If

                    Part1A = sString(CabeceraDoc.Numero_Documento, 18, TipoAlineado.Izquierda)
                    Part2A = sFecha(CabeceraDoc.Fecha, TipoFecha.SoloFecha, Nothing, 10, TipoAlineado.Izquierda)
                    Part4A = sDecimal(CabeceraDoc.Total_Con_Propina, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)

                    Pagado = 0

                    Dim PagosDoc() As DataRow

                    ' The payments for this header are found by matching Serie, quoted through
                    ' zSQL.Cadena, and Numero, left unquoted as a number. Pagado is reset just
                    ' above, so each document sums only its own payments.
                    PagosDoc = DocumentData.Documentos_Pagos.Select("Serie = " & CapaUtil.zSQL.Cadena(CabeceraDoc.Serie) & " AND Numero = " & CabeceraDoc.Numero)

                    For j = 0 To PagosDoc.Length - 1

                        PagoDoc = PagosDoc(j)

                        Pagado += PagoDoc.Importe_Pago

                    Next

                    ' These three tests cover every case, so Estado is always set for the current
                    ' document. For example, with a total of 50: paid 20 gives "P", paid 50 gives
                    ' "S", and nothing paid gives "N". Overpaying, such as paying 60, also gives
                    ' "P".
                    If CabeceraDoc.Total_Con_Propina <> Pagado And Pagado <> 0 Then Estado = "P"
                    If Pagado = 0 Then Estado = "N"
                    If CabeceraDoc.Total_Con_Propina = Pagado And Pagado <> 0 Then Estado = "S"

                    Estado = sString(Estado, 7, TipoAlineado.Derecha)

                    ' The outstanding amount can be negative. Continuing the example, a total of
                    ' 50 with 60 paid gives -10.
                    Debemos = CabeceraDoc.Total_Con_Propina - Pagado

                    Part3A = sDecimal(Debemos, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)

                    Todos = Todos + CabeceraDoc.Total_Con_Propina

                    ' Despite its name, TotalPagos accumulates the outstanding amounts, not the
                    ' payments. It is printed as the second total in the red-button layout.
                    TotalPagos = TotalPagos + Debemos

                    ' Both layouts share the number, date and total columns. Only the last column
                    ' differs: the outstanding amount in one, the status letter in the other.
                    If EsPedido Then
                        CrCabecera.EscribirTexto(Part1A & " " & Part2A & " " & Part4A & " " & Part3A)
                    End If


                    If EsPedido = False Then
                        CrCabecera.EscribirTexto(Part1A & " " & Part2A & " " & Part4A & " " & Estado)
                    End If
                Next

                CrCabecera.EscribirTexto(rayitas)

                If EsPedido Then
                    ' This totals line is 19 + 10 + 11 = 40 characters, with document totals first
                    ' and outstanding amounts second.
                    part1 = sString(Traduc(1384), 19, TipoAlineado.Izquierda)
                    part2 = sDecimal(Todos, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                    part3 = sDecimal(TotalPagos, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
                    CrCabecera.EscribirTexto(part1 & part2 & part3)

                End If

                If EsPedido = False Then
                    ' The caption row for the tax breakdown uses the short tax name from
                    ' AppState.GeneralParams in both the rate and the amount headings.
                    part1 = sString(Traduc(4068), 11, TipoAlineado.Izquierda)
                    part2 = sString("%" & AppState.GeneralParams.Nombre_Impuesto_Corto, 8, TipoAlineado.Derecha)
                    part3 = sString(Traduc(1072) & " " & AppState.GeneralParams.Nombre_Impuesto_Corto, 11, TipoAlineado.Derecha)

                    CrCabecera.EscribirTexto(part1 & part2 & "          " & part3)

                    ' The counter i is reused to walk all 100 buckets. Do…Loop Until i = 100
                    ' visits indexes 0 through 99 exactly once, and buckets whose base is zero are
                    ' skipped.
                    i = 0

                    Do

                        If ImporteBase(i) <> 0 Then
                            part1 = sDecimal(ImporteBase(i), TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Izquierda)
                            part2 = sDecimal(Porcentajes(i), TipoDecimales.Basico, 2, True, False, 6, TipoAlineado.Derecha)
                            part3 = sDecimal(ImporteImpuesto(i), TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
                            ' Each breakdown line has the base (11 characters), the rate (6
                            ' characters) followed by "%", and the tax amount (11 characters),
                            ' separated by fixed padding.
                            CrCabecera.EscribirTexto(part1 & " " & part2 & "%          " & part3)
                        End If
                        i = i + 1
                    Loop Until i = 100

                    CrCabecera.EscribirTexto(rayitas)

                    ' This final line shows the sum of Total_Con_Propina over all headers, padded
                    ' to 22 + 10 characters.
                    part1 = sString(Traduc(3777), 22, TipoAlineado.Izquierda)
                    part2 = sDecimal(Todos, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)
                    CrCabecera.EscribirTexto(part1 & part2)
                End If
                CrCabecera.EscribirTexto(rayitas)
                CrCabecera.EscribirTexto(sString(Traduc(5900), x, TipoAlineado.Centro))

            End If
            ' FinalizarDocumento runs once the first prompt has been accepted, whatever the answer
            ' to the second prompt.
            CrCabecera.FinalizarDocumento(10)

        End If


    End Sub

End Class
