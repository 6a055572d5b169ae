' Shows and prints a breakdown of 18 rows, each with a description, a unit count and an amount.
' LoadCurrencyBreakdown calls awcc.Leer with "1" and then awcp. It then copies the 18 names and
' multipliers from awcc.aius into the labels and the 1-based arrays, and copies the counts,
' amounts and total from awcg into the numeric controls. UpdateZeroDisplay has to run after those
' values are set, because it decides each control's VerCeros from the value the control holds at
' that moment. PrintBreakdown reads the labels, the numeric controls and the header fields, so the
' printout reflects what is on the form at that moment rather than a fresh read.
Imports CapaUtil
Imports Traducs

Partial Public Class CurrencyBreakdownForm
  ''' <summary>
  ''' Indexed 1 to 18 to match the screen rows. LoadCurrencyBreakdown writes slot n from
  ''' Unidad_Multiplicarn, so the array needs an upper bound of at least 18 before that call. Slot 0
  ''' is never written.
  ''' </summary>
  Dim UnitMultipliers() As Decimal
  ''' <summary>
  ''' Uses the same 1-to-18 layout as UnitMultipliers and holds the same text that is shown in
  ''' DescriptionnLabel.
  ''' </summary>
  Dim CurrencyNames() As String
  Dim SourceObject As Object
  Dim StateFlag As Boolean
  ''' <summary>
  ''' Printed in the slip header as a date only, centered in a 10-character field.
  ''' </summary>
  Dim CountDate As Date
  ''' <summary>
  ''' Printed in the header. It also goes through CDec for the print setup, so it must hold text
  ''' that converts to a number.
  ''' </summary>
  Dim CashRegisterNumber As String
  ''' <summary>
  ''' Appended as-is to a caption line in the printed header.
  ''' </summary>
  Dim OperatorName As String

  ''' <summary>
  ''' When the read fails, shows a message and returns False before touching any control, so the
  ''' form keeps whatever it showed before. On success it fills every row and the total, refreshes
  ''' the zero display and returns True. Callers need to check the result before relying on the
  ''' controls.
  ''' </summary>
  Private Function LoadCurrencyBreakdown() As Boolean
    ' Any result other than True stops the load here, after the message box.
    If awcc.Leer("1") = False Then
      zInterCU.MessageBoxOk(Traduc(11390), zMsgBox.EstiloBasico.Medio, 0, False)
      Return False
    End If

    ' Called only on the success path and before any value is copied out below. New copies should
    ' keep that order.
    awcp()

    ' The description labels also act as row switches for PrintBreakdown. A label that is blank
    ' after trimming drops its row from the printout and from the printed totals.
    Description1Label.Text = awcc.aius.Moneda1
    Description2Label.Text = awcc.aius.Moneda2
    Description3Label.Text = awcc.aius.Moneda3
    Description4Label.Text = awcc.aius.Moneda4
    Description5Label.Text = awcc.aius.Moneda5
    Description6Label.Text = awcc.aius.Moneda6
    Description7Label.Text = awcc.aius.Moneda7
    Description8Label.Text = awcc.aius.Moneda8
    Description9Label.Text = awcc.aius.Moneda9
    Description10Label.Text = awcc.aius.Moneda10
    Description11Label.Text = awcc.aius.Moneda11
    Description12Label.Text = awcc.aius.Moneda12
    Description13Label.Text = awcc.aius.Moneda13
    Description14Label.Text = awcc.aius.Moneda14
    Description15Label.Text = awcc.aius.Moneda15
    Description16Label.Text = awcc.aius.Moneda16
    Description17Label.Text = awcc.aius.Moneda17
    Description18Label.Text = awcc.aius.Moneda18

    ' Index n lines up with DescriptionnLabel and UnitMultipliers(n), so adding a row means
    ' extending all three runs together.
    CurrencyNames(1) = awcc.aius.Moneda1
    CurrencyNames(2) = awcc.aius.Moneda2
    CurrencyNames(3) = awcc.aius.Moneda3
    CurrencyNames(4) = awcc.aius.Moneda4
    CurrencyNames(5) = awcc.aius.Moneda5
    CurrencyNames(6) = awcc.aius.Moneda6
    CurrencyNames(7) = awcc.aius.Moneda7
    CurrencyNames(8) = awcc.aius.Moneda8
    CurrencyNames(9) = awcc.aius.Moneda9
    CurrencyNames(10) = awcc.aius.Moneda10
    CurrencyNames(11) = awcc.aius.Moneda11
    CurrencyNames(12) = awcc.aius.Moneda12
    CurrencyNames(13) = awcc.aius.Moneda13
    CurrencyNames(14) = awcc.aius.Moneda14
    CurrencyNames(15) = awcc.aius.Moneda15
    CurrencyNames(16) = awcc.aius.Moneda16
    CurrencyNames(17) = awcc.aius.Moneda17
    CurrencyNames(18) = awcc.aius.Moneda18

    ' Multipliers are stored only in this array. None of the shown code writes them to a control
    ' or uses them in the amounts.
    UnitMultipliers(1) = awcc.aius.Unidad_Multiplicar1
    UnitMultipliers(2) = awcc.aius.Unidad_Multiplicar2
    UnitMultipliers(3) = awcc.aius.Unidad_Multiplicar3
    UnitMultipliers(4) = awcc.aius.Unidad_Multiplicar4
    UnitMultipliers(5) = awcc.aius.Unidad_Multiplicar5
    UnitMultipliers(6) = awcc.aius.Unidad_Multiplicar6
    UnitMultipliers(7) = awcc.aius.Unidad_Multiplicar7
    UnitMultipliers(8) = awcc.aius.Unidad_Multiplicar8
    UnitMultipliers(9) = awcc.aius.Unidad_Multiplicar9
    UnitMultipliers(10) = awcc.aius.Unidad_Multiplicar10
    UnitMultipliers(11) = awcc.aius.Unidad_Multiplicar11
    UnitMultipliers(12) = awcc.aius.Unidad_Multiplicar12
    UnitMultipliers(13) = awcc.aius.Unidad_Multiplicar13
    UnitMultipliers(14) = awcc.aius.Unidad_Multiplicar14
    UnitMultipliers(15) = awcc.aius.Unidad_Multiplicar15
    UnitMultipliers(16) = awcc.aius.Unidad_Multiplicar16
    UnitMultipliers(17) = awcc.aius.Unidad_Multiplicar17
    UnitMultipliers(18) = awcc.aius.Unidad_Multiplicar18

    ' Counts come from awcg fields yuo through yvf and amounts from yvg through yvx, in sequence.
    ' For example, row 1 gets yuo and yvg, and row 18 gets yvf and yvx. Reordering a row means
    ' shifting both runs.
    Units1Value.Value = awcg.yuo
    Units2Value.Value = awcg.yup
    Units3Value.Value = awcg.yuq
    Units4Value.Value = awcg.yur
    Units5Value.Value = awcg.yus
    Units6Value.Value = awcg.yut
    Units7Value.Value = awcg.yuu
    Units8Value.Value = awcg.yuv
    Units9Value.Value = awcg.yuw
    Units10Value.Value = awcg.yux
    Units11Value.Value = awcg.yuy
    Units12Value.Value = awcg.yuz
    Units13Value.Value = awcg.yva
    Units14Value.Value = awcg.yvb
    Units15Value.Value = awcg.yvc
    Units16Value.Value = awcg.yvd
    Units17Value.Value = awcg.yve
    Units18Value.Value = awcg.yvf
    Amount1Value.Value = awcg.yvg
    Amount2Value.Value = awcg.yvh
    Amount3Value.Value = awcg.yvi
    Amount4Value.Value = awcg.yvj
    Amount5Value.Value = awcg.yvk
    Amount6Value.Value = awcg.yvl
    Amount7Value.Value = awcg.yvm
    Amount8Value.Value = awcg.yvn
    Amount9Value.Value = awcg.yvo
    Amount10Value.Value = awcg.yvp
    Amount11Value.Value = awcg.yvq
    Amount12Value.Value = awcg.yvr
    Amount13Value.Value = awcg.yvs
    Amount14Value.Value = awcg.yvt
    Amount15Value.Value = awcg.yvu
    Amount16Value.Value = awcg.yvv
    Amount17Value.Value = awcg.yvw
    Amount18Value.Value = awcg.yvx

    ' Shows the total exactly as read. It is not recomputed from the 18 amounts here, and
    ' PrintBreakdown sums its own total instead.
    TotalAmountValue.Value = awcg.yvy
    ' Must follow every assignment above, since the zero display is decided from the values just
    ' loaded.
    UpdateZeroDisplay()
    Return True
  End Function

  ''' <summary>
  ''' Sets VerCeros to False on each Amount and Units control whose ValueDecimal is exactly 0, and
  ''' to True on the rest. An amount of 0 and an amount of 0.01 therefore end up with different
  ''' settings. It only reflects the current values, so it must be called again after code changes
  ''' them. TotalAmountValue is not included.
  ''' </summary>
  Private Sub UpdateZeroDisplay()
    If Amount1Value.ValueDecimal = 0 Then
      Amount1Value.VerCeros = False
    Else
      Amount1Value.VerCeros = True
    End If

    If Amount2Value.ValueDecimal = 0 Then
      Amount2Value.VerCeros = False
    Else
      Amount2Value.VerCeros = True
    End If

    If Amount3Value.ValueDecimal = 0 Then
      Amount3Value.VerCeros = False
    Else
      Amount3Value.VerCeros = True
    End If

    If Amount4Value.ValueDecimal = 0 Then
      Amount4Value.VerCeros = False
    Else
      Amount4Value.VerCeros = True
    End If

    If Amount5Value.ValueDecimal = 0 Then
      Amount5Value.VerCeros = False
    Else
      Amount5Value.VerCeros = True
    End If

    If Amount6Value.ValueDecimal = 0 Then
      Amount6Value.VerCeros = False
    Else
      Amount6Value.VerCeros = True
    End If

    If Amount7Value.ValueDecimal = 0 Then
      Amount7Value.VerCeros = False
    Else
      Amount7Value.VerCeros = True
    End If

    If Amount8Value.ValueDecimal = 0 Then
      Amount8Value.VerCeros = False
    Else
      Amount8Value.VerCeros = True
    End If

    If Amount9Value.ValueDecimal = 0 Then
      Amount9Value.VerCeros = False
    Else
      Amount9Value.VerCeros = True
    End If

    If Amount10Value.ValueDecimal = 0 Then
      Amount10Value.VerCeros = False
    Else
      Amount10Value.VerCeros = True
    End If

    If Amount11Value.ValueDecimal = 0 Then
      Amount11Value.VerCeros = False
    Else
      Amount11Value.VerCeros = True
    End If

    If Amount12Value.ValueDecimal = 0 Then
      Amount12Value.VerCeros = False
    Else
      Amount12Value.VerCeros = True
    End If

    If Amount13Value.ValueDecimal = 0 Then
      Amount13Value.VerCeros = False
    Else
      Amount13Value.VerCeros = True
    End If

    If Amount14Value.ValueDecimal = 0 Then
      Amount14Value.VerCeros = False
    Else
      Amount14Value.VerCeros = True
    End If

    If Amount15Value.ValueDecimal = 0 Then
      Amount15Value.VerCeros = False
    Else
      Amount15Value.VerCeros = True
    End If

    If Amount16Value.ValueDecimal = 0 Then
      Amount16Value.VerCeros = False
    Else
      Amount16Value.VerCeros = True
    End If

    If Amount17Value.ValueDecimal = 0 Then
      Amount17Value.VerCeros = False
    Else
      Amount17Value.VerCeros = True
    End If

    If Amount18Value.ValueDecimal = 0 Then
      Amount18Value.VerCeros = False
    Else
      Amount18Value.VerCeros = True
    End If

    ' Units are checked independently of the amounts. For example, a row holding 0 units beside an
    ' amount of 25 ends up with VerCeros False on the units and True on the amount.
    If Units1Value.ValueDecimal = 0 Then
      Units1Value.VerCeros = False
    Else
      Units1Value.VerCeros = True
    End If

    If Units2Value.ValueDecimal = 0 Then
      Units2Value.VerCeros = False
    Else
      Units2Value.VerCeros = True
    End If

    If Units3Value.ValueDecimal = 0 Then
      Units3Value.VerCeros = False
    Else
      Units3Value.VerCeros = True
    End If

    If Units4Value.ValueDecimal = 0 Then
      Units4Value.VerCeros = False
    Else
      Units4Value.VerCeros = True
    End If

    If Units5Value.ValueDecimal = 0 Then
      Units5Value.VerCeros = False
    Else
      Units5Value.VerCeros = True
    End If

    If Units6Value.ValueDecimal = 0 Then
      Units6Value.VerCeros = False
    Else
      Units6Value.VerCeros = True
    End If

    If Units7Value.ValueDecimal = 0 Then
      Units7Value.VerCeros = False
    Else
      Units7Value.VerCeros = True
    End If

    If Units8Value.ValueDecimal = 0 Then
      Units8Value.VerCeros = False
    Else
      Units8Value.VerCeros = True
    End If

    If Units9Value.ValueDecimal = 0 Then
      Units9Value.VerCeros = False
    Else
      Units9Value.VerCeros = True
    End If

    If Units10Value.ValueDecimal = 0 Then
      Units10Value.VerCeros = False
    Else
      Units10Value.VerCeros = True
    End If

    If Units11Value.ValueDecimal = 0 Then
      Units11Value.VerCeros = False
    Else
      Units11Value.VerCeros = True
    End If

    If Units12Value.ValueDecimal = 0 Then
      Units12Value.VerCeros = False
    Else
      Units12Value.VerCeros = True
    End If

    If Units13Value.ValueDecimal = 0 Then
      Units13Value.VerCeros = False
    Else
      Units13Value.VerCeros = True
    End If

    If Units14Value.ValueDecimal = 0 Then
      Units14Value.VerCeros = False
    Else
      Units14Value.VerCeros = True
    End If

    If Units15Value.ValueDecimal = 0 Then
      Units15Value.VerCeros = False
    Else
      Units15Value.VerCeros = True
    End If

    If Units16Value.ValueDecimal = 0 Then
      Units16Value.VerCeros = False
    Else
      Units16Value.VerCeros = True
    End If

    If Units17Value.ValueDecimal = 0 Then
      Units17Value.VerCeros = False
    Else
      Units17Value.VerCeros = True
    End If

    If Units18Value.ValueDecimal = 0 Then
      Units18Value.VerCeros = False
    Else
      Units18Value.VerCeros = True
    End If

  End Sub

  ''' <summary>
  ''' Prints the breakdown as a 40-column text slip: a title, a header, column titles, one line per
  ''' row with a non-blank description, totals and a centered closing line. It has the shape of an
  ''' event handler, and neither argument is read.
  ''' </summary>
  Private Sub PrintBreakdown(sender As Object, e As System.EventArgs)
    ' The print setup runs before the confirmation prompt, so it happens even when the user
    ' answers No. CDec throws here if CashRegisterNumber does not convert to a number.
    ParameterListing.ConfigurarImpresion(CDec(CashRegisterNumber), False, 0, 0, 0, ParameterListing.PrintMode.Normal)
    Dim listing As New ParameterListing
    ' Button2 is the default button, so accepting the prompt without choosing answers No and
    ' returns before anything is written to the printer.
    If zInterCU.MessageBoxBDP(Traduc(11392), zClsTraducConfig.KdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False) = DialogResult.No Then Return
    Dim tex As String
    Dim totalUnits As Decimal = 0
    Dim totalAmount As Decimal = 0
    ' The target printer comes from the listing's ImpresoraListados setting, resolved through
    ' PrintSettings.DatosImpresora.
    Dim printer As New zClsImpresionGeneral(PrintSettings.DatosImpresora(listing.ImpresoraListados))
    ' lineWidth sets the separator length and the centering width of the closing line. The row
    ' columns are fixed separately at 21, 5 and 12 characters, which add up to the same 40 once
    ' the two spaces between them are counted.
    Dim lineWidth As Integer = 40
    Dim separator As String
    separator = New String("-"c, lineWidth)

    ' All output below goes between this call and FinalizarDocumento at the end.
    printer.IniciarDocumento()

    printer.EscribirTexto(Traduc(11386))

    ' The caption text comes first, and the date, already padded to 10 characters, is appended
    ' directly after it.
    printer.EscribirTexto(Traduc(7033) + zFormatStr.sFecha(CountDate, zFormatStr.TipoFecha.SoloFecha, Nothing, 10, zFormatStr.TipoAlineado.Centro))

    printer.EscribirTexto(Traduc(11393) + CashRegisterNumber)
    printer.EscribirTexto(Traduc(11395) + OperatorName)

    printer.EscribirTexto(separator)

    ' Column titles: the description title is padded left in 21 characters and the amount title is
    ' right-aligned in 12. The units title in between is not padded, so its length decides where
    ' the amount title lands relative to the row amounts.
    tex = zFormatStr.sString(Traduc(5486), 21, zFormatStr.TipoAlineado.Izquierda)
    tex = tex + " " + Traduc(3529) + " " + zFormatStr.sString(Traduc(3370), 12, zFormatStr.TipoAlineado.Derecha)
    printer.EscribirTexto(tex)

    printer.EscribirTexto(separator)

    ' The 18 blocks below share one pattern. A row is skipped when its label is blank after
    ' trimming. Otherwise the description is formatted left in 21 characters, the units right in 5
    ' with -1 as the decimals argument, and the amount right in 12 with 2 decimals, and the raw
    ' values are added to the totals. For example, 4 units and an amount of 200 add 4 and 200 to
    ' the totals and print one 40-character line.
    Dim descText, unitsText, amountText As String
    ' The test uses the label text, not the values, so a row with a description but zero units and
    ' amount is still printed.
    If Description1Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description1Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units1Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      amountText = zFormatStr.sDecimal(Amount1Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units1Value.ValueDecimal
      totalAmount += Amount1Value.ValueDecimal
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description2Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description2Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units2Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      amountText = zFormatStr.sDecimal(Amount2Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units2Value.ValueDecimal
      totalAmount += Amount2Value.ValueDecimal
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description3Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description3Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units3Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      amountText = zFormatStr.sDecimal(Amount3Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units3Value.ValueDecimal
      totalAmount += Amount3Value.ValueDecimal
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description4Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description4Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units4Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      amountText = zFormatStr.sDecimal(Amount4Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units4Value.ValueDecimal
      totalAmount += Amount4Value.ValueDecimal
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description5Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description5Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units5Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      ' From row 5 onward the totals are added before the amount is formatted. This order changes
      ' nothing, because neither step alters the other's inputs.
      totalUnits += Units5Value.ValueDecimal
      totalAmount += Amount5Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount5Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description6Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description6Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units6Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units6Value.ValueDecimal
      totalAmount += Amount6Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount6Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description7Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description7Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units7Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units7Value.ValueDecimal
      totalAmount += Amount7Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount7Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description8Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description8Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units8Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units8Value.ValueDecimal
      totalAmount += Amount8Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount8Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If


    If Description9Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description9Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units9Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units9Value.ValueDecimal
      totalAmount += Amount9Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount9Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description10Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description10Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units10Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units10Value.ValueDecimal
      totalAmount += Amount10Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount10Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description11Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description11Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units11Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units11Value.ValueDecimal
      totalAmount += Amount11Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount11Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description12Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description12Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units12Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units12Value.ValueDecimal
      totalAmount += Amount12Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount12Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description13Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description13Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units13Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units13Value.ValueDecimal
      totalAmount += Amount13Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount13Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description14Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description14Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units14Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units14Value.ValueDecimal
      totalAmount += Amount14Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount14Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description15Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description15Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units15Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units15Value.ValueDecimal
      totalAmount += Amount15Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount15Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description16Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description16Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units16Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units16Value.ValueDecimal
      totalAmount += Amount16Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount16Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description17Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description17Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units17Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units17Value.ValueDecimal
      totalAmount += Amount17Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount17Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    If Description18Label.Text.Trim <> "" Then
      descText = zFormatStr.sString(Description18Label.Text.Trim, 21, zFormatStr.TipoAlineado.Izquierda)
      unitsText = zFormatStr.sDecimal(Units18Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, -1, False, False, 5, zFormatStr.TipoAlineado.Derecha)
      totalUnits += Units18Value.ValueDecimal
      totalAmount += Amount18Value.ValueDecimal
      amountText = zFormatStr.sDecimal(Amount18Value.ValueDecimal, zFormatStr.TipoDecimales.Basico, 2, False, False, 12, zFormatStr.TipoAlineado.Derecha)
      tex = descText + " " + unitsText + " " + amountText
      printer.EscribirTexto(tex)
    End If

    ' Closes the row section with the same 40-dash line used above the rows.
    printer.EscribirTexto(separator)

    ' The totals use a 15-character field and True as the fourth argument, unlike the rows. They
    ' sum only the printed rows, so a row with a blank description but a nonzero amount is left
    ' out, and the printed total can differ from TotalAmountValue.
    Dim totalUnitsText As String = zFormatStr.sDecimal(totalUnits, zFormatStr.TipoDecimales.Basico, -1, True, False, 15, zFormatStr.TipoAlineado.Derecha)
    Dim totalAmountText As String = zFormatStr.sDecimal(totalAmount, zFormatStr.TipoDecimales.Basico, 2, True, False, 15, zFormatStr.TipoAlineado.Derecha)

    ' Each total is appended straight after its caption, with the 15-character padding providing
    ' the spacing.
    printer.EscribirTexto(Traduc(11396) + totalUnitsText)
    printer.EscribirTexto(Traduc(11397) + totalAmountText)
    ' The three empty lines leave space between the totals and the closing line.
    printer.EscribirTexto("")
    printer.EscribirTexto("")
    printer.EscribirTexto("")

    ' The closing caption is centered across the full lineWidth of 40.
    tex = zFormatStr.sString(Traduc(11398), lineWidth, zFormatStr.TipoAlineado.Centro)
    printer.EscribirTexto(tex)
    ' Ends the document opened by IniciarDocumento. Nothing is written after this call.
    printer.FinalizarDocumento(10)
  End Sub

End Class
