' Records a clock-in or clock-out for the employee code typed on the form and writes it to the
' presence spreadsheet through zPrEscribirxlsPresenciaAccesos. EscribirPresencia picks the Normal
' or the Pastis variant by menu type, and EscribirPresenciaProduccion repeats the same flow. Each
' variant reads the file with zPrLeerxlsPresencia, looks for the employee's row, and uses
' CancelarButton visibility to choose the branch the code labels entry or exit. A punch earlier
' than the recorded entry is logged with an explanatory comment and stops the routine. Otherwise a
' production export may follow. The rest clears fields, routes typed codes, and handles buttons,
' keys, the calendar and timers that share codigoEmpleado, errorMostrado, SupervisorLabel and
' RefreshTimer.
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinEditors
Imports CapaPresentacion.Printing
Imports CapaPresentacion.Export
Imports CapaPresentacion.zModCajas
Imports CapaPresentacion.zModImpresion

Imports FormsBasicos
Imports CapaDatos
Imports CapaDatosPlanificaciones
Imports CapaDatos_Comunicaciones
Imports CapaDatos_Stocks
Imports System.Drawing.Printing
Imports Infragistics.Win
Imports System.Drawing


Partial Public Class ControlPresenciaForm

#Region " Privadas "

    ''' <summary>
    ''' Only the menu type decides the variant. The Pastis variant returns after updating an
    ''' existing row, so it skips the production export there, and it writes a typed comment only
    ''' when one is present.
    ''' </summary>
    Private Sub EscribirPresencia()
        If Not gv_EsMenuPastisNormal() Then
            Call EscribirPresenciaNormal()
        Else
            Call EscribirPresenciaPastis()
        End If
    End Sub

    ''' <summary>
    ''' Reads the file first, then writes exactly one access record per branch, or two in the
    ''' not-found entry path. The write's type code and trailing argument depend on whether the
    ''' employee row exists and on the punch time relative to the stored entry.
    ''' </summary>
    Private Sub EscribirPresenciaNormal()
        Dim lo_fecha As DateTime = Me.Fecha.Value
        ' The time value is a full DateTime. The later comparison with FechaHora_Entrada therefore
        ' uses its date part as well as its time.
        Dim lo_hora As DateTime = Me.HoraValue.Value

        ' A one-element list with the selected date, used only by the production export at the
        ' end.
        Dim lo_fec_list As List(Of DateTime) = New List(Of DateTime)
        lo_fec_list.Add(lo_fecha)

        ' Starts empty and is filled by zPrLeerxlsPresencia. When the file has no rows, no
        ' employee matches and the not-found branches run.
        Dim empleados As DsControlPresencia.Control_PresenciaDataTable = New DsControlPresencia.Control_PresenciaDataTable()

        Dim vacio As String = String.Empty

        ' An empty employee box goes to the error message branch below instead of writing
        ' anything.
        If Me.EmpleadoValue.Value IsNot Nothing Then

            Dim valor As String = Me.EmpleadoValue.Value.ToString
            ' Integer.Parse throws FormatException on non-numeric text. The same number serves as
            ' the employee, origin and destination arguments.
            Dim li_c_empleado As Integer = Integer.Parse(valor)

            Dim li_p_empleado_origen As Integer = Integer.Parse(valor)
            Dim li_p_empleado_destino As Integer = Integer.Parse(valor)

            ' The two empty strings are passed as the reader's string arguments. After this call,
            ' empleados holds the rows currently in the presence file.
            Call zPrLeerxlsPresencia(empleados, vacio, vacio)

            ''# --- Comprobar si existe Id_empleado en archivo
            Dim empleado As DsControlPresencia.Control_PresenciaRow = (From row In empleados.ToList() Where row.Empleado = li_c_empleado Select row).FirstOrDefault()

            ' FirstOrDefault keeps only the first row with this employee number and yields Nothing
            ' when none matches.
            Dim existe_en_archivo = (empleado IsNot Nothing)

            ' Visible Cancel selects the branch the code treats as entry. Hidden Cancel selects
            ' the exit branch.
            If Me.CancelarButton.Visible = True Then
                ''# ---- Entrada existente en xls
                If existe_en_archivo = True Then

                    ' Example: the stored entry is at 09:00:00 and the punch is at 08:30:00. The
                    ' comment becomes "entrada posterior en xls: " plus the stored date and
                    ' 09:00:00, it is written with type 2, and the method returns before the
                    ' production export.
                    If lo_hora < empleado.FechaHora_Entrada Then
                        Dim entrada As String = "entrada posterior en xls: " + empleado.FechaHora_Entrada.ToString("dd/MM/yyyy") + " " + empleado.FechaHora_Entrada.ToString("HH:mm:ss")
                        Me.ComentarioBox.Text = entrada
                        Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 2, entrada, 2)
                        Return
                    End If
                    ' Trailing spaces are removed before the hyphen test, and the trimmed text is
                    ' also what gets written.
                    Me.ComentarioBox.Text = Me.ComentarioBox.Text.TrimEnd()
                    ' Split on "-" gives one part only when the text has no hyphen. For example,
                    ' "a-b" gives two parts, and in that case nothing is written for an existing
                    ' row.
                    If Me.ComentarioBox.Text.Split(CType("-", Char())).Count() = 1 Then
                        ' Visibility is read again here. While Cancel is still visible, the Else
                        ' writes the trimmed comment with type 2.
                        If Me.CancelarButton.Visible = False Then
                            Dim entrada As String = "entrada: " + lo_fecha.ToString("dd/MM/yyyy") + " " + lo_hora.ToString("HH:mm:ss")
                            Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 6, entrada, 2)
                        Else
                            Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 2, Me.ComentarioBox.Text, 2)
                        End If
                    End If
                Else
                    ' The employee has no row in the file, so the current comment is written with
                    ' type 3 and trailing argument 2.
                    Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 3, Me.ComentarioBox.Text, 2)
                    If Me.CancelarButton.Visible = False Then
                        Dim entrada As String = "entrada: " + lo_fecha.ToString("dd/MM/yyyy") + " " + lo_hora.ToString("HH:mm:ss")
                        ' This call passes no trailing argument, unlike the matching type-6 call
                        ' for existing rows, which passes 2.
                        Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 6, entrada)
                    End If
                End If


            Else
                ''# ---- Salida
                'EL CASO DE QUE EXISTA EL EMPLEADO EN EL XLS, LOS DATOS SE SOBRESCRIBIRAN CON EL ID_EMPLEADO, SINO SE MODIFICARA EL COMENTARIO DE SALIDA(0) O SUPERVISADO(3).
                If existe_en_archivo = True Then
                    If lo_hora < empleado.FechaHora_Entrada Then

                        Dim entrada As String = "entrada posterior en xls: " + empleado.FechaHora_Entrada.ToString("dd/MM/yyyy") + " " + empleado.FechaHora_Entrada.ToString("HH:mm:ss")
                        Me.ComentarioBox.Text = entrada
                        Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 2, entrada, 2)
                        Return
                    End If
                    ' A normal exit writes the Salida type with no comment.
                    Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, gi_Tipo_Exportacion_Control_Presencia_Salida)
                Else
                    ' No row for this employee at exit, so the Supervisado type is written
                    ' together with the typed comment.
                    Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, gi_Tipo_Exportacion_Control_Presencia_Supervisado, Me.ComentarioBox.Text, 2)
                End If
            End If

            ''# ---- Exportar Producción a Presencia
            Dim lb_valor_param As Param_Santiamen = objParamsSantiamen.SELECT_BY_PK(gi_CODIGO_LOCAL, 4).FirstOrDefault
            ' Passed to the operator export as a new, empty table.
            Dim lo_oper_list As New DsFases.operariosDataTable

            Dim lo_ParamOprtr As New DsFases.spi_cp_exp_prd_prsc_ParamsOprtrDataTable

            ' Replaces the table created just above with the one returned for this local.
            lo_ParamOprtr = objFases.spi_cp_exp_prd_prsc_Param_Oprtr(gi_CODIGO_LOCAL)

            ' The export runs only when parameter 4 exists for this local and its Valor is 1. A
            ' missing parameter row makes FirstOrDefault return Nothing and skips the export.
            If lb_valor_param IsNot Nothing AndAlso (lb_valor_param.Valor = 1) Then

                ' The export requires exactly one operator parameter row. Zero or several rows
                ' skip it.
                If lo_ParamOprtr.Count = 1 Then
                    Call zPrEscribirxlsPresenciaOperarios(lo_fec_list, lo_oper_list, lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, gi_Tipo_Exportacion_Control_Marcaje_produccion)
                End If


            End If

        Else 'La búsqueda del código del operario ha fallado, representa que no hay un error en la escritura del código a buscar
            ' The message shows the codigoEmpleado field, not the box value. Setting errorMostrado
            ' makes RevisarContadoresAlCerrar exit early.
            Me.SupervisorLabel.Text = String.Format("{0}{1}{2}", _
                             "No hay existencias para el código operario[", Me.codigoEmpleado, "]")
            Me.SupervisorLabel.ForeColor = Color.White
            Me.SupervisorLabel.BackColor = Color.Black
            Me.SupervisorLabel.Visible = True
            errorMostrado = True
            ' Clears the employee box and moves focus to the search button so the user can pick an
            ' employee.
            Call zPrClearText(Me.EmpleadoValue)
            Call Me.BuscarEmpleadoButton.Focus()

            ' The timer is armed for 3000 ms. OcultarMensajeError is the routine that hides this
            ' label and disables RefreshTimer.
            With RefreshTimer
                .Interval = 3000
                .Enabled = True
                .Start()
            End With

        End If
    End Sub

    ''' <summary>
    ''' Same flow as EscribirPresenciaNormal. Differences: an existing row in the entry branch
    ''' returns right after its write, an early exit punch uses the Supervisado type with trailing
    ''' argument 4, and exit writes carry no comment.
    ''' </summary>
    Private Sub EscribirPresenciaPastis()
        Dim lo_fecha As DateTime = Me.Fecha.Value
        Dim lo_hora As DateTime = Me.HoraValue.Value

        Dim lo_fec_list As List(Of DateTime) = New List(Of DateTime)
        lo_fec_list.Add(lo_fecha)

        Dim empleados As DsControlPresencia.Control_PresenciaDataTable = New DsControlPresencia.Control_PresenciaDataTable()

        Dim vacio As String = String.Empty

        If Me.EmpleadoValue.Value IsNot Nothing Then

            Dim valor As String = Me.EmpleadoValue.Value.ToString
            Dim li_c_empleado As Integer = Integer.Parse(valor)

            Dim li_p_empleado_origen As Integer = Integer.Parse(valor)
            Dim li_p_empleado_destino As Integer = Integer.Parse(valor)

            Call zPrLeerxlsPresencia(empleados, vacio, vacio)

            ''# --- Comprobar si existe Id_empleado en archivo
            Dim empleado As DsControlPresencia.Control_PresenciaRow = (From row In empleados.ToList() Where row.Empleado = li_c_empleado Select row).FirstOrDefault()

            ' Nothing means the employee is absent from the file.
            Dim existe_en_archivo = (empleado IsNot Nothing)

            If Me.CancelarButton.Visible = True Then

                ' Records whether a comment was typed before the text is trimmed further down. The
                ' ElseIf branch relies on it.
                Dim comentario_entrada As Boolean = False

                If (Me.ComentarioBox.Text) IsNot Nothing AndAlso Me.ComentarioBox.Text.Trim IsNot String.Empty Then
                    comentario_entrada = True
                End If

                ''# ---- Entrada existente en xls
                If existe_en_archivo = True Then

                    ' A punch earlier than the stored entry is written with type 2 and trailing
                    ' argument 2, then the method returns.
                    If lo_hora < empleado.FechaHora_Entrada Then
                        Dim entrada As String = "entrada posterior en xls: " + empleado.FechaHora_Entrada.ToString("dd/MM/yyyy") + " " + empleado.FechaHora_Entrada.ToString("HH:mm:ss")

                        Me.ComentarioBox.Text = entrada

                        Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 2, entrada, 2)
                        Return
                    End If


                    ' The trimmed text is the one the hyphen test and the later writes use.
                    Me.ComentarioBox.Text = Me.ComentarioBox.Text.TrimEnd()

                    ' When the text has no hyphen, the comment is written if it is non-empty.
                    If Me.ComentarioBox.Text.Split(CType("-", Char())).Count() = 1 Then ' Si comentario no contiene entrada, introducir entrada sino no.
                        If Me.CancelarButton.Visible = False Then
                            Dim entrada As String = "entrada: " + lo_fecha.ToString("dd/MM/yyyy") + " " + lo_hora.ToString("HH:mm:ss")
                            Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 6, entrada, 2)
                        Else
                            ' An empty comment writes nothing here. This call omits the trailing
                            ' argument.
                            If (Me.ComentarioBox.Text) IsNot Nothing AndAlso Me.ComentarioBox.Text.Trim IsNot String.Empty Then
                                Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 2, Me.ComentarioBox.Text)
                            End If

                        End If
                    ElseIf comentario_entrada Then
                        ' A hyphenated comment is still written with type 2 when one was typed.
                        Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 2, Me.ComentarioBox.Text)

                    End If
                    ' Every existing-row entry returns here, so the production export below runs
                    ' only for new entries and for exits.
                    Return
                Else
                    ' An entry for an employee absent from the file is written with type 3, the
                    ' comment, and 2.
                    Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 3, Me.ComentarioBox.Text, 2)

                    If Me.CancelarButton.Visible = False Then
                        Dim entrada As String = "entrada: " + lo_fecha.ToString("dd/MM/yyyy") + " " + lo_hora.ToString("HH:mm:ss")
                        ' Unlike the Normal variant, this type-6 write passes 0 as the trailing
                        ' argument.
                        Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 6, entrada, 0)
                    End If
                End If


            Else
                ''# ---- Salida
                'EL CASO DE QUE EXISTA EL EMPLEADO EN EL XLS, LOS DATOS SE SOBRESCRIBIRAN CON EL ID_EMPLEADO, SINO SE MODIFICARA EL COMENTARIO DE SALIDA(0) O SUPERVISADO(3).
                If existe_en_archivo = True Then

                    ' At exit, a punch earlier than the stored entry uses the Supervisado type
                    ' with trailing argument 4 instead of type 2.
                    If lo_hora < empleado.FechaHora_Entrada Then
                        Dim entrada As String = "entrada posterior en xls: " + empleado.FechaHora_Entrada.ToString("dd/MM/yyyy") + " " + empleado.FechaHora_Entrada.ToString("HH:mm:ss")

                        Me.ComentarioBox.Text = entrada
                        Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, gi_Tipo_Exportacion_Control_Presencia_Supervisado, entrada, 4)
                        Return
                    End If
                    ' The exit write carries no comment in this variant.
                    Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, gi_Tipo_Exportacion_Control_Presencia_Salida)
                Else
                    ' The Supervisado write for an employee absent from the file also carries no
                    ' comment.
                    Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, gi_Tipo_Exportacion_Control_Presencia_Supervisado)
                End If
            End If

            ''# ---- Exportar Producción a Presencia
            Dim lo_oper_list As New DsFases.operariosDataTable
            ' Same gate as in the Normal variant: parameter 4 must exist with Valor 1.
            Dim lb_valor_param As Param_Santiamen = objParamsSantiamen.SELECT_BY_PK(gi_CODIGO_LOCAL, 4).FirstOrDefault

            Dim lo_ParamOprtr As New DsFases.spi_cp_exp_prd_prsc_ParamsOprtrDataTable

            ' Replaces the table created just above with the one returned for this local.
            lo_ParamOprtr = objFases.spi_cp_exp_prd_prsc_Param_Oprtr(gi_CODIGO_LOCAL)

            If lb_valor_param IsNot Nothing AndAlso (lb_valor_param.Valor = 1) Then

                If lo_ParamOprtr.Count = 1 Then
                    ' Runs only when exactly one operator parameter row exists.
                    Call zPrEscribirxlsPresenciaOperarios(lo_fec_list, lo_oper_list, lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, gi_Tipo_Exportacion_Control_Marcaje_produccion)
                End If


            End If

        Else 'La búsqueda del código del operario ha fallado, representa que no hay un error en la escritura del código a buscar
            Me.SupervisorLabel.Text = String.Format("{0}{1}{2}", _
                             "No hay existencias para el código operario[", Me.codigoEmpleado, "]")
            Me.SupervisorLabel.ForeColor = Color.White
            Me.SupervisorLabel.BackColor = Color.Black
            Me.SupervisorLabel.Visible = True
            errorMostrado = True

            Call zPrClearText(Me.EmpleadoValue)
            Call Me.BuscarEmpleadoButton.Focus()

            With RefreshTimer
                .Interval = 3000
                .Enabled = True
                .Start()
            End With

        End If

    End Sub

    ''' <summary>
    ''' Matches EscribirPresenciaNormal step for step, except that the normal exit write passes the
    ''' typed comment and trailing argument 2.
    ''' </summary>
    Private Sub EscribirPresenciaProduccion()
        Dim lo_fecha As DateTime = Me.Fecha.Value
        Dim lo_hora As DateTime = Me.HoraValue.Value

        Dim lo_fec_list As List(Of DateTime) = New List(Of DateTime)
        lo_fec_list.Add(lo_fecha)

        Dim empleados As DsControlPresencia.Control_PresenciaDataTable = New DsControlPresencia.Control_PresenciaDataTable()

        Dim vacio As String = String.Empty

        If Me.EmpleadoValue.Value IsNot Nothing Then

            Dim valor As String = Me.EmpleadoValue.Value.ToString
            Dim li_c_empleado As Integer = Integer.Parse(valor)

            Dim li_p_empleado_origen As Integer = Integer.Parse(valor)
            Dim li_p_empleado_destino As Integer = Integer.Parse(valor)

            Call zPrLeerxlsPresencia(empleados, vacio, vacio)

            ''# --- Comprobar si existe Id_empleado en archivo
            Dim empleado As DsControlPresencia.Control_PresenciaRow = (From row In empleados.ToList() Where row.Empleado = li_c_empleado Select row).FirstOrDefault()

            Dim existe_en_archivo = (empleado IsNot Nothing)

            ' Visible Cancel selects the branch the code treats as entry.
            If Me.CancelarButton.Visible = True Then
                ''# ---- Entrada existente en xls
                If existe_en_archivo = True Then

                    ' A punch earlier than the stored entry is written with type 2 and the routine
                    ' returns before the export.
                    If lo_hora < empleado.FechaHora_Entrada Then

                        Dim entrada As String = "entrada posterior en xls: " + empleado.FechaHora_Entrada.ToString("dd/MM/yyyy") + " " + empleado.FechaHora_Entrada.ToString("HH:mm:ss")

                        Me.ComentarioBox.Text = entrada
                        Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 2, entrada, 2)
                        Return
                    End If


                    Me.ComentarioBox.Text = Me.ComentarioBox.Text.TrimEnd()

                    ' Split on "-" gives one part only when the text has no hyphen. A hyphenated
                    ' comment on an existing row writes nothing.
                    If Me.ComentarioBox.Text.Split(CType("-", Char())).Count() = 1 Then
                        If Me.CancelarButton.Visible = False Then
                            Dim entrada As String = "entrada: " + lo_fecha.ToString("dd/MM/yyyy") + " " + lo_hora.ToString("HH:mm:ss")
                            Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 6, entrada, 2)
                        Else
                            Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 2, Me.ComentarioBox.Text, 2)
                        End If
                    End If
                Else
                    ' The employee is absent from the file, so type 3 is written with the comment
                    ' and 2.
                    Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 3, Me.ComentarioBox.Text, 2)
                    If Me.CancelarButton.Visible = False Then
                        Dim entrada As String = "entrada: " + lo_fecha.ToString("dd/MM/yyyy") + " " + lo_hora.ToString("HH:mm:ss")
                        Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 6, entrada)
                    End If
                End If
            Else
                ''# ---- Salida
                'EL CASO DE QUE EXISTA EL EMPLEADO EN EL XLS, LOS DATOS SE SOBRESCRIBIRAN CON EL ID_EMPLEADO, SINO SE MODIFICARA EL COMENTARIO DE SALIDA(0) O SUPERVISADO(3).
                If existe_en_archivo = True Then
                    If lo_hora < empleado.FechaHora_Entrada Then

                        Dim entrada As String = "entrada posterior en xls: " + empleado.FechaHora_Entrada.ToString("dd/MM/yyyy") + " " + empleado.FechaHora_Entrada.ToString("HH:mm:ss")

                        Me.ComentarioBox.Text = entrada
                        Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, 2, entrada, 2)
                        Return
                    End If

                    ' The only exit write in this file that sends the Salida type together with
                    ' the comment and 2.
                    Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, gi_Tipo_Exportacion_Control_Presencia_Salida, Me.ComentarioBox.Text, 2)
                Else
                    ' No row at exit, so the Supervisado type is written with the comment.
                    Call zPrEscribirxlsPresenciaAccesos(lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, gi_Tipo_Exportacion_Control_Presencia_Supervisado, Me.ComentarioBox.Text, 2)
                End If
            End If

            Dim lo_ParamOprtr As New DsFases.spi_cp_exp_prd_prsc_ParamsOprtrDataTable

            ' The returned table replaces the one created above.
            lo_ParamOprtr = objFases.spi_cp_exp_prd_prsc_Param_Oprtr(gi_CODIGO_LOCAL)

            ''# ---- Exportar Producción a Presencia
            Dim lo_oper_list As New DsFases.operariosDataTable
            Dim lb_valor_param As Param_Santiamen = objParamsSantiamen.SELECT_BY_PK(gi_CODIGO_LOCAL, 4).FirstOrDefault

            ' The export runs only when parameter 4 exists for the local with Valor 1.
            If lb_valor_param IsNot Nothing AndAlso (lb_valor_param.Valor = 1) Then

                If lo_ParamOprtr.Count = 1 Then
                    ' Reached only when exactly one operator parameter row exists.
                    Call zPrEscribirxlsPresenciaOperarios(lo_fec_list, lo_oper_list, lo_fecha, lo_hora, li_p_empleado_origen, li_p_empleado_destino, gi_Tipo_Exportacion_Control_Marcaje_produccion)
                End If


            End If

        Else 'La búsqueda del código del operario ha fallado, representa que no hay un error en la escritura del código a buscar
            ' Error path identical to the other variants: message, errorMostrado, clear, focus,
            ' then the 3-second timer.
            Me.SupervisorLabel.Text = String.Format("{0}{1}{2}", _
                             "No hay existencias para el código operario[", Me.codigoEmpleado, "]")
            Me.SupervisorLabel.ForeColor = Color.White
            Me.SupervisorLabel.BackColor = Color.Black
            Me.SupervisorLabel.Visible = True
            errorMostrado = True

            Call zPrClearText(Me.EmpleadoValue)
            Call Me.BuscarEmpleadoButton.Focus()

            With RefreshTimer
                .Interval = 3000
                .Enabled = True
                .Start()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Empties a field: a formatted label loses its value, any other control its text.
    ''' </summary>
    Private Sub zPrClearText(ByVal Campo As Control)
        ' Formatted labels are cleared through Value, and every other control through Text.
        If TypeOf Campo Is CapaUtil.TellaNoLabelFormat Then
            CType(Campo, CapaUtil.TellaNoLabelFormat).Value = Nothing
        Else
            Campo.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Clears the employee, supervisor, comment and password fields without touching the date.
    ''' </summary>
    Private Sub LimpiarCampos()
        Call zPrClearText(Me.EmpleadoValue)
        Call zPrClearText(Me.SupervisorLabel)
        Call zPrClearText(Me.ComentarioBox)
        Call zPrClearText(Me.PasswordBox)
    End Sub

    ''' <summary>
    ''' Builds the flag sent to the action routines. It is 1 by default and 0 for the menus that
    ''' skip the query for present employees. The result then routes the code to the employee or the
    ''' supervisor handler.
    ''' </summary>
    Private Sub ProcesarCodigoEmpleado()
        Dim consultaEmpleadosPres As Integer = 1
        ' Resets the error flag so a new code starts without a leftover error state.
        errorMostrado = False

        If Me.EmpleadoValue.Value Is Nothing Then
            ' An empty box gets the stored code, so the form shows the code being processed.
            Me.EmpleadoValue.Text = codigoEmpleado
        End If

        ' In VB, comparing a String with Nothing treats Nothing as empty, so both tests reject an
        ' empty or unset code.
        If codigoEmpleado <> Nothing AndAlso codigoEmpleado <> "" Then  ' ##### 20120412: Que pueda entrar el empleado mediante dataphone, siempre que el PDV no tenga definida la policy LectorTarjetas

            If CBool(EsLlamadaDesdeMosaico()) Then   ' contemplo el caso del mosaico control de presencia
                ' Or evaluates both menu checks.
                If (gv_EsMenuPastisEsp_IN() Or gv_EsMenuPastisEsp_OUT()) Then 'si es pastis esp in o out no se realizan consultas de empleados presentes.
                    consultaEmpleadosPres = 0
                End If
            End If
            ' Pastis IN/OUT, IxveraOut WE, and Beldezo with a filter tag other than 22 also set
            ' 0. An unset Tag converts to 0, so Beldezo without a selected filter skips the query
            ' too.
            If gv_EsMenuPastisEsp_IN() Or gv_EsMenuPastisEsp_OUT() Or Calculos.gv_EsMenuPastisEsp_IxveraOut_WE() _
                    Or (gv_EsMenuPastisBeldezo() AndAlso Convert.ToInt32(SupervisorLabel.Tag) <> 22) Then

                consultaEmpleadosPres = 0
            End If

            'Si hay codigo de empleado
            'Si me llaman desde control de presencia con el codigo de empleado nos vamos directamente a determinar la accion a realizar.
            'Caso de llamada de control de presencia sin ser de entrada

            If Not Me.SupervisorLabel.Visible OrElse (Not UsuarioPolizaControlPresencia() AndAlso (gv_EsMenuPastisEsp_IN() Or gv_EsMenuPastisEsp_OUT())) Then
                ' The employee handler runs when the supervisor label is hidden, or on Pastis
                ' IN/OUT menus when the user lacks the presence policy. Otherwise the code is
                ' treated as a supervisor code.
                Call zPrActuarConCodigoEmpleado(codigoEmpleado, consultaEmpleadosPres)
            Else
                Call zPrActuarConCodigoSupervisor(codigoEmpleado, consultaEmpleadosPres)
            End If

        Else
            ' No code: clear every field and call fc_Cambio_de_Cajas.
            Me.SupervisorLabel.Text = ""
            Call zPrClearText(Me.SupervisorLabel)
            Call zPrClearText(Me.EmpleadoValue)
            Call zPrClearText(Me.ComentarioBox)
            Call zPrClearText(Me.PasswordBox)

            Call fc_Cambio_de_Cajas()


        End If
    End Sub

    ''' <summary>
    ''' Delegates to LimpiarCamposFiltros, which clears the same four fields as LimpiarCampos.
    ''' </summary>
    Private Sub LimpiarFiltros()
        Call LimpiarCamposFiltros()
    End Sub

    Private Sub LimpiarCamposFiltros()
        Call zPrClearText(Me.EmpleadoValue)
        Call zPrClearText(Me.SupervisorLabel)
        Call zPrClearText(Me.ComentarioBox)
        Call zPrClearText(Me.PasswordBox)
    End Sub

    ''' <summary>
    ''' Returns True when the two values render differently. Dates, chosen by the type of the
    ''' previous value, are compared as the day only, using the format "dd/MM/yyyy ". Example: the
    ''' same day at 10:00 and at 18:00 renders identically, so the result is False.
    ''' </summary>
    Private Function ValorModificado(ByVal im_ValAct As Object,
                                      ByVal im_ValAnt As Object,
                                      ByVal ip_NomCampo As String
                                      ) As Boolean
        Dim Formato As String

        Dim ls_valAct As String
        Dim ls_valAnt As String

        If TypeOf im_ValAnt Is Date Then '20100310
            Formato = "dd/MM/yyyy "
            ' DBNull or a non-date current value renders as NULL, so two such values compare
            ' equal.
            If im_ValAct Is System.DBNull.Value OrElse Not IsDate(im_ValAct) Then
                ls_valAct = "NULL"
            Else
                ls_valAct = "'" & CDate(im_ValAct).ToString(Formato) & "'"
            End If
            If im_ValAnt Is System.DBNull.Value OrElse Not IsDate(im_ValAnt) Then
                ls_valAnt = "NULL"
            Else
                ls_valAnt = "'" & CDate(im_ValAnt).ToString(Formato) & "'"
            End If
        Else
            ' Non-date values are compared by their CStr text. CStr of Nothing gives an empty
            ' string.
            ls_valAct = CStr(im_ValAct)
            ls_valAnt = CStr(im_ValAnt)
        End If

        Return ls_valAct <> ls_valAnt
    End Function

