' Builds presence (clock-in and clock-out) rows in bulk for every employee selected in the grid,
' one row per employee per calendar day of the chosen date range. The save handler validates the
' form, then builds minute-by-minute lists of candidate entry and exit times for the optional
' random ranges. It then walks each selected employee and day, using either a fixed time or a
' random pick from those lists. Each finished row is appended to the Control_Presencia table of
' PresenceDataSet. The row gets column errors when the database already holds an entry for that
' employee and day, or when the day counts as a holiday.
Imports CapaUtil
Imports CapaDatos
Imports Traducs.Traducs
Imports CapaUtil.zMsgBox

Public Class PresenceMovementForm
    ''' <summary>
    ''' Running line number given to each generated row; nothing here resets it, so numbers keep
    ''' rising across repeated clicks on the same form instance.
    ''' </summary>
    Dim lineCounter As Decimal
    Dim selectedEmployee As DsCamareros.CamarerosRow
    Dim presenceTable As DsControlPresencia.Control_PresenciaDataTable
    ''' <summary>
    ''' Code and name of the person making the change, written only into rows flagged as modified;
    ''' other rows get zero and an empty name.
    ''' </summary>
    Dim modifierEmployeeCode As Decimal
    Dim modifierEmployeeName As String
    Dim employeesTable As DsCamareros.CamarerosDataTable

