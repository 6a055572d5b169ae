' Collects the parameters for one of several reports in a single reusable dialog. ShowForMode
' takes a numeric mode from 1 to 14, shows only the panel that mode needs and sets that panel's
' labels and default ranges. It then displays the form and copies the form-level fields back into
' its ByRef arguments. AcceptButton_Click reads the stored mode, validates only the controls that
' mode uses, and writes the results into those same fields before closing. The two methods
' communicate only through the private fields, so the acceptance logic must store every value that
' ShowForMode later returns.
Option Strict Off
Imports CapaUtil
Imports Traducs.Traducs
Public Class ReportParametersForm
#Region "Declaraciones"
    ''' <summary>
    ''' Returned through the cancelar argument; AcceptButton_Click sets it to False only after the
    ''' values for the current mode pass validation.
    ''' </summary>
    Dim bCancelar As Boolean
    ''' <summary>
    ''' Generic lower and upper integer bounds returned as IniPeriodoTPV and FinPeriodoTPV;
    ''' depending on the mode they come from the employee, rep or shift/employee fields.
    ''' </summary>
    Dim g_IniPeriodoTPV, g_FinPeriodoTPV As Integer
    Dim g_Dato As Object
    Dim g_PrecioIni As Integer
    Dim g_PrecioFin As Integer
    ''' <summary>
    ''' Holds the structured criteria for modes 5, 11, 13 and 14; ShowForMode copies it field by
    ''' field into Criterios after the form is shown.
    ''' </summary>
    Dim r_zEUsuarioCriteries As ReportCatalog.ReportTotals
    ''' <summary>
    ''' Stores the mode passed to ShowForMode so AcceptButton_Click can pick the matching validation
    ''' block.
    ''' </summary>
    Dim g_tipo_analisicoste As Decimal
    ''' <summary>
    ''' Amount range for modes 9 and 10, taken from TerminalValue and DateValue and returned as
    ''' Importe and Peso.
    ''' </summary>
    Dim g_Importe, g_Peso As Decimal
#End Region

    ''' <summary>
    ''' Every optional panel is hidden first, then at most one mode block below shows what it needs;
    ''' a mode value not listed, such as 0, leaves every optional panel hidden.
    ''' </summary>
    Public Sub ShowForMode(ByVal TipoParamForm As Decimal, ByRef cancelar As Boolean, ByRef IniPeriodoTPV As Integer, ByRef FinPeriodoTPV As Integer, ByRef Importe As Decimal, ByRef Peso As Decimal, ByRef PrecioIni As Integer, ByRef PrecioFin As Integer, ByRef Criterios As ReportCatalog.ReportTotals)

#Region "Visibilidad por defecto de Paneles"

        DocumentsPanel.Visible = False ' Documento
        CancelationPanel.Visible = False ' Anulados
        WaiterPanel.Visible = False ' Relacion empleados

        EmployeePanel.Visible = False
        SendModePanel.Visible = False
        OptionsPanel.Visible = False
        SeriesPanel.Visible = False
#End Region

#Region " Inicializacion de Variables"

        ' The price, criteria, amount and weight fields are reset so values from an earlier call
        ' are not returned for a mode that never sets them.
        g_PrecioIni = 0
        g_PrecioFin = 0
        r_zEUsuarioCriteries = Nothing
        ' Modes are compared with separate If blocks rather than ElseIf, but the values are
        ' distinct, so only one block runs per call.
        g_tipo_analisicoste = TipoParamForm
        RepPanel.Visible = False
        g_Importe = 0
        g_Peso = 0

#End Region