#End Region

#Region " control de presencia entrada/sortida en fichero "

    ''' <summary>
    ''' Clears the calculator, gives it focus, and hides its display.
    ''' </summary>
    Private Sub OcultarPantallaCalculadora()
        Calculadora.PulsarC()
        Calculadora.Focus()
        Calculadora.PantallaVisible = False
    End Sub

    ''' <summary>
    ''' Same clear and focus as OcultarPantallaCalculadora, but the display stays visible.
    ''' </summary>
    Private Sub ReiniciarCalculadora()
        Me.Calculadora.PulsarC()
        Me.Calculadora.Focus()
    End Sub

#End Region

#Region "TPV-Pastis WE   20110609"
    ''' <summary>
    ''' The filter's Comanda goes into SupervisorLabel.Tag. ProcesarCodigoEmpleado compares that Tag
    ''' with 22 on the Beldezo menu, and CargarAccionFiltro copies it into the employee box.
    ''' </summary>
    Private Sub SeleccionarFiltro(ByVal sender As FiltrosControlPresencia_Responsive.zTermFiltrosControlPresencia)
        Me.SupervisorLabel.Text = CStr(sender.Text)
        Me.SupervisorLabel.Tag = sender.Comanda

        Call CargarAccionFiltro()
    End Sub

    Private Sub CargarAccionFiltro()
        ' Clears the stored code so ProcesarCodigoEmpleado does not reuse a previous employee.
        Me.codigoEmpleado = ""

        ''Se informa auto. el codigo de super
        Call zPrFocoAcciones()
        Call zPrClearText(Me.Fecha)
        Call zPrClearText(Me.EmpleadoValue)
        Call zPrClearText(Me.PasswordBox)

        ' On the WE menu nothing happens after the fields are cleared.
        If gv_EsMenuPastisWE Then

        ElseIf gv_EsMenuPastisCtrlPresIN() Then

            ' The Tag is read into the employee box before the label is cleared below.
            Me.EmpleadoValue.Text = Me.SupervisorLabel.Tag

            Call zPrClearText(Me.Fecha)
            Call zPrClearText(Me.SupervisorLabel)
            Call zPrClearText(Me.PasswordBox)

            ' Runs with the filter's code in the employee box and the other fields cleared.
            Call ProcesarAccionPastis()

        End If
    End Sub