#Region "Botones"

    ''' <summary>
    ''' Validates in a fixed order, stopping at the first failure with a message: date range, random
    ''' entry range, random exit range, entry before exit, at least one selected row, and the motive
    ''' rule. Only then does it generate rows, so a failed check adds nothing.
    ''' </summary>
    Private Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow
        Dim anySelected As Boolean
        ' All clock values are placed on the same fixed date from zSQL.FechaMinima, so the
        ' comparisons below look only at hour and minute.
        Dim initialTime As Date = New Date(CapaUtil.zSQL.FechaMinima.Year, CapaUtil.zSQL.FechaMinima.Month, CapaUtil.zSQL.FechaMinima.Day, InitialTimeEditor.DateTime.Hour, InitialTimeEditor.DateTime.Minute, 0)
        Dim finalTime As Date = New Date(CapaUtil.zSQL.FechaMinima.Year, CapaUtil.zSQL.FechaMinima.Month, CapaUtil.zSQL.FechaMinima.Day, FinalTimeEditor.DateTime.Hour, FinalTimeEditor.DateTime.Minute, 0)
        Dim markModified As Boolean
        Dim randomInitialStart As Date = New Date(CapaUtil.zSQL.FechaMinima.Year, CapaUtil.zSQL.FechaMinima.Month, CapaUtil.zSQL.FechaMinima.Day, RandomInitialTimeEditor.DateTime.Hour, RandomInitialTimeEditor.DateTime.Minute, 0)
        Dim randomInitialEnd As Date = New Date(CapaUtil.zSQL.FechaMinima.Year, CapaUtil.zSQL.FechaMinima.Month, CapaUtil.zSQL.FechaMinima.Day, RandomFinalTimeEditor.DateTime.Hour, RandomFinalTimeEditor.DateTime.Minute, 0)

        Dim randomFinalStart As Date = New Date(CapaUtil.zSQL.FechaMinima.Year, CapaUtil.zSQL.FechaMinima.Month, CapaUtil.zSQL.FechaMinima.Day, RandomInitialTimeEditor2.DateTime.Hour, RandomInitialTimeEditor2.DateTime.Minute, 0)
        Dim randomFinalEnd As Date = New Date(CapaUtil.zSQL.FechaMinima.Year, CapaUtil.zSQL.FechaMinima.Month, CapaUtil.zSQL.FechaMinima.Day, RandomFinalTimeEditor2.DateTime.Hour, RandomFinalTimeEditor2.DateTime.Minute, 0)
        Dim startHour, startMinute, endHour, endMinute As Integer
        Dim currentTime, limitTime As Date
        Dim initialTimes() As Date
        Dim initialCount As Integer
        Dim finalTimes() As Date
        Dim finalCount As Integer
        Dim employee As DsCamareros.CamarerosRow
        Dim currentDate, lastDate As Date
        Dim motive As String
        Dim entryTime, exitTime As Date
        Dim fixedStartHour, fixedEndHour, fixedStartMinute, fixedEndMinute, entryHour, entryMinute, exitHour, exitMinute, hourIndex As Integer
        Dim scheduledHours, agreedHours As Decimal
        ' This pre-scan only records whether any grid row is selected; the rows themselves are
        ' read in the second loop further down.
        For Each row In EmployeeGrid.Rows
            If row.Selected Then
                anySelected = True
                Exit For
            End If
        Next
        If FinalDateEditor.DateTime < FechaInicial.DateTime Then
            zInterCU.MessageBoxOk(Traduc(3802), System.Windows.Forms.MessageBoxIcon.Error, EstiloBasico.Normal, 0, False)
            Exit Sub
        End If
        If RandomStartCheck.Checked = True Then
            If randomInitialEnd < randomInitialStart Then
                zInterCU.MessageBoxOk("HORAS ALEATORIAS INICIALES INCORRECTAS", System.Windows.Forms.MessageBoxIcon.Error, EstiloBasico.Normal, 0, False)
                Exit Sub
            End If
        End If
        If RandomEndCheck.Checked = True Then
            If randomFinalEnd < randomFinalStart Then
                zInterCU.MessageBoxOk("HORAS ALEATORIAS FINALES INCORRECTAS", System.Windows.Forms.MessageBoxIcon.Error, EstiloBasico.Normal, 0, False)
                Exit Sub
            End If
        End If
        ' Entry and exit times are compared using the latest possible entry and the earliest
        ' possible exit.
        If If(RandomEndCheck.Checked = True, randomFinalStart, finalTime) < If(RandomStartCheck.Checked = True, randomInitialEnd, initialTime) Then
            zInterCU.MessageBoxOk("HORAS INCORRECTAS", System.Windows.Forms.MessageBoxIcon.Error, EstiloBasico.Normal, 0, False)
            Exit Sub
        End If
        If Not anySelected Then
            zInterCU.MessageBoxOk("NO EXISTE NINGÚN EMPLEADO SELECCIONADO", System.Windows.Forms.MessageBoxIcon.Error, EstiloBasico.Normal, 0, False)
            Exit Sub
        End If
        ' A motive is required when the rows are flagged as modified and forbidden otherwise, so
        ' the two settings always agree.
        If ModifiedCheck.Checked Then
            If Motivo.Text.Trim = "" Then
                zInterCU.MessageBoxOk(Traduc(20708), System.Windows.Forms.MessageBoxIcon.Error, EstiloBasico.Normal, 0, False)
                Exit Sub
            End If
        Else
            If Motivo.Text.Trim <> "" Then
                zInterCU.MessageBoxOk("LOS MOVIMIENTOS NO SE HAN MARCADO COMO MODIFICADOS, NO PUEDE EXISTIR UN MOTIVO.", System.Windows.Forms.MessageBoxIcon.Error, EstiloBasico.Normal, 0, False)
                Exit Sub
            End If
        End If
        ' The random range editors are read here even when the random checks are off; the lists
        ' built from them are only indexed when the matching check is on.
        markModified = ModifiedCheck.Checked
        startHour = RandomInitialTimeEditor.DateTime.Hour
        startMinute = RandomInitialTimeEditor.DateTime.Minute
        endHour = RandomFinalTimeEditor.DateTime.Hour
        endMinute = RandomFinalTimeEditor.DateTime.Minute
        initialTimes = Nothing
        ' -1 marks an empty list; after the loop the value is the last valid index, which is what
        ' GetRandomIndex expects.
        initialCount = -1

        currentTime = New Date(FechaInicial.DateTime.Year,
                               FechaInicial.DateTime.Month,
                               FechaInicial.DateTime.Day,
                               startHour,
                               startMinute,
                               0)
        limitTime = New Date(FechaInicial.DateTime.Year,
                             FechaInicial.DateTime.Month,
                             FechaInicial.DateTime.Day,
                             endHour,
                             endMinute,
                             0)
        ' Adds one candidate per minute, both ends included. For example, 08:00 to 08:05 gives six
        ' entries and leaves initialCount at 5. The earlier check guarantees at least one entry
        ' whenever RandomStartCheck is on.
        While currentTime <= limitTime
            initialCount += 1
            If initialCount = 0 Then
                ReDim initialTimes(0)
            Else
                ReDim Preserve initialTimes(initialCount)
            End If
            initialTimes(initialCount) = currentTime
            currentTime = currentTime.AddMinutes(1)
        End While

        finalTimes = Nothing
        ' The exit list follows the same scheme as the entry list, using the second pair of random
        ' editors.
        finalCount = -1

        startHour = RandomInitialTimeEditor2.DateTime.Hour
        startMinute = RandomInitialTimeEditor2.DateTime.Minute
        endHour = RandomFinalTimeEditor2.DateTime.Hour
        endMinute = RandomFinalTimeEditor2.DateTime.Minute

        ' The list is anchored on the final date, but only the hour and minute of each entry are
        ' used later.
        currentTime = New Date(FinalDateEditor.DateTime.Year,
                               FinalDateEditor.DateTime.Month,
                               FinalDateEditor.DateTime.Day,
                               startHour,
                               startMinute,
                               0)
        limitTime = New Date(FinalDateEditor.DateTime.Year,
                             FinalDateEditor.DateTime.Month,
                             FinalDateEditor.DateTime.Day,
                             endHour,
                             endMinute,
                             0)
        While currentTime <= limitTime
            finalCount += 1
            If finalCount = 0 Then
                ReDim finalTimes(0)
            Else
                ReDim Preserve finalTimes(finalCount)
            End If
            finalTimes(finalCount) = currentTime
            currentTime = currentTime.AddMinutes(1)
        End While
        ' The trimmed motive is written to both the entry and the exit comment of every generated
        ' row.
        motive = Motivo.Text.Trim


        fixedStartHour = InitialTimeEditor.DateTime.Hour
        fixedEndHour = FinalTimeEditor.DateTime.Hour
        fixedStartMinute = InitialTimeEditor.DateTime.Minute
        fixedEndMinute = FinalTimeEditor.DateTime.Minute

        For Each row In EmployeeGrid.Rows
            If row.Selected Then
                ' The grid row is mapped back to its underlying employee data row so that code,
                ' name, type and schedule fields can be copied.
                employee = zClsGestorUltraGrid.CalculaDataRow(row)
                ' Both bounds are truncated to midnight so the day loop runs over whole days, both
                ' ends included. For example, the 1st to the 3rd with two selected employees
                ' yields six rows.
                currentDate = New Date(FechaInicial.DateTime.Year,
                                       FechaInicial.DateTime.Month,
                                       FechaInicial.DateTime.Day, 0, 0, 0)
                lastDate = New Date(FinalDateEditor.DateTime.Year,
                                    FinalDateEditor.DateTime.Month,
                                    FinalDateEditor.DateTime.Day, 0, 0, 0)
                While currentDate <= lastDate
                    If RandomStartCheck.Checked = True Then
                        ' A fresh pick is made for each employee and each day, so a single click
                        ' produces varied times within the range.
                        hourIndex = GetRandomIndex(initialCount)
                        entryHour = initialTimes(hourIndex).Hour
                        entryMinute = initialTimes(hourIndex).Minute
                    Else
                        entryHour = fixedStartHour
                        entryMinute = fixedStartMinute
                    End If
                    If RandomEndCheck.Checked = True Then
                        hourIndex = GetRandomIndex(finalCount)
                        exitHour = finalTimes(hourIndex).Hour
                        exitMinute = finalTimes(hourIndex).Minute
                    Else
                        exitHour = fixedEndHour
                        exitMinute = fixedEndMinute
                    End If

                    ' Entry and exit are both placed on the current day; the earlier time check
                    ' keeps the latest possible entry no later than the earliest possible exit.
                    entryTime = New Date(currentDate.Year,
                                         currentDate.Month,
                                         currentDate.Day,
                                         entryHour,
                                         entryMinute,
                                         0)

                    exitTime = New Date(currentDate.Year,
                                        currentDate.Month,
                                        currentDate.Day,
                                        exitHour,
                                        exitMinute,
                                        0)

                    Dim presenceRow As DsControlPresencia.Control_PresenciaRow
                    lineCounter += 1
                    ' NewRow only creates a detached row with the table's schema; the row joins
                    ' the table only when it is added at the end of the loop body.
                    presenceRow = PresenceDataSet.Control_Presencia.NewRow
                    presenceRow.Comentario_Entrada = motive
                    presenceRow.Comentario_Salida = motive
                    With presenceRow
                        .Empleado = employee.Codigo
                        .FechaHora_Entrada = entryTime
                        .FechaHora_Salida = exitTime
                        .Linea = lineCounter
                        .Terminal = zClsAplicacion.TerminalPorDefecto
                        .Modificado = markModified
                        .Nombre_Empleado = employee.Nombre_ListadosControlPresencia
                        .Tipo_Empleado = employee.Tipo_Empleado
                        .Enviado_Conectividad = False
                        ' The entry and exit type codes are "S" when the rows are flagged as
                        ' modified and "N" otherwise.
                        If markModified = True Then
                            .Tipo_Entrada = "S"
                            .Tipo_Salida = "S"
                            .CodEmpleado_Modificacion = modifierEmployeeCode
                            .NomEmpleado_Modificacion = modifierEmployeeName
                        Else
                            .Tipo_Entrada = "N"
                            .Tipo_Salida = "N"
                            .CodEmpleado_Modificacion = 0
                            .NomEmpleado_Modificacion = ""
                        End If
                        .TipoJornada = employee.TipoJornada_CP
                        ' The scheduled hours are worked out from the employee and the entry time.
                        ' When this call returns False, both hour columns are set to zero rather
                        ' than left unset.
                        If EmployeeMaintenance.CalculateScheduledHours(employee, .FechaHora_Entrada, scheduledHours, agreedHours) Then
                            .HorasProgramadas = scheduledHours
                            .HorasPactadas = agreedHours
                        Else
                            .HorasPactadas = 0
                            .HorasProgramadas = 0
                        End If
                    End With
                    ' A clash with an existing database entry does not stop the row from being
                    ' added. Instead the row carries a column error for the grid to display, and
                    ' the database is queried once per employee and day.
                    If RecordExists(currentDate, employee.Codigo) Then
                        presenceRow.SetColumnError("FechaHora_Entrada", Traduc(18002))
                    End If
                    ' SetColumnError replaces any earlier message on the same column, so a holiday
                    ' message would override the duplicate-entry message.
                    If IsHoliday(currentDate) Then
                        presenceRow.SetColumnError("FechaHora_Entrada", Traduc(20709))
                    End If
                    ' Rows are appended even when they carry errors; this click does not write
                    ' them to the database.
                    PresenceDataSet.Control_Presencia.AddControl_PresenciaRow(presenceRow)
                    currentDate = currentDate.AddDays(1)
                End While
            End If
        Next
    End Sub

#End Region

#Region "Comprobaciones"

    ''' <summary>
    ''' A single generator is kept for the form's lifetime rather than one created per call, so
    ''' picks made in quick succession do not repeat the same seed.
    ''' </summary>
    Private ReadOnly randomGenerator As New Random()

    ''' <summary>
    ''' A random index from 0 to LastIndex, both included.
    ''' </summary>
    Private Function GetRandomIndex(ByVal LastIndex As Integer) As Integer
        ' Random.Next excludes its upper bound, hence the +1. For example, LastIndex 5 gives 0 to
        ' 5.
        Return randomGenerator.Next(0, LastIndex + 1)
    End Function

    ''' <summary>
    ''' True when the employee already has a presence entry on that day in the database.
    ''' </summary>
    Private Function RecordExists(ByVal Fecha As Date, ByVal Empleado As Decimal) As Boolean
        Using ta As New CapaUtil.zTableAdapter
            ' The half-open range from midnight to the next midnight covers exactly one calendar
            ' day. For example, for the 3rd it counts entries at or after 3rd 00:00 and before 4th
            ' 00:00, whatever time of day Fecha carries.
            Return CInt(ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Control_Presencia WHERE Empleado = @Empleado AND FechaHora_Entrada >= @Desde AND FechaHora_Entrada < @Hasta",
                        New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Empleado", Empleado), New SqlClient.SqlParameter("@Desde", Fecha.Date), New SqlClient.SqlParameter("@Hasta", Fecha.Date.AddDays(1))})) > 0
        End Using
    End Function

    ''' <summary>
    ''' No file or table holds a calendar of holidays, so no day is one.
    ''' </summary>
    Private Function IsHoliday(ByVal Fecha As Date) As Boolean
        Return False
    End Function

#End Region

End Class
