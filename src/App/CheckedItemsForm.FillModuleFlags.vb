Partial Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Copies the current permission values into row x, in the column order of the active profile.
    ''' This is a snapshot: later changes to AccessRights.CurrentUser are not seen until this runs
    ''' again. Columns past the profile's last one are not written and keep their earlier values. x
    ''' must be a valid row index.
    ''' </summary>
    Private Sub FillModuleFlags(ByVal x As Integer)
        ' The blocks are separate Ifs rather than ElseIf, but each tests a different value of a
        ' field the method doesn't change, so only one can match per call. This profile fills
        ' columns 0 to 19.
        If _profileKind = 1 Then

            ' Columns 0 to 2 hold ParamGenerales, Iva and FormasPago under every profile handled
            ' here, so only those three can be read by a fixed index without checking
            ' _profileKind. From column 3 on the layouts split. For example, Empleados is column 8
            ' under profiles 1, 3, 2, 9 and 5, column 7 under 12, 19, 7 and 8, and column 6 under
            ' profile 6.
            _checkedItems(x, 0) = AccessRights.CurrentUser.Ficheros_ParamGenerales
            _checkedItems(x, 1) = AccessRights.CurrentUser.Ficheros_Iva
            _checkedItems(x, 2) = AccessRights.CurrentUser.Ficheros_FormasPago
            _checkedItems(x, 3) = AccessRights.CurrentUser.Ficheros_Impresoras
            _checkedItems(x, 4) = AccessRights.CurrentUser.Ficheros_Locales
            _checkedItems(x, 5) = AccessRights.CurrentUser.Ficheros_TiposMoneda
            _checkedItems(x, 6) = AccessRights.CurrentUser.Ficheros_Turnos
            _checkedItems(x, 7) = AccessRights.CurrentUser.Ficheros_Poblaciones
            _checkedItems(x, 8) = AccessRights.CurrentUser.Ficheros_Empleados
            _checkedItems(x, 9) = AccessRights.CurrentUser.Ficheros_Clientes
            _checkedItems(x, 10) = AccessRights.CurrentUser.Ficheros_Salones
            _checkedItems(x, 11) = AccessRights.CurrentUser.Ficheros_DisenoSalones
            _checkedItems(x, 12) = AccessRights.CurrentUser.Ficheros_TipoEmpleado
            _checkedItems(x, 13) = AccessRights.CurrentUser.Ficheros_Series
            ' Columns 14 to 19 are where profile 1 parts from the profiles that share its first 14
            ' columns. Profile 9 stops after Idiomas at 16, profile 5 inserts RelacionesPublicas
            ' at 15, and profile 3 moves all six of these entries to 19 to 24.
            _checkedItems(x, 14) = AccessRights.CurrentUser.Gestion_TiposClientes
            _checkedItems(x, 15) = AccessRights.CurrentUser.Gestion_ModMasivaClientes
            ' Idiomas sits at a different column under most profiles: 16 for 1 and 9, 21 for 3, 14
            ' for 2, 10 for 12, 12 for 19, 18 for 5, 13 for 7 and 11 for 8. Profile 6 has no
            ' Idiomas column.
            _checkedItems(x, 16) = AccessRights.CurrentUser.Ficheros_Idiomas
            _checkedItems(x, 17) = AccessRights.CurrentUser.Ficheros_ConfigEncargos
            _checkedItems(x, 18) = AccessRights.CurrentUser.Ficheros_PerfilReservas
            _checkedItems(x, 19) = AccessRights.CurrentUser.Ficheros_CalendarioReservas

        End If
        ' When _profileKind is none of the ten values tested in this method (1, 2, 3, 5, 6, 7, 8,
        ' 9, 12 and 19), no block runs and row x is left exactly as it was, with no error raised.
        If _profileKind = 3 Then 'Especial_Solnegocio

            ' This block writes the highest column of any profile here, 24, so the second
            ' dimension of _checkedItems must reach at least 24 while profile 3 is active. If it
            ' is shorter, the first assignment past the bound throws IndexOutOfRangeException, and
            ' the lower columns of the row have already been overwritten by then.
            _checkedItems(x, 0) = AccessRights.CurrentUser.Ficheros_ParamGenerales
            _checkedItems(x, 1) = AccessRights.CurrentUser.Ficheros_Iva
            _checkedItems(x, 2) = AccessRights.CurrentUser.Ficheros_FormasPago
            _checkedItems(x, 3) = AccessRights.CurrentUser.Ficheros_Impresoras
            _checkedItems(x, 4) = AccessRights.CurrentUser.Ficheros_Locales
            _checkedItems(x, 5) = AccessRights.CurrentUser.Ficheros_TiposMoneda
            _checkedItems(x, 6) = AccessRights.CurrentUser.Ficheros_Turnos
            _checkedItems(x, 7) = AccessRights.CurrentUser.Ficheros_Poblaciones
            _checkedItems(x, 8) = AccessRights.CurrentUser.Ficheros_Empleados
            _checkedItems(x, 9) = AccessRights.CurrentUser.Ficheros_Clientes
            _checkedItems(x, 10) = AccessRights.CurrentUser.Ficheros_Salones
            _checkedItems(x, 11) = AccessRights.CurrentUser.Ficheros_DisenoSalones
            _checkedItems(x, 12) = AccessRights.CurrentUser.Ficheros_TipoEmpleado
            _checkedItems(x, 13) = AccessRights.CurrentUser.Ficheros_Series
            ' From column 14 on, this profile adds five _SDO columns. The shared entries after
            ' them sit five places later than under profile 1; for example, Idiomas is column 21
            ' here and 16 there.
            _checkedItems(x, 14) = AccessRights.CurrentUser.Ficheros_Zonas_SDO
            _checkedItems(x, 15) = AccessRights.CurrentUser.Ficheros_Calles_SDO
            _checkedItems(x, 16) = AccessRights.CurrentUser.Ficheros_Repartidores_SDO
            _checkedItems(x, 17) = AccessRights.CurrentUser.Ficheros_Clientes_SDO
            _checkedItems(x, 18) = AccessRights.CurrentUser.Ficheros_Config_SDO
            _checkedItems(x, 19) = AccessRights.CurrentUser.Gestion_TiposClientes
            _checkedItems(x, 20) = AccessRights.CurrentUser.Gestion_ModMasivaClientes
            _checkedItems(x, 21) = AccessRights.CurrentUser.Ficheros_Idiomas
            _checkedItems(x, 22) = AccessRights.CurrentUser.Ficheros_ConfigEncargos
            _checkedItems(x, 23) = AccessRights.CurrentUser.Ficheros_PerfilReservas
            _checkedItems(x, 24) = AccessRights.CurrentUser.Ficheros_CalendarioReservas

        End If


        'Ficheros para colegios
        If _profileKind = 2 Then 'Especial_ColegioHistorial

            ' Fills columns 0 to 14. With no salon columns, TipoEmpleado moves up to column 10.
            _checkedItems(x, 0) = AccessRights.CurrentUser.Ficheros_ParamGenerales
            _checkedItems(x, 1) = AccessRights.CurrentUser.Ficheros_Iva
            _checkedItems(x, 2) = AccessRights.CurrentUser.Ficheros_FormasPago
            _checkedItems(x, 3) = AccessRights.CurrentUser.Ficheros_Impresoras
            _checkedItems(x, 4) = AccessRights.CurrentUser.Ficheros_Locales
            _checkedItems(x, 5) = AccessRights.CurrentUser.Ficheros_TiposMoneda
            _checkedItems(x, 6) = AccessRights.CurrentUser.Ficheros_Turnos
            _checkedItems(x, 7) = AccessRights.CurrentUser.Ficheros_Poblaciones
            _checkedItems(x, 8) = AccessRights.CurrentUser.Ficheros_Empleados
            ' Profile 2 keeps columns 0 to 9 identical to profile 1 and has no Salones or
            ' DisenoSalones, so each later entry sits two places earlier. Series goes from 13 to
            ' 11 and Idiomas from 16 to 14.
            _checkedItems(x, 9) = AccessRights.CurrentUser.Ficheros_Clientes
            _checkedItems(x, 10) = AccessRights.CurrentUser.Ficheros_TipoEmpleado
            _checkedItems(x, 11) = AccessRights.CurrentUser.Ficheros_Series
            _checkedItems(x, 12) = AccessRights.CurrentUser.Gestion_TiposClientes
            _checkedItems(x, 13) = AccessRights.CurrentUser.Gestion_ModMasivaClientes
            ' The list ends at Idiomas, so ConfigEncargos, PerfilReservas and CalendarioReservas
            ' have no column under profile 2, and columns 15 onward of the row are not written.
            _checkedItems(x, 14) = AccessRights.CurrentUser.Ficheros_Idiomas


        End If


        ' Fills columns 0 to 10. With no Poblaciones or Clientes, Empleados is column 7 here, not
        ' 8.
        If _profileKind = 12 Then 'AppMovil
            ' Columns 0 to 6 match profile 1. Profiles 12, 7 and 8 share the same ten columns 0 to
            ' 9, ending with Empleados at 7, TipoEmpleado at 8 and Series at 9, and differ only
            ' after that.
            _checkedItems(x, 0) = AccessRights.CurrentUser.Ficheros_ParamGenerales
            _checkedItems(x, 1) = AccessRights.CurrentUser.Ficheros_Iva
            _checkedItems(x, 2) = AccessRights.CurrentUser.Ficheros_FormasPago
            _checkedItems(x, 3) = AccessRights.CurrentUser.Ficheros_Impresoras
            _checkedItems(x, 4) = AccessRights.CurrentUser.Ficheros_Locales
            _checkedItems(x, 5) = AccessRights.CurrentUser.Ficheros_TiposMoneda
            _checkedItems(x, 6) = AccessRights.CurrentUser.Ficheros_Turnos
            _checkedItems(x, 7) = AccessRights.CurrentUser.Ficheros_Empleados
            _checkedItems(x, 8) = AccessRights.CurrentUser.Ficheros_TipoEmpleado
            _checkedItems(x, 9) = AccessRights.CurrentUser.Ficheros_Series
            ' No Gestion_ entry is written under this profile, so code that reads TiposClientes or
            ' ModMasivaClientes by column has to rule out profile 12 first.
            _checkedItems(x, 10) = AccessRights.CurrentUser.Ficheros_Idiomas
        End If

        ' Fills columns 0 to 16, the same layout as the first 17 columns of profile 1.
        If _profileKind = 9 Then 'Institoros de Belleza
            ' This block repeats profile 1's columns 0 to 16 entry for entry, so changing a column
            ' in one of the two blocks and not the other makes the profiles disagree. Columns 17
            ' to 19, which profile 1 fills with ConfigEncargos, PerfilReservas and
            ' CalendarioReservas, are not written here.
            _checkedItems(x, 0) = AccessRights.CurrentUser.Ficheros_ParamGenerales
            _checkedItems(x, 1) = AccessRights.CurrentUser.Ficheros_Iva
            _checkedItems(x, 2) = AccessRights.CurrentUser.Ficheros_FormasPago
            _checkedItems(x, 3) = AccessRights.CurrentUser.Ficheros_Impresoras
            _checkedItems(x, 4) = AccessRights.CurrentUser.Ficheros_Locales
            _checkedItems(x, 5) = AccessRights.CurrentUser.Ficheros_TiposMoneda
            _checkedItems(x, 6) = AccessRights.CurrentUser.Ficheros_Turnos
            _checkedItems(x, 7) = AccessRights.CurrentUser.Ficheros_Poblaciones
            _checkedItems(x, 8) = AccessRights.CurrentUser.Ficheros_Empleados
            _checkedItems(x, 9) = AccessRights.CurrentUser.Ficheros_Clientes
            _checkedItems(x, 10) = AccessRights.CurrentUser.Ficheros_Salones
            _checkedItems(x, 11) = AccessRights.CurrentUser.Ficheros_DisenoSalones
            _checkedItems(x, 12) = AccessRights.CurrentUser.Ficheros_TipoEmpleado
            _checkedItems(x, 13) = AccessRights.CurrentUser.Ficheros_Series
            _checkedItems(x, 14) = AccessRights.CurrentUser.Gestion_TiposClientes
            _checkedItems(x, 15) = AccessRights.CurrentUser.Gestion_ModMasivaClientes
            _checkedItems(x, 16) = AccessRights.CurrentUser.Ficheros_Idiomas
        End If
        ' Fills columns 0 to 12. With no Poblaciones or Clientes, Salones is column 8.
        If _profileKind = 19 Then
            ' Profile 19 keeps the salon entries but drops Poblaciones and Clientes, so each later
            ' entry sits earlier than under profile 1. Empleados moves from 8 to 7 and Salones
            ' from 10 to 8.
            _checkedItems(x, 0) = AccessRights.CurrentUser.Ficheros_ParamGenerales
            _checkedItems(x, 1) = AccessRights.CurrentUser.Ficheros_Iva
            _checkedItems(x, 2) = AccessRights.CurrentUser.Ficheros_FormasPago
            _checkedItems(x, 3) = AccessRights.CurrentUser.Ficheros_Impresoras
            _checkedItems(x, 4) = AccessRights.CurrentUser.Ficheros_Locales
            _checkedItems(x, 5) = AccessRights.CurrentUser.Ficheros_TiposMoneda
            _checkedItems(x, 6) = AccessRights.CurrentUser.Ficheros_Turnos
            _checkedItems(x, 7) = AccessRights.CurrentUser.Ficheros_Empleados
            _checkedItems(x, 8) = AccessRights.CurrentUser.Ficheros_Salones
            _checkedItems(x, 9) = AccessRights.CurrentUser.Ficheros_DisenoSalones
            _checkedItems(x, 10) = AccessRights.CurrentUser.Ficheros_TipoEmpleado
            _checkedItems(x, 11) = AccessRights.CurrentUser.Ficheros_Series

            ' No Gestion_ entry is written here, so Idiomas follows Series directly at 12 instead
            ' of 16 as under profile 1.
            _checkedItems(x, 12) = AccessRights.CurrentUser.Ficheros_Idiomas

        End If

        ' Fills columns 0 to 21. RelacionesPublicas at 15 pushes ModMasivaClientes to 16, and
        ' ConfigGuardarropa at 17 pushes Idiomas to 18.
        If _profileKind = 5 Then
            ' Columns 0 to 14 match profile 1 entry for entry. Reading column 14 gives
            ' TiposClientes under profiles 1, 9 and 5 alike, but column 15 gives ModMasivaClientes
            ' under 1 and 9 and RelacionesPublicas under 5.
            _checkedItems(x, 0) = AccessRights.CurrentUser.Ficheros_ParamGenerales
            _checkedItems(x, 1) = AccessRights.CurrentUser.Ficheros_Iva
            _checkedItems(x, 2) = AccessRights.CurrentUser.Ficheros_FormasPago
            _checkedItems(x, 3) = AccessRights.CurrentUser.Ficheros_Impresoras
            _checkedItems(x, 4) = AccessRights.CurrentUser.Ficheros_Locales
            _checkedItems(x, 5) = AccessRights.CurrentUser.Ficheros_TiposMoneda
            _checkedItems(x, 6) = AccessRights.CurrentUser.Ficheros_Turnos
            _checkedItems(x, 7) = AccessRights.CurrentUser.Ficheros_Poblaciones
            _checkedItems(x, 8) = AccessRights.CurrentUser.Ficheros_Empleados
            _checkedItems(x, 9) = AccessRights.CurrentUser.Ficheros_Clientes
            _checkedItems(x, 10) = AccessRights.CurrentUser.Ficheros_Salones
            _checkedItems(x, 11) = AccessRights.CurrentUser.Ficheros_DisenoSalones
            _checkedItems(x, 12) = AccessRights.CurrentUser.Ficheros_TipoEmpleado
            _checkedItems(x, 13) = AccessRights.CurrentUser.Ficheros_Series

            _checkedItems(x, 14) = AccessRights.CurrentUser.Gestion_TiposClientes
            _checkedItems(x, 15) = AccessRights.CurrentUser.Ficheros_RelacionesPublicas
            _checkedItems(x, 16) = AccessRights.CurrentUser.Gestion_ModMasivaClientes
            _checkedItems(x, 17) = AccessRights.CurrentUser.Ficheros_ConfigGuardarropa
            _checkedItems(x, 18) = AccessRights.CurrentUser.Ficheros_Idiomas
            ' After the two inserted entries, ConfigEncargos, PerfilReservas and
            ' CalendarioReservas sit at 19 to 21, two columns past their places 17 to 19 under
            ' profile 1.
            _checkedItems(x, 19) = AccessRights.CurrentUser.Ficheros_ConfigEncargos
            _checkedItems(x, 20) = AccessRights.CurrentUser.Ficheros_PerfilReservas
            _checkedItems(x, 21) = AccessRights.CurrentUser.Ficheros_CalendarioReservas

        End If


        ' Fills columns 0 to 13. Columns 10 to 12 hold entries no other profile has.
        If _profileKind = 7 Then 'Clinicas
            _checkedItems(x, 0) = AccessRights.CurrentUser.Ficheros_ParamGenerales
            _checkedItems(x, 1) = AccessRights.CurrentUser.Ficheros_Iva
            _checkedItems(x, 2) = AccessRights.CurrentUser.Ficheros_FormasPago
            _checkedItems(x, 3) = AccessRights.CurrentUser.Ficheros_Impresoras
            _checkedItems(x, 4) = AccessRights.CurrentUser.Ficheros_Locales
            _checkedItems(x, 5) = AccessRights.CurrentUser.Ficheros_TiposMoneda
            _checkedItems(x, 6) = AccessRights.CurrentUser.Ficheros_Turnos
            _checkedItems(x, 7) = AccessRights.CurrentUser.Ficheros_Empleados
            _checkedItems(x, 8) = AccessRights.CurrentUser.Ficheros_TipoEmpleado
            _checkedItems(x, 9) = AccessRights.CurrentUser.Ficheros_Series

            ' DefinicionPlanning, FichaSalud and Historial are written only under profile 7. For
            ' the profiles that share columns 0 to 9 with it, column 10 holds Idiomas under
            ' profile 12 and Modistas under profile 8.
            _checkedItems(x, 10) = AccessRights.CurrentUser.Ficheros_DefinicionPlanning
            _checkedItems(x, 11) = AccessRights.CurrentUser.Ficheros_FichaSalud
            _checkedItems(x, 12) = AccessRights.CurrentUser.Ficheros_Historial
            _checkedItems(x, 13) = AccessRights.CurrentUser.Ficheros_Idiomas
        End If

        ' Fills columns 0 to 11. Modistas takes column 10, so Idiomas is 11.
        If _profileKind = 8 Then 'Estudios Fotograficos
            _checkedItems(x, 0) = AccessRights.CurrentUser.Ficheros_ParamGenerales
            _checkedItems(x, 1) = AccessRights.CurrentUser.Ficheros_Iva
            _checkedItems(x, 2) = AccessRights.CurrentUser.Ficheros_FormasPago
            _checkedItems(x, 3) = AccessRights.CurrentUser.Ficheros_Impresoras
            _checkedItems(x, 4) = AccessRights.CurrentUser.Ficheros_Locales
            _checkedItems(x, 5) = AccessRights.CurrentUser.Ficheros_TiposMoneda
            _checkedItems(x, 6) = AccessRights.CurrentUser.Ficheros_Turnos
            _checkedItems(x, 7) = AccessRights.CurrentUser.Ficheros_Empleados
            _checkedItems(x, 8) = AccessRights.CurrentUser.Ficheros_TipoEmpleado
            _checkedItems(x, 9) = AccessRights.CurrentUser.Ficheros_Series
            ' Modistas is written only under profile 8.
            _checkedItems(x, 10) = AccessRights.CurrentUser.Ficheros_Modistas
            _checkedItems(x, 11) = AccessRights.CurrentUser.Ficheros_Idiomas
        End If

        ' This profile fills columns 0 to 10 with its own layout: 3 is Impresoras, 4 Turnos, 5
        ' Poblaciones, 10 TiposMoneda. The other profiles put TiposMoneda at 5, so code reading
        ' these rows must use this layout for profile 6.
        If _profileKind = 6 Then 'oficina de estetica
            ' The assignments below run in the order 5, 4, 3 rather than in column order. Each one
            ' writes a different column, so the line order has no effect; only the column numbers
            ' fix the layout.
            _checkedItems(x, 0) = AccessRights.CurrentUser.Ficheros_ParamGenerales
            _checkedItems(x, 1) = AccessRights.CurrentUser.Ficheros_Iva
            _checkedItems(x, 2) = AccessRights.CurrentUser.Ficheros_FormasPago

            _checkedItems(x, 5) = AccessRights.CurrentUser.Ficheros_Poblaciones

            _checkedItems(x, 4) = AccessRights.CurrentUser.Ficheros_Turnos

            _checkedItems(x, 3) = AccessRights.CurrentUser.Ficheros_Impresoras
            _checkedItems(x, 6) = AccessRights.CurrentUser.Ficheros_Empleados
            _checkedItems(x, 7) = AccessRights.CurrentUser.Ficheros_Clientes
            _checkedItems(x, 8) = AccessRights.CurrentUser.Ficheros_Salones
            _checkedItems(x, 9) = AccessRights.CurrentUser.Ficheros_DisenoSalones
            ' TiposMoneda at 10 is the last column written. Profile 6 has no Locales,
            ' TipoEmpleado, Series or Idiomas column, and columns 11 onward of the row keep their
            ' earlier values.
            _checkedItems(x, 10) = AccessRights.CurrentUser.Ficheros_TiposMoneda
        End If


    End Sub

End Class