#Region "Tipo de Informe"

        ' Modes 1, 8 and 12 share the employee start/end panel and differ only in label texts and
        ' default bounds.
        If TipoParamForm = 1 Then
            EmployeeStartValue.Value = 0
            EmployeeEndValue.Value = 999999
            EmployeePanel.Visible = True
            EmployeeStartLabel.Text = Traduc(9775).ToUpper
            EmployeeEndLabel.Text = Traduc(9776).ToUpper
        End If
        If TipoParamForm = 8 Then
            EmployeeStartValue.Value = 0
            EmployeeEndValue.Value = 999999
            EmployeePanel.Visible = True
            EmployeeStartLabel.Text = Traduc(772)
            EmployeeEndLabel.Text = Traduc(771)
        End If

        ' Mode 2 fixes the upper bound at 999999 and hides it, so the user enters only a start
        ' value and the range runs from that start to 999999.
        If TipoParamForm = 2 Then
            EmployeeEndValue.Value = 999999
            EmployeeEndLabel.Visible = False
            EmployeeEndValue.Visible = False
            EmployeeEndSearchButton.Visible = False
            EmployeeStartLabel.Text = Traduc(1374)
            EmployeePanel.Visible = True
        End If
        ' Modes 3 and 4 hide the Accept button and the calculator and show a fixed-position panel
        ' instead of input fields.
        If TipoParamForm = 3 Then
            EmployeeStartValue.Value = 0
            EmployeeEndValue.Value = 999999
            DocumentsPanel.Visible = True
            AcceptButton.Visible = False
            Calculator.Visible = False
            ' The form shrinks by the calculator's width plus its left offset; for example, a
            ' width of 600 with a calculator 200 wide at X 20 becomes 380.
            Me.Width = Me.Width - Calculator.Width - Calculator.Location.X
            ' Centres the cancel button horizontally: with a form width of 380 and a button width
            ' of 100 its X becomes 140.
            CancelButton.Location = New Point(CInt(Me.Width / 2 - CancelButton.Width / 2), CancelButton.Location.Y)
            DocumentsPanel.Location = New Point(5, 5)
        End If
        If TipoParamForm = 4 Then
            EmployeeStartValue.Value = 0
            EmployeeEndValue.Value = 999999
            CancelationPanel.Visible = True
            AcceptButton.Visible = False
            Calculator.Visible = False
            Me.Width = Me.Width - Calculator.Width - Calculator.Location.X
            CancelButton.Location = New Point(CInt(Me.Width / 2 - CancelButton.Width / 2), CancelButton.Location.Y)
            CancelationPanel.Location = New Point(5, 5)
        End If
        ' Mode 5 reuses the waiter panel for terminal, date, shift and employee inputs, which
        ' AcceptButton_Click validates individually.
        If TipoParamForm = 5 Then
            WaiterPanel.Visible = True
            EmployeePanel.Visible = False
            EmployeeStartValue.Value = 0
            EmployeeEndValue.Value = 999999
        End If

        If TipoParamForm = 6 Then
            RepPanel.Visible = True
        End If
        If TipoParamForm = 7 Then
            RepPanel.Visible = True
            RepOneLabel.Text = Traduc(2425)
            RepTwoLabel.Text = Traduc(2424)
        End If

        ' Modes 9 and 10 reuse the same four waiter-panel fields as two ranges, the first pair as
        ' a decimal range and the second as an integer range. Only the shift and employee captions
        ' differ between the two modes.
        If TipoParamForm = 9 Then
            WaiterPanel.Visible = True
            TerminalLabel.Visible = True
            DateLabel.Visible = True
            ShiftLabel.Visible = True
            EmployeeLabel.Visible = True
            TerminalLabel.Text = Traduc(653)
            DateLabel.Text = Traduc(652)
            ShiftLabel.Text = Traduc(1400)
            EmployeeLabel.Text = Traduc(1399)
            TerminalValue.Visible = True
            DateValue.Visible = True
            ShiftValue.Visible = True
            EmployeeValue.Visible = True
        End If
        If TipoParamForm = 10 Then
            WaiterPanel.Visible = True
            TerminalLabel.Visible = True
            DateLabel.Visible = True
            ShiftLabel.Visible = True
            EmployeeLabel.Visible = True
            TerminalLabel.Text = Traduc(653)
            DateLabel.Text = Traduc(652)
            ShiftLabel.Text = Traduc(10816)
            EmployeeLabel.Text = Traduc(10817)
            TerminalValue.Visible = True
            DateValue.Visible = True
            ShiftValue.Visible = True
            EmployeeValue.Visible = True
        End If
        If TipoParamForm = 11 Then
            SendModePanel.Visible = True
            HelpButton.Visible = True
        End If
        ' Mode 12 uses a narrower default range of 1 to 999, and its validation in
        ' AcceptButton_Click allows a 0-to-0 range.
        If TipoParamForm = 12 Then
            EmployeeStartValue.Value = 1
            EmployeeEndValue.Value = 999
            EmployeePanel.Visible = True
            EmployeeStartLabel.Text = Traduc(1708)
            EmployeeEndLabel.Text = Traduc(1707)
        End If


        ' Mode 13 shows option checkboxes; when any of the three package features is enabled, the
        ' two-for-one and VIP options are hidden because their values are later forced to False.
        If TipoParamForm = 13 Then
            OptionsPanel.Visible = True
            If AppConfiguration.IsManagedPackageEnabled() OrElse AppConfiguration.IsLastMinutePackageEnabled() OrElse AppConfiguration.IsPackageFeatureEnabled() Then
                TwoForOneLinesCheck.Visible = False
                VipLinesCheck.Visible = False
            End If
            Calculator.Visible = False
            Me.Width = Me.Width - Calculator.Width - Calculator.Location.X
            OptionsPanel.Location = New Point(5, 5)
        End If

        ' Mode 14 starts with an empty series text, which acceptance rejects, so the user must
        ' type one.
        If TipoParamForm = 14 Then
            SeriesValue.Text = ""
            SeriesPanel.Visible = True
        End If

