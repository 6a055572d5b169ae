Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Copies row x of _checkedItems into AccessRights.CurrentUser, one right at a time. Rights not
    ''' named in the matching block keep their previous value. x must be a valid row, and the row
    ''' must be at least as wide as the highest column the block reads. Otherwise an
    ''' IndexOutOfRangeException is raised after the earlier assignments in that block have already
    ''' taken effect. The blocks compare against distinct constants, so at most one of them runs.
    ''' </summary>
    Private Sub ApplyRowPermissions(x As Integer)
        ' Layout 1 reads columns 0 to 19, so the row needs 20 columns.
        If _profileKind = 1 Then
            ' Columns 0 to 2 hold ParamGenerales, Iva and FormasPago in all ten layouts. Columns 3
            ' to 6 hold Impresoras, Locales, TiposMoneda and Turnos in every layout but 6. An edit
            ' to one of these lines usually has to be repeated in each block.
            AccessRights.CurrentUser.Ficheros_ParamGenerales = _checkedItems(x, 0)
            AccessRights.CurrentUser.Ficheros_Iva = _checkedItems(x, 1)
            AccessRights.CurrentUser.Ficheros_FormasPago = _checkedItems(x, 2)
            AccessRights.CurrentUser.Ficheros_Impresoras = _checkedItems(x, 3)
            AccessRights.CurrentUser.Ficheros_Locales = _checkedItems(x, 4)
            AccessRights.CurrentUser.Ficheros_TiposMoneda = _checkedItems(x, 5)
            AccessRights.CurrentUser.Ficheros_Turnos = _checkedItems(x, 6)
            AccessRights.CurrentUser.Ficheros_Poblaciones = _checkedItems(x, 7)
            ' Each right is written before the next column is read. With a 17-column row, this
            ' block updates everything through Ficheros_Idiomas at 16, then raises on column 17
            ' and leaves ConfigEncargos, PerfilReservas and CalendarioReservas unchanged.
            AccessRights.CurrentUser.Ficheros_Empleados = _checkedItems(x, 8)
            AccessRights.CurrentUser.Ficheros_Clientes = _checkedItems(x, 9)
            AccessRights.CurrentUser.Ficheros_Salones = _checkedItems(x, 10)
            AccessRights.CurrentUser.Ficheros_DisenoSalones = _checkedItems(x, 11)
            AccessRights.CurrentUser.Ficheros_TipoEmpleado = _checkedItems(x, 12)
            AccessRights.CurrentUser.Ficheros_Series = _checkedItems(x, 13)
            ' Gestion_TiposClientes is at 14 here and in layouts 9 and 5, at 19 in layout 3 and at
            ' 12 in layout 2. Layouts 12, 19, 7, 8 and 6 never write it.
            AccessRights.CurrentUser.Gestion_TiposClientes = _checkedItems(x, 14)
            AccessRights.CurrentUser.Gestion_ModMasivaClientes = _checkedItems(x, 15)
            ' Ficheros_Idiomas has the most varied position: 16 in layouts 1 and 9, 21 in 3, 14 in
            ' 2, 10 in 12, 12 in 19, 18 in 5, 13 in 7 and 11 in 8. It is never written under
            ' layout 6.
            AccessRights.CurrentUser.Ficheros_Idiomas = _checkedItems(x, 16)
            AccessRights.CurrentUser.Ficheros_ConfigEncargos = _checkedItems(x, 17)
            ' Only layouts 1, 3 and 5 write the two booking rights, and in each of them they are
            ' the last two columns read.
            AccessRights.CurrentUser.Ficheros_PerfilReservas = _checkedItems(x, 18)
            AccessRights.CurrentUser.Ficheros_CalendarioReservas = _checkedItems(x, 19)
        End If
        ' Layout 3 is layout 1 with the five _SDO delivery columns inserted at 14 to 18. This
        ' pushes Gestion_TiposClientes from 14 to 19 and every later column up by five, so it
        ' needs 25 columns.
        If _profileKind = 3 Then
            ' Columns 0 to 13 match layout 1 exactly. The two layouts first disagree at 14, which
            ' is Gestion_TiposClientes under kind 1 but Ficheros_Zonas_SDO here.
            AccessRights.CurrentUser.Ficheros_ParamGenerales = _checkedItems(x, 0)
            AccessRights.CurrentUser.Ficheros_Iva = _checkedItems(x, 1)
            AccessRights.CurrentUser.Ficheros_FormasPago = _checkedItems(x, 2)
            AccessRights.CurrentUser.Ficheros_Impresoras = _checkedItems(x, 3)
            AccessRights.CurrentUser.Ficheros_Locales = _checkedItems(x, 4)
            AccessRights.CurrentUser.Ficheros_TiposMoneda = _checkedItems(x, 5)
            AccessRights.CurrentUser.Ficheros_Turnos = _checkedItems(x, 6)
            AccessRights.CurrentUser.Ficheros_Poblaciones = _checkedItems(x, 7)
            AccessRights.CurrentUser.Ficheros_Empleados = _checkedItems(x, 8)
            AccessRights.CurrentUser.Ficheros_Clientes = _checkedItems(x, 9)
            AccessRights.CurrentUser.Ficheros_Salones = _checkedItems(x, 10)
            AccessRights.CurrentUser.Ficheros_DisenoSalones = _checkedItems(x, 11)
            AccessRights.CurrentUser.Ficheros_TipoEmpleado = _checkedItems(x, 12)
            AccessRights.CurrentUser.Ficheros_Series = _checkedItems(x, 13)
            ' No other block writes the five _SDO rights, so under every other kind they keep the
            ' values they had before the call.
            AccessRights.CurrentUser.Ficheros_Zonas_SDO = _checkedItems(x, 14)
            AccessRights.CurrentUser.Ficheros_Calles_SDO = _checkedItems(x, 15)
            AccessRights.CurrentUser.Ficheros_Repartidores_SDO = _checkedItems(x, 16)
            AccessRights.CurrentUser.Ficheros_Clientes_SDO = _checkedItems(x, 17)
            AccessRights.CurrentUser.Ficheros_Config_SDO = _checkedItems(x, 18)
            AccessRights.CurrentUser.Gestion_TiposClientes = _checkedItems(x, 19)
            ' Worked offset: Gestion_ModMasivaClientes is at 15 in layout 1, and adding the five
            ' _SDO columns gives 20.
            AccessRights.CurrentUser.Gestion_ModMasivaClientes = _checkedItems(x, 20)
            AccessRights.CurrentUser.Ficheros_Idiomas = _checkedItems(x, 21)
            AccessRights.CurrentUser.Ficheros_ConfigEncargos = _checkedItems(x, 22)
            AccessRights.CurrentUser.Ficheros_PerfilReservas = _checkedItems(x, 23)
            ' CalendarioReservas at 24 is the highest index any block reads, so a row wide enough
            ' for kind 3 is wide enough for every kind.
            AccessRights.CurrentUser.Ficheros_CalendarioReservas = _checkedItems(x, 24)
        End If
        ' Layout 2 has no Salones or DisenoSalones column, which moves Ficheros_TipoEmpleado from
        ' 12 to 10. It reads 15 columns and leaves the booking rights as they were.
        If _profileKind = 2 Then
            ' Besides the booking rights, Ficheros_Salones, Ficheros_DisenoSalones and
            ' Ficheros_ConfigEncargos are also left untouched under this kind.
            AccessRights.CurrentUser.Ficheros_ParamGenerales = _checkedItems(x, 0)
            AccessRights.CurrentUser.Ficheros_Iva = _checkedItems(x, 1)
            AccessRights.CurrentUser.Ficheros_FormasPago = _checkedItems(x, 2)
            AccessRights.CurrentUser.Ficheros_Impresoras = _checkedItems(x, 3)
            AccessRights.CurrentUser.Ficheros_Locales = _checkedItems(x, 4)
            AccessRights.CurrentUser.Ficheros_TiposMoneda = _checkedItems(x, 5)
            AccessRights.CurrentUser.Ficheros_Turnos = _checkedItems(x, 6)
            AccessRights.CurrentUser.Ficheros_Poblaciones = _checkedItems(x, 7)
            AccessRights.CurrentUser.Ficheros_Empleados = _checkedItems(x, 8)
            AccessRights.CurrentUser.Ficheros_Clientes = _checkedItems(x, 9)
            AccessRights.CurrentUser.Ficheros_TipoEmpleado = _checkedItems(x, 10)
            ' Every column after Ficheros_Clientes sits two below its layout 1 position: Series
            ' moves from 13 to 11, TiposClientes from 14 to 12, ModMasivaClientes from 15 to 13
            ' and Idiomas from 16 to 14.
            AccessRights.CurrentUser.Ficheros_Series = _checkedItems(x, 11)
            AccessRights.CurrentUser.Gestion_TiposClientes = _checkedItems(x, 12)
            AccessRights.CurrentUser.Gestion_ModMasivaClientes = _checkedItems(x, 13)
            AccessRights.CurrentUser.Ficheros_Idiomas = _checkedItems(x, 14)
        End If
        ' Layout 12 omits Poblaciones, Clientes and both room columns, so Ficheros_Empleados sits
        ' at 7 instead of 8. It reads 11 columns.
        If _profileKind = 12 Then
            ' This kind writes none of Poblaciones, Clientes, Gestion_TiposClientes or
            ' Gestion_ModMasivaClientes, so they keep their earlier values.
            AccessRights.CurrentUser.Ficheros_ParamGenerales = _checkedItems(x, 0)
            AccessRights.CurrentUser.Ficheros_Iva = _checkedItems(x, 1)
            AccessRights.CurrentUser.Ficheros_FormasPago = _checkedItems(x, 2)
            AccessRights.CurrentUser.Ficheros_Impresoras = _checkedItems(x, 3)
            AccessRights.CurrentUser.Ficheros_Locales = _checkedItems(x, 4)
            AccessRights.CurrentUser.Ficheros_TiposMoneda = _checkedItems(x, 5)
            AccessRights.CurrentUser.Ficheros_Turnos = _checkedItems(x, 6)
            AccessRights.CurrentUser.Ficheros_Empleados = _checkedItems(x, 7)
            ' The gap grows at this point. Empleados is one below its layout 1 position, but
            ' TipoEmpleado drops from 12 to 8 because the two room columns are also missing.
            AccessRights.CurrentUser.Ficheros_TipoEmpleado = _checkedItems(x, 8)
            AccessRights.CurrentUser.Ficheros_Series = _checkedItems(x, 9)
            AccessRights.CurrentUser.Ficheros_Idiomas = _checkedItems(x, 10)
        End If
        ' Layout 9 uses the same columns 0 to 16 as layout 1, but stops before ConfigEncargos and
        ' the booking columns. It reads 17 columns.
        If _profileKind = 9 Then
            ' These seventeen assignments are the first seventeen of layout 1, with the same
            ' indices. A row that suits kind 1 therefore also suits kind 9, and columns 17 to 19
            ' of that row are not read.
            AccessRights.CurrentUser.Ficheros_ParamGenerales = _checkedItems(x, 0)
            AccessRights.CurrentUser.Ficheros_Iva = _checkedItems(x, 1)
            AccessRights.CurrentUser.Ficheros_FormasPago = _checkedItems(x, 2)
            AccessRights.CurrentUser.Ficheros_Impresoras = _checkedItems(x, 3)
            AccessRights.CurrentUser.Ficheros_Locales = _checkedItems(x, 4)
            AccessRights.CurrentUser.Ficheros_TiposMoneda = _checkedItems(x, 5)
            AccessRights.CurrentUser.Ficheros_Turnos = _checkedItems(x, 6)
            AccessRights.CurrentUser.Ficheros_Poblaciones = _checkedItems(x, 7)
            AccessRights.CurrentUser.Ficheros_Empleados = _checkedItems(x, 8)
            AccessRights.CurrentUser.Ficheros_Clientes = _checkedItems(x, 9)
            AccessRights.CurrentUser.Ficheros_Salones = _checkedItems(x, 10)
            AccessRights.CurrentUser.Ficheros_DisenoSalones = _checkedItems(x, 11)
            AccessRights.CurrentUser.Ficheros_TipoEmpleado = _checkedItems(x, 12)
            AccessRights.CurrentUser.Ficheros_Series = _checkedItems(x, 13)
            AccessRights.CurrentUser.Gestion_TiposClientes = _checkedItems(x, 14)
            AccessRights.CurrentUser.Gestion_ModMasivaClientes = _checkedItems(x, 15)
            ' A row of 17 to 19 columns is enough here, but the same row would raise under kind 1,
            ' which reads up to column 19.
            AccessRights.CurrentUser.Ficheros_Idiomas = _checkedItems(x, 16)
        End If
        ' Layout 19 keeps the room columns but omits Poblaciones and Clientes, which puts
        ' Ficheros_Salones at 8. It reads 13 columns.
        If _profileKind = 19 Then
            ' Layout 19 is layout 12 with Salones and DisenoSalones inserted at 8 and 9. As a
            ' result TipoEmpleado moves from 8 to 10, Series from 9 to 11 and Idiomas from 10 to
            ' 12.
            AccessRights.CurrentUser.Ficheros_ParamGenerales = _checkedItems(x, 0)
            AccessRights.CurrentUser.Ficheros_Iva = _checkedItems(x, 1)
            AccessRights.CurrentUser.Ficheros_FormasPago = _checkedItems(x, 2)
            AccessRights.CurrentUser.Ficheros_Impresoras = _checkedItems(x, 3)
            AccessRights.CurrentUser.Ficheros_Locales = _checkedItems(x, 4)
            AccessRights.CurrentUser.Ficheros_TiposMoneda = _checkedItems(x, 5)
            AccessRights.CurrentUser.Ficheros_Turnos = _checkedItems(x, 6)
            AccessRights.CurrentUser.Ficheros_Empleados = _checkedItems(x, 7)
            AccessRights.CurrentUser.Ficheros_Salones = _checkedItems(x, 8)
            AccessRights.CurrentUser.Ficheros_DisenoSalones = _checkedItems(x, 9)
            AccessRights.CurrentUser.Ficheros_TipoEmpleado = _checkedItems(x, 10)
            AccessRights.CurrentUser.Ficheros_Series = _checkedItems(x, 11)
            AccessRights.CurrentUser.Ficheros_Idiomas = _checkedItems(x, 12)
        End If
        ' Layout 5 inserts RelacionesPublicas at 15, between TiposClientes and ModMasivaClientes,
        ' and ConfigGuardarropa at 17. The booking columns therefore end at 21, and it needs 22
        ' columns.
        If _profileKind = 5 Then
            ' Columns 0 to 14 match layout 1. The layouts first differ at 15, which is
            ' Gestion_ModMasivaClientes under kind 1 but Ficheros_RelacionesPublicas here.
            AccessRights.CurrentUser.Ficheros_ParamGenerales = _checkedItems(x, 0)
            AccessRights.CurrentUser.Ficheros_Iva = _checkedItems(x, 1)
            AccessRights.CurrentUser.Ficheros_FormasPago = _checkedItems(x, 2)
            AccessRights.CurrentUser.Ficheros_Impresoras = _checkedItems(x, 3)
            AccessRights.CurrentUser.Ficheros_Locales = _checkedItems(x, 4)
            AccessRights.CurrentUser.Ficheros_TiposMoneda = _checkedItems(x, 5)
            AccessRights.CurrentUser.Ficheros_Turnos = _checkedItems(x, 6)
            AccessRights.CurrentUser.Ficheros_Poblaciones = _checkedItems(x, 7)
            AccessRights.CurrentUser.Ficheros_Empleados = _checkedItems(x, 8)
            AccessRights.CurrentUser.Ficheros_Clientes = _checkedItems(x, 9)
            AccessRights.CurrentUser.Ficheros_Salones = _checkedItems(x, 10)
            AccessRights.CurrentUser.Ficheros_DisenoSalones = _checkedItems(x, 11)
            AccessRights.CurrentUser.Ficheros_TipoEmpleado = _checkedItems(x, 12)
            AccessRights.CurrentUser.Ficheros_Series = _checkedItems(x, 13)
            AccessRights.CurrentUser.Gestion_TiposClientes = _checkedItems(x, 14)
            ' Only this kind writes RelacionesPublicas and ConfigGuardarropa; every other kind
            ' leaves them unchanged.
            AccessRights.CurrentUser.Ficheros_RelacionesPublicas = _checkedItems(x, 15)
            AccessRights.CurrentUser.Gestion_ModMasivaClientes = _checkedItems(x, 16)
            AccessRights.CurrentUser.Ficheros_ConfigGuardarropa = _checkedItems(x, 17)
            ' Each insertion shifts what follows by one. ModMasivaClientes goes from 15 to 16
            ' after the first insertion, and Idiomas goes from 16 to 18 after both.
            AccessRights.CurrentUser.Ficheros_Idiomas = _checkedItems(x, 18)
            AccessRights.CurrentUser.Ficheros_ConfigEncargos = _checkedItems(x, 19)
            AccessRights.CurrentUser.Ficheros_PerfilReservas = _checkedItems(x, 20)
            AccessRights.CurrentUser.Ficheros_CalendarioReservas = _checkedItems(x, 21)
        End If
        ' Layout 7 adds DefinicionPlanning, FichaSalud and Historial at 10 to 12, before
        ' Ficheros_Idiomas. It reads 14 columns.
        If _profileKind = 7 Then
            ' Columns 0 to 9 are the same in layouts 7, 8 and 12, with Empleados at 7,
            ' TipoEmpleado at 8 and Series at 9. The three layouts only diverge from column 10 on.
            AccessRights.CurrentUser.Ficheros_ParamGenerales = _checkedItems(x, 0)
            AccessRights.CurrentUser.Ficheros_Iva = _checkedItems(x, 1)
            AccessRights.CurrentUser.Ficheros_FormasPago = _checkedItems(x, 2)
            AccessRights.CurrentUser.Ficheros_Impresoras = _checkedItems(x, 3)
            AccessRights.CurrentUser.Ficheros_Locales = _checkedItems(x, 4)
            AccessRights.CurrentUser.Ficheros_TiposMoneda = _checkedItems(x, 5)
            AccessRights.CurrentUser.Ficheros_Turnos = _checkedItems(x, 6)
            AccessRights.CurrentUser.Ficheros_Empleados = _checkedItems(x, 7)
            AccessRights.CurrentUser.Ficheros_TipoEmpleado = _checkedItems(x, 8)
            AccessRights.CurrentUser.Ficheros_Series = _checkedItems(x, 9)
            ' No other block sets DefinicionPlanning, FichaSalud or Historial.
            AccessRights.CurrentUser.Ficheros_DefinicionPlanning = _checkedItems(x, 10)
            AccessRights.CurrentUser.Ficheros_FichaSalud = _checkedItems(x, 11)
            AccessRights.CurrentUser.Ficheros_Historial = _checkedItems(x, 12)
            AccessRights.CurrentUser.Ficheros_Idiomas = _checkedItems(x, 13)
        End If
        ' Layout 8 adds Ficheros_Modistas at 10, before Ficheros_Idiomas. It reads 12 columns.
        If _profileKind = 8 Then
            AccessRights.CurrentUser.Ficheros_ParamGenerales = _checkedItems(x, 0)
            AccessRights.CurrentUser.Ficheros_Iva = _checkedItems(x, 1)
            AccessRights.CurrentUser.Ficheros_FormasPago = _checkedItems(x, 2)
            AccessRights.CurrentUser.Ficheros_Impresoras = _checkedItems(x, 3)
            AccessRights.CurrentUser.Ficheros_Locales = _checkedItems(x, 4)
            AccessRights.CurrentUser.Ficheros_TiposMoneda = _checkedItems(x, 5)
            AccessRights.CurrentUser.Ficheros_Turnos = _checkedItems(x, 6)
            AccessRights.CurrentUser.Ficheros_Empleados = _checkedItems(x, 7)
            AccessRights.CurrentUser.Ficheros_TipoEmpleado = _checkedItems(x, 8)
            AccessRights.CurrentUser.Ficheros_Series = _checkedItems(x, 9)
            ' Only this kind writes Ficheros_Modistas. Placing it at 10 moves Idiomas one column
            ' to the right of its layout 12 position.
            AccessRights.CurrentUser.Ficheros_Modistas = _checkedItems(x, 10)
            AccessRights.CurrentUser.Ficheros_Idiomas = _checkedItems(x, 11)
        End If
        ' Layout 6 has its own order: Poblaciones at 3, Turnos at 4, Impresoras at 5 and
        ' TiposMoneda last at 10. It has no Locales, TipoEmpleado, Series or Idiomas column, so
        ' those rights keep their earlier values. It reads 11 columns.
        If _profileKind = 6 Then
            ' Trace of the reorder: column 3 is Impresoras in every other layout but Poblaciones
            ' here. Empleados, Clientes, Salones and DisenoSalones take columns 6 to 9, where
            ' layout 1 has them at 8 to 11.
            AccessRights.CurrentUser.Ficheros_ParamGenerales = _checkedItems(x, 0)
            AccessRights.CurrentUser.Ficheros_Iva = _checkedItems(x, 1)
            AccessRights.CurrentUser.Ficheros_FormasPago = _checkedItems(x, 2)
            AccessRights.CurrentUser.Ficheros_Poblaciones = _checkedItems(x, 3)
            AccessRights.CurrentUser.Ficheros_Turnos = _checkedItems(x, 4)
            AccessRights.CurrentUser.Ficheros_Impresoras = _checkedItems(x, 5)
            AccessRights.CurrentUser.Ficheros_Empleados = _checkedItems(x, 6)
            AccessRights.CurrentUser.Ficheros_Clientes = _checkedItems(x, 7)
            AccessRights.CurrentUser.Ficheros_Salones = _checkedItems(x, 8)
            AccessRights.CurrentUser.Ficheros_DisenoSalones = _checkedItems(x, 9)
            ' A kind that matches none of the ten blocks reads nothing from _checkedItems and
            ' changes no right, so in that case even an invalid x raises no exception.
            AccessRights.CurrentUser.Ficheros_TiposMoneda = _checkedItems(x, 10)
        End If
    End Sub
End Class