#End Region

#Region "Aceptar Codigo Empleado Negativo"

    ''' <summary>
    ''' A negative code goes through the same acceptance routine as any other code.
    ''' </summary>
    Private Sub AceptarCodigoEmpleadoNegativo()
        Call AceptarCodigoEmpleado()
    End Sub

#End Region

#Region "Botones"

    Private Sub AccesoComentariosButton_Click(sender As Object, e As EventArgs) Handles AccesoComentariosButton.Click

        ' Opens the comments access.
        Call AccederComentarios()

    End Sub

    Private Sub UpGridButton_Click(sender As Object, e As EventArgs) Handles UpGridButton.Click

        ' Moves the selection of the present-employees grid up one row.
        Call EmpleadosPresentesGrid.SeleccionarFilaAnterior()

    End Sub

    Private Sub DownGridButton_Click(sender As Object, e As EventArgs) Handles DownGridButton.Click

        ' Moves the selection of the present-employees grid down one row.
        Call EmpleadosPresentesGrid.SeleccionarFilaSiguiente()

    End Sub

    Private Sub BuscarComentarioButton_Click(sender As Object, e As EventArgs) Handles BuscarComentarioButton.Click

        Call fc_BuscarComentario()
    End Sub

    Private Sub BuscarPasswordButton_Click(sender As Object, e As EventArgs) Handles BuscarPasswordButton.Click

        ' Opens the users form.
        Call zPrIrFormulario(FblGestorUsuarios)

    End Sub


    Private Sub BuscarEmpleadoButton_Click(sender As Object, e As EventArgs) Handles BuscarEmpleadoButton.Click
        ' Opens the employee search form, then refreshes the screen.
        Call zPrIrFormulario(FblGestorEmpleados)
        RefrescarPantalla()
    End Sub


#End Region

#Region " Precarga del Ayudin "

    ''' <summary>
    ''' F1 reuses the employee search handler, including its refresh. F2 opens the users form
    ''' without refreshing.
    ''' </summary>
    Private Sub ControlPresenciaForm_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.F1 Then
            BuscarEmpleadoButton_Click(sender, e)
        ElseIf e.KeyCode = Keys.F2 Then
            Call zPrIrFormulario(FblGestorUsuarios)
        End If
    End Sub

#End Region

#Region " Eventos producidos desde el control calculadora "

    ''' <summary>
    ''' Subroutina para procesar el evento producido por el control calculadora al pulsar una tecla del teclado 
    ''' </summary>
    ''' <param name="sender">Parámetro predeterminado</param>
    ''' <remarks>L'esdeveniment de calcular s'aplica en el cas del tecleix numeric</remarks>
    Private Sub Calculadora_ItemExpressClick(sender As zCalculadora.zTecla) Handles Calculadora.zevItemExpressClick
        'IEX by TECLADO
        If sender.NomCol Is Nothing OrElse sender.NomCol = "" Then
            ' Keys without a column name count as accepting the typed employee code.
            Call AceptarCodigoEmpleadoNegativo()
        End If

    End Sub

    'CUENTA LAS PULSACIONES DE LA CANTIDAD EN LAS OPERACIONES CON BONOM
    Private Sub Calculadora_KeyDown() Handles Calculadora.zevKeyDown

        '20100625 si pasa la calc a estado de BONOM reiniciar la cuenta
        If gv_EsPreguntaBonom Then
            ' On a Bonom action, every key except "." restarts the press counter at 0.
            If (MyBase.m_Accion_Click = gc_strAccionBonomGrf OrElse MyBase.m_Accion_Click = gc_strAccionBonomTxt) AndAlso Not Calculadora.Pantalla_Char = "." Then
                ' Para que comienze siempre a 0
                contadorPulsaciones = 0
            End If

        End If

    End Sub