#End Region

        ' With only one terminal installed, every terminal field is preset to the default terminal
        ' so the user does not have to type it.
        If AppConfiguration.IsSingleTerminalInstallation() Then
            TerminalValue.Value = zClsAplicacion.TerminalPorDefecto
            StartTerminalValue.Value = zClsAplicacion.TerminalPorDefecto
            TerminalEndValue.Value = zClsAplicacion.TerminalPorDefecto
        End If

        ' The output assignments that follow read the fields AcceptButton_Click fills while the
        ' form is open.
        zInterCU.MostrarFormulario(Me, Nothing)

        cancelar = bCancelar
        IniPeriodoTPV = g_IniPeriodoTPV
        FinPeriodoTPV = g_FinPeriodoTPV
        PrecioIni = g_PrecioIni
        PrecioFin = g_PrecioFin

        ' Only the listed members are copied; Criterios keeps its own values for anything else.
        Criterios.OpeningTotal = r_zEUsuarioCriteries.OpeningTotal
        Criterios.ClosingTotal = r_zEUsuarioCriteries.ClosingTotal
        Criterios.OpeningDate = r_zEUsuarioCriteries.OpeningDate
        Criterios.ClosingDate = r_zEUsuarioCriteries.ClosingDate
        Criterios.OpeningDescription = r_zEUsuarioCriteries.OpeningDescription
        Criterios.OpeningBalance = r_zEUsuarioCriteries.OpeningBalance
        Criterios.IsVisible = r_zEUsuarioCriteries.IsVisible
        Criterios.IsSelected = r_zEUsuarioCriteries.IsSelected
        Criterios.IsClosed = r_zEUsuarioCriteries.IsClosed
        Criterios.Notes = r_zEUsuarioCriteries.Notes

        Importe = g_Importe
        Peso = g_Peso

    End Sub

    ''' <summary>
    ''' Each mode has its own block; on the first failed rule it shows the common error message and
    ''' exits without closing, so the user can correct the input.
    ''' </summary>
    Private Sub AcceptButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim bError = False

        ' This block covers modes 1, 2, 3, 4, 8 and 12; the "< 5" test also matches any value
        ' below 1.
        If g_tipo_analisicoste < 5 Or g_tipo_analisicoste = 8 Or g_tipo_analisicoste = 12 Then

            ' A reversed range is rejected; for example, start 50 with end 10 fails.
            If EmployeeEndValue.ValueInteger < EmployeeStartValue.ValueInteger Then bError = True
            ' Modes other than 12 also reject a 0-to-0 range, while mode 12 accepts it.
            If g_tipo_analisicoste <> 12 Then
                If EmployeeStartValue.ValueInteger = 0 And EmployeeEndValue.ValueInteger = 0 Then
                    bError = True
                End If
            End If

            ' Mode 2 has a hidden end value of 999999, so it must also reject a start of 0, which
            ' would otherwise select the whole range.
            If g_tipo_analisicoste = 2 AndAlso Not bError AndAlso EmployeeStartValue.ValueInteger = 0 Then
                bError = True
            End If
            If bError Then
                zInterCU.MessageBoxOk(Traduc(10818), System.Windows.Forms.MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            Else
                g_IniPeriodoTPV = EmployeeStartValue.ValueInteger
                g_FinPeriodoTPV = EmployeeEndValue.ValueInteger
            End If
        End If

        ' Mode 5 requires a positive terminal number, a valid date, a positive shift or the
        ' literal "T", and a positive employee number.
        If g_tipo_analisicoste = 5 Then

            If TerminalValue.ValueDecimal <= 0 Then bError = True
            If DateValue.Text.Trim = "" Then
                bError = True
            ElseIf Not IsDate(DateValue.ValueDateTime) Then
                bError = True
            End If
            ' A non-numeric shift is accepted only as the letter "T"; any other text, including an
            ' empty one, fails.
            If IsNumeric(ShiftValue.Text.Trim) Then
                If ShiftValue.ValueDecimal <= 0 Then bError = True
            Else
                If ShiftValue.Text.Trim <> "T" Then bError = True
            End If
            If IsNumeric(EmployeeValue.Text.Trim) Then
                If EmployeeValue.ValueDecimal <= 0 Then bError = True
            Else
                bError = True
            End If
            If bError Then
                zInterCU.MessageBoxOk(Traduc(10818), System.Windows.Forms.MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            Else
                r_zEUsuarioCriteries.OpeningTotal = TerminalValue.ValueDecimal
                r_zEUsuarioCriteries.OpeningDate = DateValue.ValueDateTime
                ' The shift is stored as untrimmed text so that the "T" value can pass through
                ' alongside numeric shifts.
                r_zEUsuarioCriteries.OpeningDescription = ShiftValue.Text
                r_zEUsuarioCriteries.OpeningBalance = EmployeeValue.ValueDecimal
            End If
        End If

        ' Modes 6 and 7 follow the same range rules as the employee modes: the end must not be
        ' below the start, and 0-to-0 is rejected.
        If g_tipo_analisicoste = 6 Or g_tipo_analisicoste = 7 Then
            If RepTwoValue.ValueInteger < RepOneValue.ValueInteger Then bError = True
            If RepOneValue.ValueInteger = 0 And RepTwoValue.ValueInteger = 0 Then bError = True
            If bError Then
                zInterCU.MessageBoxOk(Traduc(10818), System.Windows.Forms.MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            Else
                g_IniPeriodoTPV = RepOneValue.ValueInteger
                g_FinPeriodoTPV = RepTwoValue.ValueInteger
            End If
        End If

        ' Both ranges must be ordered; for example, TerminalValue 100 with DateValue 50 fails, and
        ' so does ShiftValue 5 with EmployeeValue 3.
        If g_tipo_analisicoste = 9 Or g_tipo_analisicoste = 10 Then
            If DateValue.ValueDecimal < TerminalValue.ValueDecimal Then bError = True
            If EmployeeValue.ValueInteger < ShiftValue.ValueInteger Then bError = True
            If bError Then
                zInterCU.MessageBoxOk(Traduc(10818), System.Windows.Forms.MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            Else
                ' The decimal range becomes Importe/Peso and the integer range becomes the period
                ' bounds returned to the caller.
                g_Importe = TerminalValue.ValueDecimal
                g_Peso = DateValue.ValueDecimal
                g_IniPeriodoTPV = ShiftValue.ValueInteger
                g_FinPeriodoTPV = EmployeeValue.ValueInteger
            End If
        End If


        ' Mode 11 validates a terminal range and a date range; the send channel is taken from the
        ' two radio buttons without further checks.
        If g_tipo_analisicoste = 11 Then
            If TerminalEndValue.ValueInteger < StartTerminalValue.ValueInteger Then bError = True
            If StartTerminalValue.ValueInteger = 0 And TerminalEndValue.ValueInteger = 0 Then bError = True

            ' Blank text is tested before IsDate, so an empty date field is reported as an error
            ' instead of being parsed.
            If StartDateValue.Text.Trim = "" OrElse EndDateValue.Text.Trim = "" Then
                bError = True
            Else
                If Not IsDate(StartDateValue.ValueDateTime) OrElse Not IsDate(EndDateValue.ValueDateTime) Then
                    bError = True
                ElseIf EndDateValue.ValueDateTime < StartDateValue.ValueDateTime Then
                    bError = True
                End If
            End If

            If bError Then
                zInterCU.MessageBoxOk(Traduc(10818), System.Windows.Forms.MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            Else
                r_zEUsuarioCriteries.OpeningTotal = StartTerminalValue.ValueDecimal
                r_zEUsuarioCriteries.ClosingTotal = TerminalEndValue.ValueDecimal
                r_zEUsuarioCriteries.OpeningDate = StartDateValue.ValueDateTime
                r_zEUsuarioCriteries.ClosingDate = EndDateValue.ValueDateTime
                r_zEUsuarioCriteries.IsVisible = SmsRadio.Checked
                r_zEUsuarioCriteries.IsSelected = EmailRadio.Checked
            End If
        End If

        ' Mode 13 has no failure case; if neither package group is enabled, the three flags keep
        ' the values reset by ShowForMode.
        If g_tipo_analisicoste = 13 Then
            If AppConfiguration.IsStandardPackageEnabled() OrElse AppConfiguration.IsAccumulatedPackageEnabled() Then
                'incluir lineas hora feliz
                r_zEUsuarioCriteries.IsVisible = HappyHourLinesCheck.Checked
                'incluir lineas dos por uno
                r_zEUsuarioCriteries.IsSelected = TwoForOneLinesCheck.Checked
                'incluir lineas VIP
                r_zEUsuarioCriteries.IsClosed = VipLinesCheck.Checked
            End If
            ' This check runs after the previous one, so when both groups are enabled the
            ' two-for-one and VIP flags end up False.
            If AppConfiguration.IsManagedPackageEnabled() OrElse AppConfiguration.IsLastMinutePackageEnabled() OrElse AppConfiguration.IsPackageFeatureEnabled() Then
                'incluir lineas hora feliz
                r_zEUsuarioCriteries.IsVisible = HappyHourLinesCheck.Checked
                ' no incluir lineas dos por uno
                r_zEUsuarioCriteries.IsSelected = False
                ' no incluir lineas VIP
                r_zEUsuarioCriteries.IsClosed = False
            End If
        End If
        ' Mode 14 needs a non-blank series, and the trimmed text is stored.
        If g_tipo_analisicoste = 14 Then
            If SeriesValue.Text.Trim = "" Then bError = True

            If bError Then
                zInterCU.MessageBoxOk(Traduc(10818), System.Windows.Forms.MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            Else
                r_zEUsuarioCriteries.Notes = SeriesValue.Text.Trim
            End If
        End If

        ' This line is reached only when the current mode's block has not exited on error; modes
        ' without a block, such as 3 and 4, close with no values stored.
        bCancelar = False
        Me.Close()

    End Sub

End Class
