Imports CapaDatos
Imports CapaRecursos
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil

Partial Public Class EmployeeImportForm
    ''' <summary>
    ''' This must be assigned before ImportEmployees_Click runs, because the employee table pointer
    ''' is created from this object.
    ''' </summary>
    Private fatsDatabase As clsFatsBase

    ''' <summary>
    ''' Reads every record of the employee table, starting from the first, and saves each one as a
    ''' new employee keyed by field 1. Save errors are reported per record and do not stop the run.
    ''' </summary>
    Private Sub ImportEmployees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' One container serves the whole run. Each pass calls Nuevo on it and then Grabar. Every
        ' property this handler sets is assigned on every pass, through unconditional assignments
        ' or If/Else pairs, so no value set for one record carries into the next through this
        ' code.
        Dim employees As EmployeeContainer = New EmployeeContainer(False, False)

        Dim table As clsFatsTabla
        ' The pointer is a local variable, so each click creates its own pointer onto the employee
        ' table and reading starts again from the first record. If fatsDatabase is Nothing, this
        ' call throws a NullReferenceException before any record is read.
        table = fatsDatabase.CrearPunteroDeTabla(ETablas4D.Empleados, "")

        ' The same argument 1 is passed to LeerSiguiente at the end of each pass, so the first
        ' read and every later read use the same setting. For an empty table, if this read leaves
        ' ErrorFats nonzero, the loop body never runs, no employee is saved and control goes
        ' straight to nrb.
        table.LeerPrimero(1)

        ' The loop runs only while ErrorFats is 0 after LeerPrimero or LeerSiguiente. The first
        ' nonzero value ends the import and shows no message for it.
        While table.ErrorFats = 0 And table.ErrorFats = 0

            ' Nuevo is called first on each pass. Every field set below goes through
            ' __nd3bff2f46df9d97c71c9e1e2 and is saved by the Grabar call at the end of the pass.
            employees.Nuevo(table.Campo(1))
            ' Fields are not taken in numeric order. Nombre comes from field 3 and Direccion from
            ' field 6, then Poblacion, Nif and Tel_Fijo from fields 7 to 9. Fields 4 and 5 are
            ' read further down as numbers, and field 2 is never read by this handler.
            employees.__nd3bff2f46df9d97c71c9e1e2.Nombre = table.Campo(3)
            employees.__nd3bff2f46df9d97c71c9e1e2.Direccion = table.Campo(6)
            ' Every employee gets the same fixed postal code rather than one read from the source.
            ' Mobile phone and e-mail start blank.
            employees.__nd3bff2f46df9d97c71c9e1e2.Codigo_Postal = "08001"
            ' These text fields are copied as Campo returns them, without Trim, so any leading or
            ' trailing spaces in the source reach the saved employee unchanged.
            employees.__nd3bff2f46df9d97c71c9e1e2.Poblacion = table.Campo(7)
            employees.__nd3bff2f46df9d97c71c9e1e2.Nif = table.Campo(8)
            employees.__nd3bff2f46df9d97c71c9e1e2.Tel_Fijo = table.Campo(9)
            employees.__nd3bff2f46df9d97c71c9e1e2.Tel_Movil = ""
            employees.__nd3bff2f46df9d97c71c9e1e2.E_Mail = ""

            ' A non-numeric or blank commission type becomes 0. A numeric string is converted
            ' implicitly on assignment.
            If IsNumeric(table.Campo(4)) Then
                ' IsNumeric tests the raw text, so values with surrounding spaces or a sign can
                ' pass it. The assignment then depends on the language's implicit conversion from
                ' String to the property's type.
                employees.__nd3bff2f46df9d97c71c9e1e2.Tipo_Comision = table.Campo(4)
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Tipo_Comision = 0
            End If

            If IsNumeric(table.Campo(5)) Then
                ' Field 5 has the same guard as field 4, so a source value of "A" or an empty
                ' string stores 0 here.
                employees.__nd3bff2f46df9d97c71c9e1e2.Tipo_Empleado = table.Campo(5)
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Tipo_Empleado = 0
            End If

            ' The password is copied without Trim, so trailing spaces in field 11 become part of
            ' the stored password. Field 10, between the landline and the password, is not read.
            employees.__nd3bff2f46df9d97c71c9e1e2.PassWord = table.Campo(11)

            ' Field 12 is the password-activation flag that goes with the password in field 11.
            If table.Campo(12).Trim = "S" Then
                ' The check trims before comparing, so " S " counts as True, while "Si" fails the
                ' exact comparison and gives False.
                employees.__nd3bff2f46df9d97c71c9e1e2.Activar_PassWord = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Activar_PassWord = False
            End If

            ' A flag is True only when the trimmed field equals "S" exactly. A lowercase "s", "N",
            ' blank or any other text gives False. The same rule applies to every flag below.
            If table.Campo(14).Trim = "S" Then
                ' Field 13 is skipped, and Con_Presencia comes from field 14.
                employees.__nd3bff2f46df9d97c71c9e1e2.Con_Presencia = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Con_Presencia = False
            End If

            If table.Campo(15).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Zurdo = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Zurdo = False
            End If

            ' Fields 16 to 19 are copied straight into Codigo_Pulsera, Ruta_Grafico and the two
            ' Nombre_Abrev values, with no check or trimming. Unlike in FillArticleRow,
            ' Ruta_Grafico here is stored as read, with no rewriting of the path.
            employees.__nd3bff2f46df9d97c71c9e1e2.Codigo_Pulsera = table.Campo(16)
            employees.__nd3bff2f46df9d97c71c9e1e2.Ruta_Grafico = table.Campo(17)
            employees.__nd3bff2f46df9d97c71c9e1e2.Nombre_Abrev1 = table.Campo(18)
            employees.__nd3bff2f46df9d97c71c9e1e2.Nombre_Abrev2 = table.Campo(19)

            ' Source fields 21 to 40 map one to one, in order, onto the Opc_ options that follow.
            ' After that come fields 42, 43, 48, 50 and 51.
            If table.Campo(21).Trim = "S" Then
                ' Field 20 is not read, so the option mapping starts at field 21.
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_AnularLinea = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_AnularLinea = False
            End If

            If table.Campo(22).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_DtoLinea = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_DtoLinea = False
            End If

            If table.Campo(23).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Cobros = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Cobros = False
            End If

            If table.Campo(24).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_OtrasOpciones = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_OtrasOpciones = False
            End If

            If table.Campo(25).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_TicketsFactura = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_TicketsFactura = False
            End If

            If table.Campo(26).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_TraspasoMesas = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_TraspasoMesas = False
            End If

            If table.Campo(27).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_BorrarTicket = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_BorrarTicket = False
            End If

            If table.Campo(28).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Invitacion = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Invitacion = False
            End If

            If table.Campo(29).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Dto = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Dto = False
            End If

            If table.Campo(30).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Propina = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Propina = False
            End If

            If table.Campo(31).Trim = "S" Then
                ' As a worked case of the one-to-one mapping, field 31 is the eleventh option
                ' field and feeds Opc_Cajon, the eleventh option assigned in this run.
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Cajon = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Cajon = False
            End If


            If table.Campo(32).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_TransferenciaPago = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_TransferenciaPago = False
            End If

            If table.Campo(33).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_RepetirTicket = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_RepetirTicket = False
            End If

            'caja
            If table.Campo(34).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Caja = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Caja = False
            End If

            If table.Campo(35).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Personal = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Personal = False
            End If


            If table.Campo(36).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_AbonoTicket = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_AbonoTicket = False
            End If

            If table.Campo(37).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Utilidades = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Utilidades = False
            End If

            If table.Campo(38).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Precio = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Precio = False
            End If

            If table.Campo(39).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Comprobante = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Comprobante = False
            End If

            If table.Campo(40).Trim = "S" Then
                ' Field 40 closes the run of consecutive option fields.
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_DividirFactura = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_DividirFactura = False
            End If


            ' Field 41 is not read, so the next option jumps to field 42.
            If table.Campo(42).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Regalo = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Regalo = False
            End If

            If table.Campo(43).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_SepararFacturas = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_SepararFacturas = False
            End If

            ' This overrides the value read from field 15 earlier, so every imported employee is
            ' saved with Zurdo False.
            employees.__nd3bff2f46df9d97c71c9e1e2.Zurdo = False

            ' Fields 44 to 47 are skipped between Opc_SepararFacturas and this option, and field
            ' 49 is skipped between this option and the next.
            If table.Campo(48).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_AbonoPorLinea = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_AbonoPorLinea = False
            End If

            If table.Campo(50).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_AnularLineaCocina = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_AnularLineaCocina = False
            End If

            ' Field 51 is the highest source field this handler reads. Any later field in the
            ' employee table has no effect on the import.
            If table.Campo(51).Trim = "S" Then
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_ModificarPrecio = True
            Else
                employees.__nd3bff2f46df9d97c71c9e1e2.Opc_ModificarPrecio = False
            End If

            ' These values are the same for every imported employee, whatever the source holds.
            ' Supervisor is True and each option listed here is False.
            employees.__nd3bff2f46df9d97c71c9e1e2.Supervisor = True
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Reservas = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_VerBorrarCaja = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Informes = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_ConsultaDocumentos = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_ApuntesCaja = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Cierres = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Arqueo = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_ImpArqueoCiego = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_ImpArqueoGeneral = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_ImpArqueoSimple = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_ImpArqueoUnaSolaVez = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_CerrarTurno = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_CerrarDia = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_ConfInformesAut = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_LiquidacionCamareros = False
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_ConceptosCaja = False
            ' This fixed block is written after all the options driven by the source, so no source
            ' record can change these values. To bring one of these options in from the source,
            ' the assignment here has to be replaced by a field read.
            employees.__nd3bff2f46df9d97c71c9e1e2.Opc_Deposito = False

            ' A failed save only shows a message and then moves on. The loop continues with the
            ' next source record, so one bad record does not stop the run.
            If employees.Grabar(False, True, True, True) = False Then

                ' One message is shown for each record whose save fails, so a run with many
                ' failures needs one acknowledgement per failed record.
                zInterCU.MessageBoxOk(employees.CadenaExcepcion, MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            End If

            ' This read must happen on every pass, including after a failed save. Without it the
            ' same record stays current and ErrorFats never changes, so the loop never ends.
            table.LeerSiguiente(1)

        End While

        ' nrb is called once, after the loop ends on a nonzero ErrorFats, whether or not any save
        ' failed. An exception thrown inside the loop leaves the handler before this call, and
        ' every employee saved before it stays saved.
        nrb()
    End Sub

    ''' <summary>
    ''' Copies the table's current record into row. The caller must position the record first,
    ''' because this method neither moves nor checks it. A numeric field that fails IsNumeric
    ''' becomes 0. Text fields are copied as read, and only Descripcion is trimmed.
    ''' </summary>
    Private Sub FillArticleRow(ByVal table As clsFatsTabla, ByRef row As CapaDatos.DsArticulos.ArticulosRow)

        ' value is a scratch string shared by every decimal conversion and by the graphic path.
        ' Each branch assigns it just before reading it, so no text from one field reaches
        ' another. row is passed ByRef, yet the method only sets its properties and never replaces
        ' it, so the caller's variable still refers to the same row afterwards.
        Dim value As String = ""
        ' position holds the index of the last backslash in field 41. A value of 0 means the text
        ' has no backslash.
        Dim position As Integer = 0

        ' Field 1 is not read by this method, and the description starts at field 2.
        row.Descripcion = table.Campo(2).Trim

        ' Codes and integer settings are assigned without the period-to-comma swap that the
        ' amounts below use.
        If IsNumeric(table.Campo(3)) Then
            ' CodFamilia and CodSubfamilia come from fields 3 and 4. The raw string is handed to
            ' the typed row property, so the conversion is done implicitly under the current
            ' culture.
            row.CodFamilia = table.Campo(3)
        Else
            row.CodFamilia = 0
        End If

        If IsNumeric(table.Campo(4)) Then
            row.CodSubfamilia = table.Campo(4)
        Else
            row.CodSubfamilia = 0
        End If

        If table.Campo(24).Trim = "S" Then
            ' Flags here follow the same rule as the employee import: True only for a trimmed
            ' uppercase "S". Source field numbers jump around, so each flag's field has to be
            ' checked on its own line. This one uses field 24.
            row.Es_Inventariable = True
        Else
            row.Es_Inventariable = False
        End If

        If IsNumeric(table.Campo(19)) Then
            ' The purchase code Cod_IVA_Compra comes from field 19, with a 0 fallback and no comma
            ' swap.
            row.Cod_IVA_Compra = table.Campo(19)
        Else
            row.Cod_IVA_Compra = 0
        End If

        If IsNumeric(table.Campo(31)) Then
            ' The period is swapped for a comma before assignment, so a stored "12.50" is handed
            ' over as "12,50". That string reads as twelve and a half only under a culture whose
            ' decimal separator is a comma. Every Replace call below relies on the same
            ' assumption.
            value = Replace(table.Campo(31), ".", ",")
            ' IsNumeric sees the original text, period included. Only text that passes the test
            ' has its period replaced, so the check and the assigned string differ by that one
            ' character.
            row.Uds_Iniciales = value
        Else
            row.Uds_Iniciales = 0
        End If

        If IsNumeric(table.Campo(32)) Then
            value = Replace(table.Campo(32), ".", ",")
            row.Importe_Inicial = value
        Else
            row.Importe_Inicial = 0
        End If

        If IsNumeric(table.Campo(12)) Then
            value = Replace(table.Campo(12), ".", ",")
            ' Fields 12 to 15 feed Uds_Compra, Importe_Compra, PMC and UPC in that order, each
            ' with the same period-to-comma swap. For example, a field 14 of "3.75" is assigned to
            ' PMC as "3,75".
            row.Uds_Compra = value
        Else
            row.Uds_Compra = 0
        End If

        If IsNumeric(table.Campo(13)) Then
            value = Replace(table.Campo(13), ".", ",")
            row.Importe_Compra = value
        Else
            row.Importe_Compra = 0
        End If

        If IsNumeric(table.Campo(14)) Then
            value = Replace(table.Campo(14), ".", ",")
            row.PMC = value
        Else
            row.PMC = 0
        End If

        If IsNumeric(table.Campo(15)) Then
            value = Replace(table.Campo(15), ".", ",")
            row.UPC = value
        Else
            row.UPC = 0
        End If

        If IsNumeric(table.Campo(135)) Then
            ' The supplier from field 135 is handled like a code, with an IsNumeric guard, a 0
            ' fallback and no comma swap.
            row.Proveedor_Por_Defecto = table.Campo(135)
        Else
            row.Proveedor_Por_Defecto = 0
        End If

        ' Field 139 is copied with no numeric check and no trimming, unlike the numeric fields
        ' around it.
        row.Tipo_Envase_Unidad = table.Campo(139)
        ' Units per box and price per box always start at 0 for imported products.
        row.Uds_Por_Caja = 0
        row.Precio_Por_Caja = 0

        If table.Campo(37).Trim = "S" Then
            ' Emitir_Etiqueta comes from field 37.
            row.Emitir_Etiqueta = True
        Else
            row.Emitir_Etiqueta = False
        End If

        row.Descrip_Etiqueta_1 = table.Campo(123)
        row.Descrip_Etiqueta_2 = ""
        row.Descrip_Etiqueta_3 = ""


        If IsNumeric(table.Campo(140)) Then
            value = Replace(table.Campo(140), ".", ",")
            ' Fields 140 and 141 give Proporcion_Ud_Superior and Precio_Venta_Ud_Superior, and
            ' both go through the comma swap.
            row.Proporcion_Ud_Superior = value
        Else
            row.Proporcion_Ud_Superior = 0
        End If

        If IsNumeric(table.Campo(141)) Then
            value = Replace(table.Campo(141), ".", ",")
            row.Precio_Venta_Ud_Superior = value
        Else
            row.Precio_Venta_Ud_Superior = 0
        End If

        If table.Campo(8).Trim = "S" Then
            ' Es_Escandallado comes from field 8.
            row.Es_Escandallado = True
        Else
            row.Es_Escandallado = False
        End If

        ' Es_Autoescandallado is always False and has no source field.
        row.Es_Autoescandallado = False

        If IsNumeric(table.Campo(9)) Then
            value = Replace(table.Campo(9), ".", ",")
            ' Fields 9, 10 and 11 feed Uds_Escandalladas, Total_Escandallo_A_PMC and
            ' Total_Escandallo_A_UPC, in that order.
            row.Uds_Escandalladas = value
        Else
            row.Uds_Escandalladas = 0
        End If

        If IsNumeric(table.Campo(10)) Then
            value = Replace(table.Campo(10), ".", ",")
            row.Total_Escandallo_A_PMC = value
        Else
            row.Total_Escandallo_A_PMC = 0
        End If

        If IsNumeric(table.Campo(11)) Then
            value = Replace(table.Campo(11), ".", ",")
            row.Total_Escandallo_A_UPC = value
        Else
            row.Total_Escandallo_A_UPC = 0
        End If

        If table.Campo(142).Trim = "S" Then
            row.Cambiar_PVP_Entrar_AlbaC = True
        Else
            row.Cambiar_PVP_Entrar_AlbaC = False
        End If

        If IsNumeric(table.Campo(143)) Then
            value = Replace(table.Campo(143), ".", ",")
            ' Por_Increm_Precio_1 to 5 come from fields 143 to 147 in order. For example, field
            ' 145 feeds Por_Increm_Precio_3.
            row.Por_Increm_Precio_1 = value
        Else
            row.Por_Increm_Precio_1 = 0
        End If

        If IsNumeric(table.Campo(144)) Then
            value = Replace(table.Campo(144), ".", ",")
            row.Por_Increm_Precio_2 = value
        Else
            row.Por_Increm_Precio_2 = 0
        End If

        If IsNumeric(table.Campo(145)) Then
            value = Replace(table.Campo(145), ".", ",")
            row.Por_Increm_Precio_3 = value
        Else
            row.Por_Increm_Precio_3 = 0
        End If

        If IsNumeric(table.Campo(146)) Then
            value = Replace(table.Campo(146), ".", ",")
            row.Por_Increm_Precio_4 = value
        Else
            row.Por_Increm_Precio_4 = 0
        End If

        If IsNumeric(table.Campo(147)) Then
            value = Replace(table.Campo(147), ".", ",")
            row.Por_Increm_Precio_5 = value
        Else
            row.Por_Increm_Precio_5 = 0
        End If

        If IsNumeric(table.Campo(148)) Then
            ' Tipo_Redondeo from field 148 is handled as a code and skips the swap.
            ' Multiplo_Redondeo from field 149, right after it, is a decimal and gets the swap.
            row.Tipo_Redondeo = table.Campo(148)
        Else
            row.Tipo_Redondeo = 0
        End If

        If IsNumeric(table.Campo(149)) Then
            value = Replace(table.Campo(149), ".", ",")
            row.Multiplo_Redondeo = value
        Else
            row.Multiplo_Redondeo = 0
        End If

        If table.Campo(152).Trim = "S" Then
            ' The two cost and price flags come from fields 152 and 153.
            row.No_Dto_Compra_Calculo_Coste = True
        Else
            row.No_Dto_Compra_Calculo_Coste = False
        End If

        If table.Campo(153).Trim = "S" Then
            row.Cambiar_Precio_Si_Result_Mayor_Actual = True
        Else
            row.Cambiar_Precio_Si_Result_Mayor_Actual = False
        End If

        ' This overrides the value read from field 142 earlier, so every row leaves this method
        ' with Cambiar_PVP_Entrar_AlbaC False.
        row.Cambiar_PVP_Entrar_AlbaC = False

        If IsNumeric(table.Campo(40)) Then
            ' Cod_Depto_Venta comes from field 40 and is guarded like the other codes, with a 0
            ' fallback.
            row.Cod_Depto_Venta = table.Campo(40)
        Else
            row.Cod_Depto_Venta = 0
        End If

        ' InStrRev returns the position of the last backslash, and Mid keeps that backslash. So
        ' "C:\img\cafe.bmp" gives position 7, then "\cafe.bmp", and finally "@\Plus\cafe.bmp". A
        ' value with no backslash at all, even a bare file name, leaves Ruta_Grafico empty.
        position = InStrRev(table.Campo(41), "\")

        If position > 0 Then
            ' A value that ends in a backslash, such as "C:\img\", keeps only "\" here and ends up
            ' as "@\Plus\" with no file name.
            value = Mid(table.Campo(41), position)
            value = "@\Plus" + value
            row.Ruta_Grafico = value
        Else
            row.Ruta_Grafico = ""

        End If

        ' Fields 42, 43 and 44 feed the abbreviated, ticket and display descriptions, and fields
        ' 45 and 46 feed the first two graphic lines. All of them are copied untrimmed.
        row.Descripcion_Abreviada = table.Campo(42)
        row.Descripcion_Ticket = table.Campo(43)
        row.Descripcion_Display = table.Campo(44)
        ' The kitchen description and the third graphic line always start empty.
        row.Descripcion_Cocina = ""
        row.Descripcion_Graf_Lin_1 = table.Campo(45)
        row.Descripcion_Graf_Lin_2 = table.Campo(46)
        row.Descripcion_Graf_Lin_3 = ""

        ' When the source colour is not numeric, these fixed defaults are used instead of 0,
        ' unlike the other numeric fields.
        If IsNumeric(table.Campo(137)) Then
            ' Each colour falls back on its own, so a numeric background with a blank text colour
            ' keeps the source background and takes the fixed text default.
            row.Color_Fondo = table.Campo(137)
        Else
            row.Color_Fondo = 32768
        End If

        If IsNumeric(table.Campo(138)) Then
            row.Color_Letra = table.Campo(138)
        Else
            row.Color_Letra = 16777215
        End If


        If IsNumeric(table.Campo(67)) Then
            ' Codigo_IVA_Venta comes from field 67, well away from Cod_IVA_Compra at field 19.
            row.Codigo_IVA_Venta = table.Campo(67)
        Else
            row.Codigo_IVA_Venta = 0
        End If

        If IsNumeric(table.Campo(130)) Then
            ' Passing the value through CDec normalises its text, so "03" is stored as "3". A
            ' non-numeric value gives an empty string, not 0.
            row.Impresora_Aux = CDec(table.Campo(130)).ToString
        Else
            row.Impresora_Aux = ""
        End If

        If table.Campo(70).Trim = "S" Then
            ' The flags from here to Es_Avisar_Modific_Precio_Peso read fields 70, 131, 217, 69,
            ' 71, 80, 150, 38 and 220, in that order. Their order in the source has nothing to do
            ' with their order in this method.
            row.Es_Vendible = True
        Else
            row.Es_Vendible = False
        End If

        If table.Campo(131).Trim = "S" Then
            row.Es_Descripcion_Libre = True
        Else
            row.Es_Descripcion_Libre = False
        End If

        If table.Campo(217).Trim = "S" Then
            row.Es_Confirmacion_Precio = True
        Else
            row.Es_Confirmacion_Precio = False
        End If

        If table.Campo(69).Trim = "S" Then
            row.Es_Peso = True
        Else
            row.Es_Peso = False
        End If

        If table.Campo(71).Trim = "S" Then
            row.Es_Comisionable = True
        Else
            row.Es_Comisionable = False
        End If

        If table.Campo(80).Trim = "S" Then
            row.Es_Articulo_Dos_Por_Uno = True
        Else
            row.Es_Articulo_Dos_Por_Uno = False
        End If

        If table.Campo(150).Trim = "S" Then
            row.Es_No_Imprimir_Ticket_Si_Cero = True
        Else
            row.Es_No_Imprimir_Ticket_Si_Cero = False
        End If

        If table.Campo(38).Trim = "S" Then
            row.Es_No_Avisar_Si_Precio_O_Uds_Cero = True
        Else
            row.Es_No_Avisar_Si_Precio_O_Uds_Cero = False
        End If

        If table.Campo(220).Trim = "S" Then
            row.Es_Avisar_Modific_Precio_Peso = True
        Else
            row.Es_Avisar_Modific_Precio_Peso = False
        End If

        ' Selling prices PVP1 to PVP5 come from fields 47 to 51 in order. The matching commissions
        ' come from fields 72 to 76.
        If IsNumeric(table.Campo(47)) Then
            value = Replace(table.Campo(47), ".", ",")
            row.PVP1 = value
        Else
            row.PVP1 = 0
        End If

        If IsNumeric(table.Campo(48)) Then
            value = Replace(table.Campo(48), ".", ",")
            row.PVP2 = value
        Else
            row.PVP2 = 0
        End If

        If IsNumeric(table.Campo(49)) Then
            value = Replace(table.Campo(49), ".", ",")
            row.PVP3 = value
        Else
            row.PVP3 = 0
        End If

        If IsNumeric(table.Campo(50)) Then
            value = Replace(table.Campo(50), ".", ",")
            row.PVP4 = value
        Else
            row.PVP4 = 0
        End If

        If IsNumeric(table.Campo(51)) Then
            value = Replace(table.Campo(51), ".", ",")
            row.PVP5 = value
        Else
            row.PVP5 = 0
        End If

        If IsNumeric(table.Campo(72)) Then
            value = Replace(table.Campo(72), ".", ",")
            ' Por_Comision1 to 5 come from fields 72 to 76. For example, a field 74 of "2.5" is
            ' assigned to Por_Comision3 as "2,5".
            row.Por_Comision1 = value
        Else
            row.Por_Comision1 = 0
        End If

        If IsNumeric(table.Campo(73)) Then
            value = Replace(table.Campo(73), ".", ",")
            row.Por_Comision2 = value
        Else
            row.Por_Comision2 = 0
        End If

        If IsNumeric(table.Campo(74)) Then
            value = Replace(table.Campo(74), ".", ",")
            row.Por_Comision3 = value
        Else
            row.Por_Comision3 = 0
        End If

        If IsNumeric(table.Campo(75)) Then
            value = Replace(table.Campo(75), ".", ",")
            row.Por_Comision4 = value
        Else
            row.Por_Comision4 = 0
        End If

        If IsNumeric(table.Campo(76)) Then
            value = Replace(table.Campo(76), ".", ",")
            row.Por_Comision5 = value
        Else
            row.Por_Comision5 = 0
        End If

        ' Portion 1 takes only its description from the source. No activation flag is set for it.
        row.Descripcion_Proporcion_1 = table.Campo(202)


        ' Portion fields follow a fixed stride. Portion 2 uses fields 82 to 89 and portion 3 uses
        ' 90 to 97. Portions 4 to 9 start at 154 + 8 × (n − 4). In each block the first field is
        ' the activation flag, the next is the description, the next five are PVP1 to PVP5 and the
        ' last is the quantity to deduct. For example, portion 5 is 162 flag, 163 description, 164
        ' to 168 prices and 169 quantity.
        If table.Campo(82).Trim = "S" Then
            ' Portion 9 follows the same stride: 154 + 8 × 5 = 194 for the flag, then 195 for the
            ' description, 196 to 200 for the prices and 201 for the quantity. Portion 1's
            ' description sits just after that block, at field 202.
            row.Es_Activar_Proporcion_2 = True
        Else
            row.Es_Activar_Proporcion_2 = False
        End If

        If table.Campo(90).Trim = "S" Then
            row.Es_Activar_Proporcion_3 = True
        Else
            row.Es_Activar_Proporcion_3 = False
        End If

        If table.Campo(154).Trim = "S" Then
            row.Es_Activar_Proporcion_4 = True
        Else
            row.Es_Activar_Proporcion_4 = False
        End If

        If table.Campo(162).Trim = "S" Then
            row.Es_Activar_Proporcion_5 = True
        Else
            row.Es_Activar_Proporcion_5 = False
        End If


        If table.Campo(170).Trim = "S" Then
            row.Es_Activar_Proporcion_6 = True
        Else
            row.Es_Activar_Proporcion_6 = False
        End If

        If table.Campo(178).Trim = "S" Then
            row.Es_Activar_Proporcion_7 = True
        Else
            row.Es_Activar_Proporcion_7 = False
        End If

        If table.Campo(186).Trim = "S" Then
            row.Es_Activar_Proporcion_8 = True
        Else
            row.Es_Activar_Proporcion_8 = False
        End If

        If table.Campo(194).Trim = "S" Then
            row.Es_Activar_Proporcion_9 = True
        Else
            row.Es_Activar_Proporcion_9 = False
        End If

        If IsNumeric(table.Campo(89)) Then
            value = Replace(table.Campo(89), ".", ",")
            ' The quantity to deduct is the eighth field of each portion block. That gives 89 for
            ' portion 2, 97 for portion 3 and 161 + 8 × (n − 4) for portions 4 to 9, so portion 7
            ' reads field 185.
            row.Cantidad_Descontar_Proporcion_2 = value
        Else
            row.Cantidad_Descontar_Proporcion_2 = 0
        End If

        If IsNumeric(table.Campo(97)) Then
            value = Replace(table.Campo(97), ".", ",")
            row.Cantidad_Descontar_Proporcion_3 = value
        Else
            row.Cantidad_Descontar_Proporcion_3 = 0
        End If

        If IsNumeric(table.Campo(161)) Then
            value = Replace(table.Campo(161), ".", ",")
            row.Cantidad_Descontar_Proporcion_4 = value
        Else
            row.Cantidad_Descontar_Proporcion_4 = 0
        End If

        If IsNumeric(table.Campo(169)) Then
            value = Replace(table.Campo(169), ".", ",")
            row.Cantidad_Descontar_Proporcion_5 = value
        Else
            row.Cantidad_Descontar_Proporcion_5 = 0
        End If

        If IsNumeric(table.Campo(177)) Then
            value = Replace(table.Campo(177), ".", ",")
            row.Cantidad_Descontar_Proporcion_6 = value
        Else
            row.Cantidad_Descontar_Proporcion_6 = 0
        End If

        If IsNumeric(table.Campo(185)) Then
            value = Replace(table.Campo(185), ".", ",")
            row.Cantidad_Descontar_Proporcion_7 = value
        Else
            row.Cantidad_Descontar_Proporcion_7 = 0
        End If

        If IsNumeric(table.Campo(193)) Then
            value = Replace(table.Campo(193), ".", ",")
            row.Cantidad_Descontar_Proporcion_8 = value
        Else
            row.Cantidad_Descontar_Proporcion_8 = 0
        End If

        If IsNumeric(table.Campo(201)) Then
            value = Replace(table.Campo(201), ".", ",")
            row.Cantidad_Descontar_Proporcion_9 = value
        Else
            row.Cantidad_Descontar_Proporcion_9 = 0
        End If

        ' Descriptions are the second field of each block and are copied untrimmed, so portion 4
        ' reads field 155, one after its flag at 154.
        row.Descripcion_Proporcion_2 = table.Campo(83)
        row.Descripcion_Proporcion_3 = table.Campo(91)
        row.Descripcion_Proporcion_4 = table.Campo(155)
        row.Descripcion_Proporcion_5 = table.Campo(163)
        row.Descripcion_Proporcion_6 = table.Campo(171)
        row.Descripcion_Proporcion_7 = table.Campo(179)
        row.Descripcion_Proporcion_8 = table.Campo(187)
        row.Descripcion_Proporcion_9 = table.Campo(195)

        If IsNumeric(table.Campo(84)) Then
            value = Replace(table.Campo(84), ".", ",")
            ' A portion's PVP1 is its block start + 2. That gives 84 for portion 2, 92 for portion
            ' 3 and 156 for portion 4.
            row.PVP1_Proporcion_2 = value
        Else
            row.PVP1_Proporcion_2 = 0
        End If

        If IsNumeric(table.Campo(92)) Then
            value = Replace(table.Campo(92), ".", ",")
            row.PVP1_Proporcion_3 = value
        Else
            row.PVP1_Proporcion_3 = 0
        End If

        If IsNumeric(table.Campo(156)) Then
            value = Replace(table.Campo(156), ".", ",")
            row.PVP1_Proporcion_4 = value
        Else
            row.PVP1_Proporcion_4 = 0
        End If

        If IsNumeric(table.Campo(164)) Then
            value = Replace(table.Campo(164), ".", ",")
            row.PVP1_Proporcion_5 = value
        Else
            row.PVP1_Proporcion_5 = 0
        End If

        If IsNumeric(table.Campo(172)) Then
            value = Replace(table.Campo(172), ".", ",")
            row.PVP1_Proporcion_6 = value
        Else
            row.PVP1_Proporcion_6 = 0
        End If


        If IsNumeric(table.Campo(180)) Then
            value = Replace(table.Campo(180), ".", ",")
            row.PVP1_Proporcion_7 = value
        Else
            row.PVP1_Proporcion_7 = 0
        End If

        If IsNumeric(table.Campo(188)) Then
            value = Replace(table.Campo(188), ".", ",")
            row.PVP1_Proporcion_8 = value
        Else
            row.PVP1_Proporcion_8 = 0
        End If


        If IsNumeric(table.Campo(196)) Then
            value = Replace(table.Campo(196), ".", ",")
            row.PVP1_Proporcion_9 = value
        Else
            row.PVP1_Proporcion_9 = 0
        End If


        ' PVP2 is block start + 3, so portion 2 reads field 85 and portion 6, whose block starts
        ' at 170, reads field 173.
        If IsNumeric(table.Campo(85)) Then
            value = Replace(table.Campo(85), ".", ",")
            row.PVP2_Proporcion_2 = value
        Else
            row.PVP2_Proporcion_2 = 0
        End If

        If IsNumeric(table.Campo(93)) Then
            value = Replace(table.Campo(93), ".", ",")
            row.PVP2_Proporcion_3 = value
        Else
            row.PVP2_Proporcion_3 = 0
        End If

        If IsNumeric(table.Campo(157)) Then
            value = Replace(table.Campo(157), ".", ",")
            row.PVP2_Proporcion_4 = value
        Else
            row.PVP2_Proporcion_4 = 0
        End If

        If IsNumeric(table.Campo(165)) Then
            value = Replace(table.Campo(165), ".", ",")
            row.PVP2_Proporcion_5 = value
        Else
            row.PVP2_Proporcion_5 = 0
        End If


        If IsNumeric(table.Campo(173)) Then
            value = Replace(table.Campo(173), ".", ",")
            row.PVP2_Proporcion_6 = value
        Else
            row.PVP2_Proporcion_6 = 0
        End If


        If IsNumeric(table.Campo(181)) Then
            value = Replace(table.Campo(181), ".", ",")
            row.PVP2_Proporcion_7 = value
        Else
            row.PVP2_Proporcion_7 = 0
        End If


        If IsNumeric(table.Campo(189)) Then
            value = Replace(table.Campo(189), ".", ",")
            row.PVP2_Proporcion_8 = value
        Else
            row.PVP2_Proporcion_8 = 0
        End If


        If IsNumeric(table.Campo(197)) Then
            value = Replace(table.Campo(197), ".", ",")
            row.PVP2_Proporcion_9 = value
        Else
            row.PVP2_Proporcion_9 = 0
        End If


        ' PVP3 is block start + 4. Portion 8's block starts at 186, so its PVP3 comes from field
        ' 190.
        If IsNumeric(table.Campo(86)) Then
            value = Replace(table.Campo(86), ".", ",")
            row.PVP3_Proporcion_2 = value
        Else
            row.PVP3_Proporcion_2 = 0
        End If

        If IsNumeric(table.Campo(94)) Then
            value = Replace(table.Campo(94), ".", ",")
            row.PVP3_Proporcion_3 = value
        Else
            row.PVP3_Proporcion_3 = 0
        End If

        If IsNumeric(table.Campo(158)) Then
            value = Replace(table.Campo(158), ".", ",")
            row.PVP3_Proporcion_4 = value
        Else
            row.PVP3_Proporcion_4 = 0
        End If


        If IsNumeric(table.Campo(166)) Then
            value = Replace(table.Campo(166), ".", ",")
            row.PVP3_Proporcion_5 = value
        Else
            row.PVP3_Proporcion_5 = 0
        End If

        If IsNumeric(table.Campo(174)) Then
            value = Replace(table.Campo(174), ".", ",")
            row.PVP3_Proporcion_6 = value
        Else
            row.PVP3_Proporcion_6 = 0
        End If

        If IsNumeric(table.Campo(182)) Then
            value = Replace(table.Campo(182), ".", ",")
            row.PVP3_Proporcion_7 = value
        Else
            row.PVP3_Proporcion_7 = 0
        End If


        If IsNumeric(table.Campo(190)) Then
            value = Replace(table.Campo(190), ".", ",")
            row.PVP3_Proporcion_8 = value
        Else
            row.PVP3_Proporcion_8 = 0
        End If

        If IsNumeric(table.Campo(198)) Then
            value = Replace(table.Campo(198), ".", ",")
            row.PVP3_Proporcion_9 = value
        Else
            row.PVP3_Proporcion_9 = 0
        End If


        ' PVP4 is block start + 5, so portion 3 reads field 95 and portion 9 reads field 199.
        If IsNumeric(table.Campo(87)) Then
            value = Replace(table.Campo(87), ".", ",")
            row.PVP4_Proporcion_2 = value
        Else
            row.PVP4_Proporcion_2 = 0
        End If

        If IsNumeric(table.Campo(95)) Then
            value = Replace(table.Campo(95), ".", ",")
            row.PVP4_Proporcion_3 = value
        Else
            row.PVP4_Proporcion_3 = 0
        End If

        If IsNumeric(table.Campo(159)) Then
            value = Replace(table.Campo(159), ".", ",")
            row.PVP4_Proporcion_4 = value
        Else
            row.PVP4_Proporcion_4 = 0
        End If

        If IsNumeric(table.Campo(167)) Then
            value = Replace(table.Campo(167), ".", ",")
            row.PVP4_Proporcion_5 = value
        Else
            row.PVP4_Proporcion_5 = 0
        End If

        If IsNumeric(table.Campo(175)) Then
            value = Replace(table.Campo(175), ".", ",")
            row.PVP4_Proporcion_6 = value
        Else
            row.PVP4_Proporcion_6 = 0
        End If

        If IsNumeric(table.Campo(183)) Then
            value = Replace(table.Campo(183), ".", ",")
            row.PVP4_Proporcion_7 = value
        Else
            row.PVP4_Proporcion_7 = 0
        End If

        If IsNumeric(table.Campo(191)) Then
            value = Replace(table.Campo(191), ".", ",")
            row.PVP4_Proporcion_8 = value
        Else
            row.PVP4_Proporcion_8 = 0
        End If

        If IsNumeric(table.Campo(199)) Then
            value = Replace(table.Campo(199), ".", ",")
            row.PVP4_Proporcion_9 = value
        Else
            row.PVP4_Proporcion_9 = 0
        End If

        ' PVP5 is the last price, at block start + 6. Portion 2 reads field 88, just before its
        ' quantity at field 89.
        If IsNumeric(table.Campo(88)) Then
            value = Replace(table.Campo(88), ".", ",")
            row.PVP5_Proporcion_2 = value
        Else
            row.PVP5_Proporcion_2 = 0
        End If

        If IsNumeric(table.Campo(96)) Then
            value = Replace(table.Campo(96), ".", ",")
            row.PVP5_Proporcion_3 = value
        Else
            row.PVP5_Proporcion_3 = 0
        End If

        If IsNumeric(table.Campo(160)) Then
            value = Replace(table.Campo(160), ".", ",")
            row.PVP5_Proporcion_4 = value
        Else
            row.PVP5_Proporcion_4 = 0
        End If

        If IsNumeric(table.Campo(168)) Then
            value = Replace(table.Campo(168), ".", ",")
            row.PVP5_Proporcion_5 = value
        Else
            row.PVP5_Proporcion_5 = 0
        End If

        If IsNumeric(table.Campo(176)) Then
            value = Replace(table.Campo(176), ".", ",")
            row.PVP5_Proporcion_6 = value
        Else
            row.PVP5_Proporcion_6 = 0
        End If

        If IsNumeric(table.Campo(184)) Then
            value = Replace(table.Campo(184), ".", ",")
            row.PVP5_Proporcion_7 = value
        Else
            row.PVP5_Proporcion_7 = 0
        End If

        If IsNumeric(table.Campo(192)) Then
            value = Replace(table.Campo(192), ".", ",")
            row.PVP5_Proporcion_8 = value
        Else
            row.PVP5_Proporcion_8 = 0
        End If

        If IsNumeric(table.Campo(200)) Then
            value = Replace(table.Campo(200), ".", ",")
            row.PVP5_Proporcion_9 = value
        Else
            row.PVP5_Proporcion_9 = 0
        End If

        ' Every portion is imported with 0 as the PLU to deduct, whatever the source holds.
        row.PLU_Descontar_Proporcion_2 = 0
        row.PLU_Descontar_Proporcion_3 = 0
        row.PLU_Descontar_Proporcion_4 = 0
        row.PLU_Descontar_Proporcion_5 = 0
        row.PLU_Descontar_Proporcion_6 = 0
        row.PLU_Descontar_Proporcion_7 = 0
        row.PLU_Descontar_Proporcion_8 = 0
        row.PLU_Descontar_Proporcion_9 = 0

        ' Codigo_Perfil_Comentario is always 0 and has no source field.
        row.Codigo_Perfil_Comentario = 0

        If table.Campo(68).Trim = "S" Then
            ' Es_Combinable comes from field 68, just before the combo prices that begin at field
            ' 57.
            row.Es_Combinable = True
        Else
            row.Es_Combinable = False
        End If

        ' Base combo prices come from fields 57 to 61 and auxiliary combo prices from fields 62 to
        ' 66, each in level order 1 to 5.
        If IsNumeric(table.Campo(57)) Then
            value = Replace(table.Campo(57), ".", ",")
            row.Precio_Base_Combinado_1 = value
        Else
            row.Precio_Base_Combinado_1 = 0
        End If

        If IsNumeric(table.Campo(58)) Then
            value = Replace(table.Campo(58), ".", ",")
            row.Precio_Base_Combinado_2 = value
        Else
            row.Precio_Base_Combinado_2 = 0
        End If

        If IsNumeric(table.Campo(59)) Then
            value = Replace(table.Campo(59), ".", ",")
            row.Precio_Base_Combinado_3 = value
        Else
            row.Precio_Base_Combinado_3 = 0
        End If

        If IsNumeric(table.Campo(60)) Then
            value = Replace(table.Campo(60), ".", ",")
            row.Precio_Base_Combinado_4 = value
        Else
            row.Precio_Base_Combinado_4 = 0
        End If

        If IsNumeric(table.Campo(61)) Then
            value = Replace(table.Campo(61), ".", ",")
            row.Precio_Base_Combinado_5 = value
        Else
            row.Precio_Base_Combinado_5 = 0
        End If

        If IsNumeric(table.Campo(62)) Then
            value = Replace(table.Campo(62), ".", ",")
            row.Precio_Aux_Combinado_1 = value
        Else
            row.Precio_Aux_Combinado_1 = 0
        End If

        If IsNumeric(table.Campo(63)) Then
            value = Replace(table.Campo(63), ".", ",")
            row.Precio_Aux_Combinado_2 = value
        Else
            row.Precio_Aux_Combinado_2 = 0
        End If

        If IsNumeric(table.Campo(64)) Then
            value = Replace(table.Campo(64), ".", ",")
            row.Precio_Aux_Combinado_3 = value
        Else
            row.Precio_Aux_Combinado_3 = 0
        End If

        If IsNumeric(table.Campo(65)) Then
            value = Replace(table.Campo(65), ".", ",")
            row.Precio_Aux_Combinado_4 = value
        Else
            row.Precio_Aux_Combinado_4 = 0
        End If

        If IsNumeric(table.Campo(66)) Then
            value = Replace(table.Campo(66), ".", ",")
            row.Precio_Aux_Combinado_5 = value
        Else
            row.Precio_Aux_Combinado_5 = 0
        End If


        If table.Campo(151).Trim = "S" Then
            ' Es_Activar_Siempre_Combinado comes from field 151.
            row.Es_Activar_Siempre_Combinado = True
        Else
            row.Es_Activar_Siempre_Combinado = False
        End If

        If IsNumeric(table.Campo(136)) Then
            ' CInt rounds fractional values to the nearest integer, with halves going to the even
            ' neighbour, so 2.5 becomes 2 and 3.5 becomes 4. These combo settings skip the comma
            ' swap.
            row.Obligatoriedad_Combinado = CInt(table.Campo(136))
        Else
            row.Obligatoriedad_Combinado = 0
        End If

        If IsNumeric(table.Campo(121)) Then
            ' Like Obligatoriedad_Combinado, the codes from fields 121, 120 and 132 go through
            ' CInt. A numeric text beyond the Integer range passes IsNumeric, but CInt then throws
            ' an OverflowException, and the method exits with every property set so far already
            ' written to row.
            row.Tipo_Asociacion_Combinado = CInt(table.Campo(121))
        Else
            row.Tipo_Asociacion_Combinado = 0
        End If

        If IsNumeric(table.Campo(120)) Then
            row.Codigo_Depto_Asoc_Combinado = CInt(table.Campo(120))
        Else
            row.Codigo_Depto_Asoc_Combinado = 0
        End If


        If IsNumeric(table.Campo(132)) Then
            row.Codigo_Maxipantalla_Asoc_Combinado = CInt(table.Campo(132))
        Else
            row.Codigo_Maxipantalla_Asoc_Combinado = 0
        End If

        If table.Campo(124).Trim = "S" Then
            ' The points settings use field 124 for the flag, then fields 125, 218 and 219 for
            ' Puntos_Extra, Puntos_Por_Cada_X_Importe and Puntos_Regalar_Y_Puntos. All three
            ' values are decimals with the comma swap.
            row.Es_Articulo_Con_Puntos = True
        Else
            row.Es_Articulo_Con_Puntos = False
        End If

        If IsNumeric(table.Campo(125)) Then
            value = Replace(table.Campo(125), ".", ",")
            row.Puntos_Extra = value
        Else
            row.Puntos_Extra = 0
        End If

        If IsNumeric(table.Campo(218)) Then
            value = Replace(table.Campo(218), ".", ",")
            row.Puntos_Por_Cada_X_Importe = value
        Else
            row.Puntos_Por_Cada_X_Importe = 0
        End If

        If IsNumeric(table.Campo(219)) Then
            value = Replace(table.Campo(219), ".", ",")
            row.Puntos_Regalar_Y_Puntos = value
        Else
            row.Puntos_Regalar_Y_Puntos = 0
        End If


        If table.Campo(126).Trim = "S" Then
            ' Es_Articulo_Regalo comes from field 126, and the points it needs come from field
            ' 127.
            row.Es_Articulo_Regalo = True
        Else
            row.Es_Articulo_Regalo = False
        End If

        If IsNumeric(table.Campo(127)) Then
            value = Replace(table.Campo(127), ".", ",")
            row.Puntos_Necesarios_Articulo_Regalo = value
        Else
            row.Puntos_Necesarios_Articulo_Regalo = 0
        End If

        If table.Campo(81).Trim = "S" Then
            ' Es_Modificado_Etiquetas comes from field 81, the field just before portion 2's block
            ' at 82.
            row.Es_Modificado_Etiquetas = True
        Else
            row.Es_Modificado_Etiquetas = False
        End If

        ' These menu and combo settings are the same fixed values for every imported product
        ' rather than read from the source.
        row.Es_PlatoDeMenu = False
        row.CodigoAsocMenu = 0
        row.CodigoAsocFastFood = 0
        row.Descripcion_Combinado = ""
        ' Day and month are both 01, so this literal parses to the same date under both day-first
        ' and month-first cultures.
        row.UltimaFechaUPC = CDate("01/01/1900")

        If table.Campo(118).Trim = "S" Then
            ' The last two flags come from fields 118 and 134. They are set after the fixed
            ' defaults, so nothing later in the method changes them.
            row.ActivarComentAuto = True
        Else
            row.ActivarComentAuto = False
        End If

        If table.Campo(134).Trim = "S" Then
            row.Precio_Modificable = True
        Else
            row.Precio_Modificable = False
        End If

    End Sub


End Class
