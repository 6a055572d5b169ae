Imports CapaRecursos

Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "Variables"

#End Region

#Region "Llenar datos Menús"

    ''' <summary>
    ''' Copies the AccessRights.CurrentUser management flags into row x, one column per menu. What a
    ''' column means depends on _profileKind: column 0 is Gestion_AgenciasTransporte for kinds 12
    ''' and 19 but Gestion_Zonas for kinds 7 and 8. Any reader of the row has to use the same
    ''' per-kind order.
    ''' </summary>
    Private Sub LoadManagementAccess(ByVal x As Integer)
        '   ' GERENTE --> 12|TIENDA --> 19|REPARTIDOR --> 7|CAJERO --> 8|
        If _profileKind = 12 Then
            ' Kind 12 writes columns 0 to 22, so the second dimension must be at least 23. A
            ' smaller array raises IndexOutOfRangeException partway through, and the columns
            ' before it stay written.
            _managementAccess(x, 0) = AccessRights.CurrentUser.Gestion_AgenciasTransporte
            ' Gestion_Zonas is column 1 only for kinds 12 and 19, while kinds 7 and 8 put it at
            ' column 0. Code that reads a menu by a fixed column without checking _profileKind
            ' gets a different right when the kind changes. For example, column 1 is Gestion_Zonas
            ' here but Gestion_Representantes for kind 7.
            _managementAccess(x, 1) = AccessRights.CurrentUser.Gestion_Zonas
            _managementAccess(x, 2) = AccessRights.CurrentUser.Gestion_Representantes
            _managementAccess(x, 3) = AccessRights.CurrentUser.Gestion_TiposRemesas
            _managementAccess(x, 4) = AccessRights.CurrentUser.Gestion_TiposClientes
            _managementAccess(x, 5) = AccessRights.CurrentUser.Gestion_MediosCobros
            _managementAccess(x, 6) = AccessRights.CurrentUser.Gestion_Tarifas
            _managementAccess(x, 7) = AccessRights.CurrentUser.Gestion_TiposArticulos
            _managementAccess(x, 8) = AccessRights.CurrentUser.Gestion_Marcas
            _managementAccess(x, 9) = AccessRights.CurrentUser.Gestion_Clientes
            _managementAccess(x, 10) = AccessRights.CurrentUser.Gestion_Presupuestos
            ' Gestion_Pedidos is column 11 for kinds 12 and 19 and column 6 for kind 8. Kind 7 has
            ' no column for it at all. A reader looking for this right must map it per kind: 11,
            ' 11, 6 or none.
            _managementAccess(x, 11) = AccessRights.CurrentUser.Gestion_Pedidos
            _managementAccess(x, 12) = AccessRights.CurrentUser.Gestion_PedidosProgramados
            _managementAccess(x, 13) = AccessRights.CurrentUser.Gestion_Albaranes
            _managementAccess(x, 14) = AccessRights.CurrentUser.Gestion_Facturas
            _managementAccess(x, 15) = AccessRights.CurrentUser.Gestion_FacturacionFechas
            _managementAccess(x, 16) = AccessRights.CurrentUser.Gestion_FacturacionSeleccion
            _managementAccess(x, 17) = AccessRights.CurrentUser.Gestion_Remesas
            _managementAccess(x, 18) = AccessRights.CurrentUser.Gestion_Cobros
            _managementAccess(x, 19) = AccessRights.CurrentUser.Gestion_CtaCorriente
            _managementAccess(x, 20) = AccessRights.CurrentUser.Gestion_Listados
            _managementAccess(x, 21) = AccessRights.CurrentUser.Gestion_ModMasivaClientes
            ' Only kind 12 has column 22. For kinds 19, 7 and 8 the highest column written is 21,
            ' 17 and 16. Any higher column in their rows keeps whatever it held before the call.
            _managementAccess(x, 22) = AccessRights.CurrentUser.Gestion_PlantillasRecurrentes

        End If

        ' Same order as kind 12 without Gestion_PlantillasRecurrentes, so 22 columns, 0 to 21.
        If _profileKind = 19 Then
            ' The kind tests are separate If statements, not an ElseIf chain, so every test runs
            ' on each call. Because the blocks compare against different constants, at most one
            ' matches. A kind other than 12, 19, 7 or 8 leaves row x unchanged.
            _managementAccess(x, 0) = AccessRights.CurrentUser.Gestion_AgenciasTransporte
            _managementAccess(x, 1) = AccessRights.CurrentUser.Gestion_Zonas
            _managementAccess(x, 2) = AccessRights.CurrentUser.Gestion_Representantes
            _managementAccess(x, 3) = AccessRights.CurrentUser.Gestion_TiposRemesas
            _managementAccess(x, 4) = AccessRights.CurrentUser.Gestion_TiposClientes
            _managementAccess(x, 5) = AccessRights.CurrentUser.Gestion_MediosCobros
            _managementAccess(x, 6) = AccessRights.CurrentUser.Gestion_Tarifas
            _managementAccess(x, 7) = AccessRights.CurrentUser.Gestion_TiposArticulos
            _managementAccess(x, 8) = AccessRights.CurrentUser.Gestion_Marcas
            _managementAccess(x, 9) = AccessRights.CurrentUser.Gestion_Clientes
            _managementAccess(x, 10) = AccessRights.CurrentUser.Gestion_Presupuestos
            _managementAccess(x, 11) = AccessRights.CurrentUser.Gestion_Pedidos
            _managementAccess(x, 12) = AccessRights.CurrentUser.Gestion_PedidosProgramados
            _managementAccess(x, 13) = AccessRights.CurrentUser.Gestion_Albaranes
            _managementAccess(x, 14) = AccessRights.CurrentUser.Gestion_Facturas
            _managementAccess(x, 15) = AccessRights.CurrentUser.Gestion_FacturacionFechas
            _managementAccess(x, 16) = AccessRights.CurrentUser.Gestion_FacturacionSeleccion
            _managementAccess(x, 17) = AccessRights.CurrentUser.Gestion_Remesas
            _managementAccess(x, 18) = AccessRights.CurrentUser.Gestion_Cobros
            _managementAccess(x, 19) = AccessRights.CurrentUser.Gestion_CtaCorriente
            _managementAccess(x, 20) = AccessRights.CurrentUser.Gestion_Listados
            ' Gestion_ModMasivaClientes is column 21 for both kinds 19 and 12, because the two
            ' orders agree up to here. Kind 12 is the only one that adds a column after it.
            _managementAccess(x, 21) = AccessRights.CurrentUser.Gestion_ModMasivaClientes
        End If

        ' Without Gestion_AgenciasTransporte, each entry up to Gestion_Clientes sits one column
        ' earlier than for kind 19. Gestion_Presupuestos, Gestion_Pedidos and
        ' Gestion_PedidosProgramados are also dropped, so from Gestion_Albaranes on the shift is
        ' four: column 9 here versus 13 there.
        If _profileKind = 7 Then
            ' Kind 7 writes 18 columns, 0 to 17. The array's second dimension must be at least 18
            ' for this block to finish without an IndexOutOfRangeException.
            _managementAccess(x, 0) = AccessRights.CurrentUser.Gestion_Zonas
            _managementAccess(x, 1) = AccessRights.CurrentUser.Gestion_Representantes
            _managementAccess(x, 2) = AccessRights.CurrentUser.Gestion_TiposRemesas
            _managementAccess(x, 3) = AccessRights.CurrentUser.Gestion_TiposClientes
            _managementAccess(x, 4) = AccessRights.CurrentUser.Gestion_MediosCobros
            _managementAccess(x, 5) = AccessRights.CurrentUser.Gestion_Tarifas
            _managementAccess(x, 6) = AccessRights.CurrentUser.Gestion_TiposArticulos
            _managementAccess(x, 7) = AccessRights.CurrentUser.Gestion_Marcas
            _managementAccess(x, 8) = AccessRights.CurrentUser.Gestion_Clientes
            ' A worked check of the four-column shift: Gestion_Albaranes is column 13 for kind 19
            ' and 13 minus 4 = 9 here. Gestion_ModMasivaClientes follows the same rule: 21 for
            ' kind 19 and 17 here.
            _managementAccess(x, 9) = AccessRights.CurrentUser.Gestion_Albaranes
            _managementAccess(x, 10) = AccessRights.CurrentUser.Gestion_Facturas
            _managementAccess(x, 11) = AccessRights.CurrentUser.Gestion_FacturacionFechas
            _managementAccess(x, 12) = AccessRights.CurrentUser.Gestion_FacturacionSeleccion
            _managementAccess(x, 13) = AccessRights.CurrentUser.Gestion_Remesas
            _managementAccess(x, 14) = AccessRights.CurrentUser.Gestion_Cobros
            _managementAccess(x, 15) = AccessRights.CurrentUser.Gestion_CtaCorriente
            _managementAccess(x, 16) = AccessRights.CurrentUser.Gestion_Listados
            _managementAccess(x, 17) = AccessRights.CurrentUser.Gestion_ModMasivaClientes
        End If
        ' Kind 8 keeps Gestion_Pedidos but drops Gestion_Tarifas, Gestion_TiposArticulos and
        ' Gestion_Marcas, giving 17 columns, 0 to 16.
        If _profileKind = 8 Then
            ' Columns 0 to 4 match kind 7 exactly. The two kinds first differ at column 5, which
            ' holds Gestion_Tarifas for kind 7 but Gestion_Clientes here.
            _managementAccess(x, 0) = AccessRights.CurrentUser.Gestion_Zonas
            _managementAccess(x, 1) = AccessRights.CurrentUser.Gestion_Representantes
            _managementAccess(x, 2) = AccessRights.CurrentUser.Gestion_TiposRemesas
            _managementAccess(x, 3) = AccessRights.CurrentUser.Gestion_TiposClientes
            _managementAccess(x, 4) = AccessRights.CurrentUser.Gestion_MediosCobros


            _managementAccess(x, 5) = AccessRights.CurrentUser.Gestion_Clientes
            ' Gestion_Pedidos sits between Gestion_Clientes and Gestion_Albaranes, as in kinds 12
            ' and 19. Compared with kind 7, dropping three entries moves Gestion_Albaranes back
            ' from 9 to 6, and inserting Gestion_Pedidos moves it forward again to 7.
            _managementAccess(x, 6) = AccessRights.CurrentUser.Gestion_Pedidos
            _managementAccess(x, 7) = AccessRights.CurrentUser.Gestion_Albaranes
            _managementAccess(x, 8) = AccessRights.CurrentUser.Gestion_Facturas
            _managementAccess(x, 9) = AccessRights.CurrentUser.Gestion_FacturacionFechas
            _managementAccess(x, 10) = AccessRights.CurrentUser.Gestion_FacturacionSeleccion
            _managementAccess(x, 11) = AccessRights.CurrentUser.Gestion_Remesas
            _managementAccess(x, 12) = AccessRights.CurrentUser.Gestion_Cobros
            _managementAccess(x, 13) = AccessRights.CurrentUser.Gestion_CtaCorriente
            _managementAccess(x, 14) = AccessRights.CurrentUser.Gestion_Listados
            ' Gestion_ModMasivaClientes lands at column 15 here, against 17 for kind 7 and 21 for
            ' kinds 12 and 19. So the same menu right has three different column indices across
            ' the four management kinds.
            _managementAccess(x, 15) = AccessRights.CurrentUser.Gestion_ModMasivaClientes
            ' For this kind the last column holds a Ficheros right, not a Gestion one, so a row
            ' here is not limited to Gestion flags.
            _managementAccess(x, 16) = AccessRights.CurrentUser.Ficheros_Poblaciones
        End If
    End Sub

    ''' <summary>
    ''' Copies the AccessRights.CurrentUser terminal configuration flags into row x. Besides the kinds
    ''' in the legend above, this method also handles 1, 2, 3, 5, 6 and 9. Kinds 1, 3, 5, 9 and 19
    ''' share one 12-column order. Kinds 2, 7 and 12 share an 11-column order, kind 8 uses 10
    ''' columns and kind 6 uses 5. Any other kind leaves the row untouched.
    ''' </summary>
    Private Sub LoadConfigAccess(ByVal x As Integer)

        '   ' GERENTE --> 12|TIENDA --> 19|REPARTIDOR --> 7|CAJERO --> 8|
        If _profileKind = 1 Then
            ' This 12-column order needs a second dimension of at least 12 (indices 0 to 11);
            ' kinds 3, 5, 9 and 19 use the same layout.
            _configAccess(x, 0) = AccessRights.CurrentUser.ConfigTPV_ParamTerminal
            ' ConfigTPV_ParamTerminal is column 0 for every kind this method handles, and it is
            ' the only right with the same index everywhere. ConfigTPV_EmpleadoTerm is column 1
            ' for every kind except 6, which does not write it.
            _configAccess(x, 1) = AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm

            _configAccess(x, 2) = AccessRights.CurrentUser.ConfigTPV_HoraFeliz
            _configAccess(x, 3) = AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares

            ' ConfigTPV_Botonera is column 4 in this order but column 2 for kinds 2, 7, 8 and 6.
            ' Those kinds lack ConfigTPV_HoraFeliz and either ConfigTPV_ImpAuxiliares or
            ' ConfigTPV_EmpleadoTerm, so two earlier columns disappear.
            _configAccess(x, 4) = AccessRights.CurrentUser.ConfigTPV_Botonera
            _configAccess(x, 5) = AccessRights.CurrentUser.Utilidades_TeclasTPV

            _configAccess(x, 6) = AccessRights.CurrentUser.ConfigTPV_GruposTerminales

            _configAccess(x, 7) = AccessRights.CurrentUser.ConfigTPV_TeclasMacro
            _configAccess(x, 8) = AccessRights.CurrentUser.ConfigTPV_ColoresTPV

            _configAccess(x, 9) = AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail
            _configAccess(x, 10) = AccessRights.CurrentUser.ConfigTPV_SeriesTpv
            ' ConfigTpv_BloqueoAperturaCaja closes this order at index 11. It is index 10 in the
            ' 11-column order and 9 for kind 8, and kind 6 does not write it at all.
            _configAccess(x, 11) = AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja

        End If
        ' Kind 3 writes the same right to each column as kind 1. A change to any of the five
        ' 12-column blocks (1, 3, 5, 9, 19) must be repeated in the other four, or those kinds
        ' will disagree about what a column means.
        If _profileKind = 3 Then
            _configAccess(x, 0) = AccessRights.CurrentUser.ConfigTPV_ParamTerminal
            _configAccess(x, 1) = AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm


            _configAccess(x, 2) = AccessRights.CurrentUser.ConfigTPV_HoraFeliz
            _configAccess(x, 3) = AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares
            _configAccess(x, 4) = AccessRights.CurrentUser.ConfigTPV_Botonera
            _configAccess(x, 5) = AccessRights.CurrentUser.Utilidades_TeclasTPV
            _configAccess(x, 6) = AccessRights.CurrentUser.ConfigTPV_GruposTerminales


            _configAccess(x, 7) = AccessRights.CurrentUser.ConfigTPV_TeclasMacro
            _configAccess(x, 8) = AccessRights.CurrentUser.ConfigTPV_ColoresTPV


            _configAccess(x, 9) = AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail
            _configAccess(x, 10) = AccessRights.CurrentUser.ConfigTPV_SeriesTpv
            _configAccess(x, 11) = AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja
        End If

        ' This order has no ConfigTPV_HoraFeliz or ConfigTPV_ImpAuxiliares, and
        ' ConfigTPV_FacturacionPorDepar takes column 5. From ConfigTPV_TeclasMacro on, each entry
        ' sits one column earlier than in the 12-column order: 6 here versus 7 there.
        If _profileKind = 2 Then
            ' A worked example of the difference: column 4 holds ConfigTPV_Botonera for kind 1 but
            ' ConfigTPV_GruposTerminales here. Column 11 is not written for this kind, so it keeps
            ' its earlier value.
            _configAccess(x, 0) = AccessRights.CurrentUser.ConfigTPV_ParamTerminal
            _configAccess(x, 1) = AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm

            _configAccess(x, 2) = AccessRights.CurrentUser.ConfigTPV_Botonera
            _configAccess(x, 3) = AccessRights.CurrentUser.Utilidades_TeclasTPV
            _configAccess(x, 4) = AccessRights.CurrentUser.ConfigTPV_GruposTerminales
            ' ConfigTPV_FacturacionPorDepar is written only by kinds 2, 12 and 7, and each of them
            ' puts it at column 5. No kind using the 12-column order writes it.
            _configAccess(x, 5) = AccessRights.CurrentUser.ConfigTPV_FacturacionPorDepar


            _configAccess(x, 6) = AccessRights.CurrentUser.ConfigTPV_TeclasMacro
            _configAccess(x, 7) = AccessRights.CurrentUser.ConfigTPV_ColoresTPV


            _configAccess(x, 8) = AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail
            _configAccess(x, 9) = AccessRights.CurrentUser.ConfigTPV_SeriesTpv
            _configAccess(x, 10) = AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja
        End If
        ' Kind 12 repeats the kind 2 order column for column, and so does kind 7 below. All three
        ' blocks must stay identical for the 11-column layout to mean the same thing for each
        ' kind.
        If _profileKind = 12 Then
            _configAccess(x, 0) = AccessRights.CurrentUser.ConfigTPV_ParamTerminal
            _configAccess(x, 1) = AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm
            _configAccess(x, 2) = AccessRights.CurrentUser.ConfigTPV_Botonera
            _configAccess(x, 3) = AccessRights.CurrentUser.Utilidades_TeclasTPV
            _configAccess(x, 4) = AccessRights.CurrentUser.ConfigTPV_GruposTerminales
            _configAccess(x, 5) = AccessRights.CurrentUser.ConfigTPV_FacturacionPorDepar
            _configAccess(x, 6) = AccessRights.CurrentUser.ConfigTPV_TeclasMacro
            _configAccess(x, 7) = AccessRights.CurrentUser.ConfigTPV_ColoresTPV
            _configAccess(x, 8) = AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail
            _configAccess(x, 9) = AccessRights.CurrentUser.ConfigTPV_SeriesTpv
            _configAccess(x, 10) = AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja
        End If
        ' Kind 9 uses the 12-column order unchanged. The second dimension must reach index 11
        ' here, one more than kinds 2, 7 and 12 need.
        If _profileKind = 9 Then
            _configAccess(x, 0) = AccessRights.CurrentUser.ConfigTPV_ParamTerminal
            _configAccess(x, 1) = AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm
            _configAccess(x, 2) = AccessRights.CurrentUser.ConfigTPV_HoraFeliz
            _configAccess(x, 3) = AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares
            _configAccess(x, 4) = AccessRights.CurrentUser.ConfigTPV_Botonera
            _configAccess(x, 5) = AccessRights.CurrentUser.Utilidades_TeclasTPV
            _configAccess(x, 6) = AccessRights.CurrentUser.ConfigTPV_GruposTerminales
            _configAccess(x, 7) = AccessRights.CurrentUser.ConfigTPV_TeclasMacro
            _configAccess(x, 8) = AccessRights.CurrentUser.ConfigTPV_ColoresTPV
            _configAccess(x, 9) = AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail
            _configAccess(x, 10) = AccessRights.CurrentUser.ConfigTPV_SeriesTpv
            _configAccess(x, 11) = AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja
        End If
        ' Kind 19 gets the 12-column order here, while LoadManagementAccess writes 22 columns for
        ' the same kind. The two rows go to different fields, _configAccess and _managementAccess,
        ' and each has its own column order.
        If _profileKind = 19 Then
            _configAccess(x, 0) = AccessRights.CurrentUser.ConfigTPV_ParamTerminal
            _configAccess(x, 1) = AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm
            _configAccess(x, 2) = AccessRights.CurrentUser.ConfigTPV_HoraFeliz
            _configAccess(x, 3) = AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares

            _configAccess(x, 4) = AccessRights.CurrentUser.ConfigTPV_Botonera
            _configAccess(x, 5) = AccessRights.CurrentUser.Utilidades_TeclasTPV
            _configAccess(x, 6) = AccessRights.CurrentUser.ConfigTPV_GruposTerminales
            _configAccess(x, 7) = AccessRights.CurrentUser.ConfigTPV_TeclasMacro
            _configAccess(x, 8) = AccessRights.CurrentUser.ConfigTPV_ColoresTPV

            _configAccess(x, 9) = AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail
            _configAccess(x, 10) = AccessRights.CurrentUser.ConfigTPV_SeriesTpv
            _configAccess(x, 11) = AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja
        End If
        ' Kind 5 is the last of the five kinds sharing the 12-column order. Every one of its
        ' columns matches kinds 1, 3, 9 and 19.
        If _profileKind = 5 Then
            _configAccess(x, 0) = AccessRights.CurrentUser.ConfigTPV_ParamTerminal
            _configAccess(x, 1) = AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm
            _configAccess(x, 2) = AccessRights.CurrentUser.ConfigTPV_HoraFeliz
            _configAccess(x, 3) = AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares
            _configAccess(x, 4) = AccessRights.CurrentUser.ConfigTPV_Botonera
            _configAccess(x, 5) = AccessRights.CurrentUser.Utilidades_TeclasTPV
            _configAccess(x, 6) = AccessRights.CurrentUser.ConfigTPV_GruposTerminales
            _configAccess(x, 7) = AccessRights.CurrentUser.ConfigTPV_TeclasMacro
            _configAccess(x, 8) = AccessRights.CurrentUser.ConfigTPV_ColoresTPV
            _configAccess(x, 9) = AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail
            _configAccess(x, 10) = AccessRights.CurrentUser.ConfigTPV_SeriesTpv
            _configAccess(x, 11) = AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja
        End If
        ' For kind 7, this method writes 11 config columns and LoadManagementAccess writes 18
        ' management columns. A caller that loads both for the same row x needs both arrays wide
        ' enough.
        If _profileKind = 7 Then
            _configAccess(x, 0) = AccessRights.CurrentUser.ConfigTPV_ParamTerminal
            _configAccess(x, 1) = AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm
            _configAccess(x, 2) = AccessRights.CurrentUser.ConfigTPV_Botonera
            _configAccess(x, 3) = AccessRights.CurrentUser.Utilidades_TeclasTPV
            _configAccess(x, 4) = AccessRights.CurrentUser.ConfigTPV_GruposTerminales
            _configAccess(x, 5) = AccessRights.CurrentUser.ConfigTPV_FacturacionPorDepar
            _configAccess(x, 6) = AccessRights.CurrentUser.ConfigTPV_TeclasMacro
            _configAccess(x, 7) = AccessRights.CurrentUser.ConfigTPV_ColoresTPV
            _configAccess(x, 8) = AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail
            _configAccess(x, 9) = AccessRights.CurrentUser.ConfigTPV_SeriesTpv
            _configAccess(x, 10) = AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja
        End If
        ' This is the kind 2 order without ConfigTPV_FacturacionPorDepar. ConfigTPV_TeclasMacro
        ' moves to column 5 and the last index is 9.
        If _profileKind = 8 Then
            ' The widest index here is 9, so a second dimension of 10 is enough for this block.
            ' ConfigTPV_GruposTerminales keeps column 4, as in the 11-column order, because only
            ' the column after it is dropped.
            _configAccess(x, 0) = AccessRights.CurrentUser.ConfigTPV_ParamTerminal
            _configAccess(x, 1) = AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm
            _configAccess(x, 2) = AccessRights.CurrentUser.ConfigTPV_Botonera
            _configAccess(x, 3) = AccessRights.CurrentUser.Utilidades_TeclasTPV
            _configAccess(x, 4) = AccessRights.CurrentUser.ConfigTPV_GruposTerminales
            _configAccess(x, 5) = AccessRights.CurrentUser.ConfigTPV_TeclasMacro
            _configAccess(x, 6) = AccessRights.CurrentUser.ConfigTPV_ColoresTPV
            _configAccess(x, 7) = AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail
            _configAccess(x, 8) = AccessRights.CurrentUser.ConfigTPV_SeriesTpv
            ' ConfigTpv_BloqueoAperturaCaja is the last column for this kind, at index 9. Columns
            ' 10 and 11 of row x are left as they were.
            _configAccess(x, 9) = AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja
        End If

        ' Kind 6 has no ConfigTPV_EmpleadoTerm, so ConfigTPV_ImpAuxiliares moves up to column 1.
        ' ConfigTPV_SeriesTpv follows Utilidades_TeclasTPV at column 4, while every other kind
        ' places it after ConfigTPV_EnvioInformesPorEmail.
        If _profileKind = 6 Then
            ' Kind 6 writes only five columns, 0 to 4, the fewest of any kind handled here.
            ' Columns 5 and above in row x are not touched and keep their previous values.
            _configAccess(x, 0) = AccessRights.CurrentUser.ConfigTPV_ParamTerminal

            _configAccess(x, 1) = AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares
            _configAccess(x, 2) = AccessRights.CurrentUser.ConfigTPV_Botonera
            _configAccess(x, 3) = AccessRights.CurrentUser.Utilidades_TeclasTPV
            ' ConfigTPV_SeriesTpv is column 4 here, versus 10 in the 12-column order, 9 in the
            ' 11-column order and 8 for kind 8. Any reader of this right must pick the index by
            ' kind.
            _configAccess(x, 4) = AccessRights.CurrentUser.ConfigTPV_SeriesTpv
        End If

    End Sub

#End Region


End Class