#End Region

#Region " Eventos producidos desde el control Calendario "

    ''' <summary>
    ''' Shows the calendar on the date field, subscribes aceptarCalendari to its item click, and
    ''' disables the main button bar while it is open.
    ''' </summary>
    Private Sub Fecha_Click() Handles Fecha.Click
        Call dtCalender.Show(Fecha)
        AddHandler dtCalender.zevItemClick, AddressOf aceptarCalendari
        Call BotoneraPrincipal.DeshabilitarTodo(True)
    End Sub
    ''' <summary>
    ''' Gaining focus opens the calendar in the same way as a click.
    ''' </summary>
    Private Sub Fecha_GotFocus(sender As Object, e As EventArgs) Handles Fecha.GotFocus
        Call dtCalender.Show(Fecha)
        AddHandler dtCalender.zevItemClick, AddressOf aceptarCalendari
        Call BotoneraPrincipal.DeshabilitarTodo(True)
    End Sub



#End Region

#Region " Botones personalizados "

    ''' <summary>
    ''' Refreshes the screen first, then clears the labels and input fields.
    ''' </summary>
    Private Sub LimpiarPantallaButton_ItemClick(ByVal sender As Object, ByVal e As EventArgs) Handles LimpiarPantallaButton.Click
        Call RefrescarPantalla()
        Call LimpiarEtiquetas()
    End Sub

    Private Sub LimpiarEtiquetas()
        ' The text is blanked before zPrClearText runs on the label.
        Me.SupervisorLabel.Text = ""
        Call zPrClearText(Me.SupervisorLabel)
        Call zPrClearText(Me.EmpleadoValue)
        Call zPrClearText(Me.ComentarioBox)
        Call zPrClearText(Me.PasswordBox)
    End Sub

    Private Sub AceptarButton_ItemClick(sender As Object, e As EventArgs) Handles AceptarButton.Click
        ' Both accept buttons run the same CSV write.
        Call fc_Escribir_CSV()
    End Sub

    Private Sub AceptarDosButton_ItemClick(sender As Object, e As EventArgs) Handles AceptarDosButton.Click
        Call fc_Escribir_CSV()
    End Sub

    Private Sub CancelarButton_ItemClick(sender As Object, e As EventArgs) Handles CancelarButton.Click
        ' Runs the CSV cancel routine.
        Call fc_Cancelar_CSV()
    End Sub

#End Region

#Region "Temporizador"
    ''' <summary>
    ''' The tick does nothing. Key presses and double clicks only restart the countdown.
    ''' </summary>
    Private Sub StartupTimer_Tick() Handles StartupTimer.Tick

    End Sub
    'Quitar el mensaje flotante de error
    Private Sub OcultarMensajeError()
        ' Hides the error label, clears it, and stops RefreshTimer so the message is not handled
        ' again.
        SupervisorLabel.Visible = False
        Call zPrClearText(SupervisorLabel)
        RefreshTimer.Enabled = False
    End Sub

#End Region

#Region "Gestion de Teclas FFunctionales"

    Private Sub ControlPresenciaForm_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Stop followed by Start restarts the countdown from zero on every key press.
        Call StartupTimer.Stop()
        StartupTimer.Start()
    End Sub

#End Region


#Region "Cambiar las TeclasFunción por doble click"
    Private Sub ControlPresenciaForm_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Me.MouseDoubleClick
        ' A double click restarts the timer in the same way as a key press.
        Call StartupTimer.Stop()
        StartupTimer.Start()
    End Sub


#End Region

End Class
