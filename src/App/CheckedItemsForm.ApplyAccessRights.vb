' Copies per-user permission choices from the form's Boolean arrays into the access-rights store,
' and copies checkbox states from CheckedList1 into a per-user buffer. ApplyAccessRights runs over
' users "1" to "5". For each one it loads the user with ProcessUser, assigns CurrentUser flags
' from _generalAccess, _invoicingAccess, _managementAccess, _posAccess, _communicationAccess and
' _passwords, calls section helpers with the same user number, and ends with ProcessUser(False),
' which the code marks as saving. It then gives user "6" only a new password. Which column holds
' which flag depends on _profileKind and on FeatureFlags, so the code that fills these arrays must
' use the same layouts.
Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' The first index is the user number, 1 to 5, so index 0 of that dimension is never read here
    ''' and its upper bound must be at least 5. The second index is the column. Columns 0 and 1 are
    ''' fixed, and what sits in columns 2 to 4 depends on _profileKind.
    ''' </summary>
    Private _generalAccess(,) As Boolean

    ''' <summary>
    ''' Every assignment targets AccessRights.CurrentUser, so the order inside the loop matters.
    ''' ProcessUser(wi.ToString) must come first, so that the writes land on user wi.
    ''' ProcessUser(False) must come last, or the changes for that user are not recorded before the
    ''' next user replaces CurrentUser. Flags that a branch does not assign keep whatever value the
    ''' loaded user already had.
    ''' </summary>
    Private Sub ApplyAccessRights()

        'Recorrido Para Grabar las Opciones en los Distintos usuarios
        For wi As Integer = 1 To 5

            'Reicibir un usuario
            AccessRights.ProcessUser(wi.ToString)

            'General
            AccessRights.CurrentUser.General_AccesoSoloTpv = _generalAccess(wi, 0)
            AccessRights.CurrentUser.General_AccesoTotal = _generalAccess(wi, 1)
            ' Profile kinds 2, 12, 9 and 19 use a five-column general layout, and every other kind
            ' uses three columns, so column 2 means different things. For example, with profile 2,
            ' column 2 is packaging-only, column 3 is auto-sale-only and column 4 is
            ' lock/minimise. With profile 1, column 2 is lock/minimise, and the packaging-only and
            ' auto-sale-only flags are not written at all.
            If _profileKind = 2 OrElse _profileKind = 12 OrElse _profileKind = 9 OrElse _profileKind = 19 Then
                AccessRights.CurrentUser.General_AccesoSoloEmpaquetado = _generalAccess(wi, 2)
                AccessRights.CurrentUser.General_AccesoSoloAutoventa = _generalAccess(wi, 3)
                AccessRights.CurrentUser.General_Bloquear_Minimizar = _generalAccess(wi, 4)
            Else
                ' This is the same lock/minimise flag as in the five-column branch, read two
                ' columns earlier because columns 2 and 3 do not exist in this layout.
                AccessRights.CurrentUser.General_Bloquear_Minimizar = _generalAccess(wi, 2)
            End If
            ' These helpers receive only the user number and write their own part of CurrentUser.
            ' They must stay between the load at the top of the loop and the save at the bottom.
            ApplyRowPermissions(wi)
            ApplyFirstListPermissions(wi)

            'Conexiones
            ApplyConnectionAccess(wi)

            'Facturacion
            If FeatureFlags.HasInvoicing() Then
                ' Invoicing columns 0 to 6 are read only when invoicing is enabled. Otherwise
                ' every Factur_ flag keeps its loaded value, and nothing in _invoicingAccess is
                ' read.
                AccessRights.CurrentUser.Factur_Facturacion = _invoicingAccess(wi, 0)
                AccessRights.CurrentUser.Factur_ConsultaDocumentos = _invoicingAccess(wi, 1)
                AccessRights.CurrentUser.Factur_Listados = _invoicingAccess(wi, 2)
                AccessRights.CurrentUser.Factur_SelecAlba = _invoicingAccess(wi, 3)
                AccessRights.CurrentUser.Factur_ConfigRemesas = _invoicingAccess(wi, 4)
                AccessRights.CurrentUser.Factur_Remesas = _invoicingAccess(wi, 5)
                AccessRights.CurrentUser.Factur_ReimpresionFra = _invoicingAccess(wi, 6)
            End If

            'Gestion
            If FeatureFlags.HasManagement() Then
                ' _managementAccess has three layouts. The full one, used when neither lite nor
                ' basic is set, uses columns 0 to 21, plus column 22 when recurring templates
                ' exist. The lite layout uses 0 to 17 and the basic layout uses 0 to 16. The same
                ' flag moves between them. For example, Gestion_Clientes is column 9 in full, 8 in
                ' lite and 5 in basic.
                If FeatureFlags.IsManagementLite() = False AndAlso FeatureFlags.IsManagementBasic() = False Then
                    AccessRights.CurrentUser.Gestion_AgenciasTransporte = _managementAccess(wi, 0)
                    AccessRights.CurrentUser.Gestion_Zonas = _managementAccess(wi, 1)
                    AccessRights.CurrentUser.Gestion_Representantes = _managementAccess(wi, 2)
                    AccessRights.CurrentUser.Gestion_TiposRemesas = _managementAccess(wi, 3)
                    AccessRights.CurrentUser.Gestion_TiposClientes = _managementAccess(wi, 4)
                    AccessRights.CurrentUser.Gestion_MediosCobros = _managementAccess(wi, 5)
                    AccessRights.CurrentUser.Gestion_Tarifas = _managementAccess(wi, 6)
                    AccessRights.CurrentUser.Gestion_TiposArticulos = _managementAccess(wi, 7)
                    AccessRights.CurrentUser.Gestion_Marcas = _managementAccess(wi, 8)
                    AccessRights.CurrentUser.Gestion_Clientes = _managementAccess(wi, 9)
                    AccessRights.CurrentUser.Gestion_Presupuestos = _managementAccess(wi, 10)
                    AccessRights.CurrentUser.Gestion_Pedidos = _managementAccess(wi, 11)
                    AccessRights.CurrentUser.Gestion_PedidosProgramados = _managementAccess(wi, 12)
                    AccessRights.CurrentUser.Gestion_Albaranes = _managementAccess(wi, 13)
                    AccessRights.CurrentUser.Gestion_Facturas = _managementAccess(wi, 14)
                    AccessRights.CurrentUser.Gestion_FacturacionFechas = _managementAccess(wi, 15)
                    AccessRights.CurrentUser.Gestion_FacturacionSeleccion = _managementAccess(wi, 16)
                    AccessRights.CurrentUser.Gestion_Remesas = _managementAccess(wi, 17)
                    AccessRights.CurrentUser.Gestion_Cobros = _managementAccess(wi, 18)
                    AccessRights.CurrentUser.Gestion_CtaCorriente = _managementAccess(wi, 19)
                    AccessRights.CurrentUser.Gestion_Listados = _managementAccess(wi, 20)
                    AccessRights.CurrentUser.Gestion_ModMasivaClientes = _managementAccess(wi, 21)
                    ' Column 22 is read only under this flag, so with the flag off the array may
                    ' stop at column 21 for the full layout.
                    If FeatureFlags.HasRecurringTemplates() = True Then
                        AccessRights.CurrentUser.Gestion_PlantillasRecurrentes = _managementAccess(wi, 22)
                    End If

                Else
                    ' The lite layout has no transport-agency column, so everything from zones to
                    ' customers sits one column lower than in the full layout. Budgets, orders and
                    ' scheduled orders are also absent, so delivery notes drop from column 13 to 9
                    ' and the rest follow in order up to column 17.
                    If FeatureFlags.IsManagementLite() Then
                        AccessRights.CurrentUser.Gestion_Zonas = _managementAccess(wi, 0)
                        AccessRights.CurrentUser.Gestion_Representantes = _managementAccess(wi, 1)
                        AccessRights.CurrentUser.Gestion_TiposRemesas = _managementAccess(wi, 2)
                        AccessRights.CurrentUser.Gestion_TiposClientes = _managementAccess(wi, 3)
                        AccessRights.CurrentUser.Gestion_MediosCobros = _managementAccess(wi, 4)
                        AccessRights.CurrentUser.Gestion_Tarifas = _managementAccess(wi, 5)
                        AccessRights.CurrentUser.Gestion_TiposArticulos = _managementAccess(wi, 6)
                        AccessRights.CurrentUser.Gestion_Marcas = _managementAccess(wi, 7)
                        AccessRights.CurrentUser.Gestion_Clientes = _managementAccess(wi, 8)
                        AccessRights.CurrentUser.Gestion_Albaranes = _managementAccess(wi, 9)
                        AccessRights.CurrentUser.Gestion_Facturas = _managementAccess(wi, 10)
                        AccessRights.CurrentUser.Gestion_FacturacionFechas = _managementAccess(wi, 11)
                        AccessRights.CurrentUser.Gestion_FacturacionSeleccion = _managementAccess(wi, 12)
                        AccessRights.CurrentUser.Gestion_Remesas = _managementAccess(wi, 13)
                        AccessRights.CurrentUser.Gestion_Cobros = _managementAccess(wi, 14)
                        AccessRights.CurrentUser.Gestion_CtaCorriente = _managementAccess(wi, 15)
                        AccessRights.CurrentUser.Gestion_Listados = _managementAccess(wi, 16)
                        AccessRights.CurrentUser.Gestion_ModMasivaClientes = _managementAccess(wi, 17)
                    End If

                    ' This is a separate If, not an ElseIf. If both lite and basic report True,
                    ' this block runs second and overwrites the fields the two layouts share. The
                    ' basic layout leaves out rates, article types and brands, keeps orders at
                    ' column 6, and ends at column 16.
                    If FeatureFlags.IsManagementBasic() Then
                        AccessRights.CurrentUser.Gestion_Zonas = _managementAccess(wi, 0)
                        AccessRights.CurrentUser.Gestion_Representantes = _managementAccess(wi, 1)
                        AccessRights.CurrentUser.Gestion_TiposRemesas = _managementAccess(wi, 2)
                        AccessRights.CurrentUser.Gestion_TiposClientes = _managementAccess(wi, 3)
                        AccessRights.CurrentUser.Gestion_MediosCobros = _managementAccess(wi, 4)
                        AccessRights.CurrentUser.Gestion_Clientes = _managementAccess(wi, 5)
                        AccessRights.CurrentUser.Gestion_Pedidos = _managementAccess(wi, 6)
                        AccessRights.CurrentUser.Gestion_Albaranes = _managementAccess(wi, 7)
                        AccessRights.CurrentUser.Gestion_Facturas = _managementAccess(wi, 8)
                        AccessRights.CurrentUser.Gestion_FacturacionFechas = _managementAccess(wi, 9)
                        AccessRights.CurrentUser.Gestion_FacturacionSeleccion = _managementAccess(wi, 10)
                        AccessRights.CurrentUser.Gestion_Remesas = _managementAccess(wi, 11)
                        AccessRights.CurrentUser.Gestion_Cobros = _managementAccess(wi, 12)
                        AccessRights.CurrentUser.Gestion_CtaCorriente = _managementAccess(wi, 13)
                        AccessRights.CurrentUser.Gestion_Listados = _managementAccess(wi, 14)
                        AccessRights.CurrentUser.Gestion_ModMasivaClientes = _managementAccess(wi, 15)
                        ' In the basic layout the last column goes to a Ficheros_ flag rather than
                        ' a Gestion_ one. In the other two layouts this flag is never written.
                        AccessRights.CurrentUser.Ficheros_Poblaciones = _managementAccess(wi, 16)
                    End If
                End If
            End If

            'Tpv
            AccessRights.CurrentUser.Tpv_TpvTactil = _posAccess(wi, 0)
            ' These are the same four profile kinds as in the general block. Only they have POS
            ' columns 1 and 2. For every other kind, only column 0 is read, and the packaging and
            ' auto-sale POS flags keep their loaded values.
            If _profileKind = 2 OrElse _profileKind = 12 OrElse _profileKind = 9 OrElse _profileKind = 19 Then
                AccessRights.CurrentUser.Tpv_Empaquetado = _posAccess(wi, 1)
                AccessRights.CurrentUser.Tpv_Autoventa = _posAccess(wi, 2)
            End If

            ' This is another per-user helper, and it must also run before the save at the end of
            ' the loop.
            ApplyPermissionRow(wi)

            'Albaranes
            ApplyDeliveryNoteAccess(wi)

            ' This uses the same user number, so it writes the terminal settings of the user
            ' loaded at the top of this iteration.
            ApplyTerminalConfig(wi)

            ' This config-row helper runs before the communication flags below. Its position only
            ' matters if it touches the same CurrentUser fields.
            ApplyConfigRow(wi)

            'Configuracion
            AccessRights.CurrentUser.Comunic_Config_Central = _communicationAccess(wi, 0)
            ' The communication columns use one fixed layout from 0 to 18 for every profile, so
            ' their indices do not shift the way the general and management ones do.
            AccessRights.CurrentUser.Comunic_Config_Terminal = _communicationAccess(wi, 1)
            AccessRights.CurrentUser.Comunic_Config_Plantilla = _communicationAccess(wi, 2)

            'Envio
            AccessRights.CurrentUser.Comunic_Envio_Ventas = _communicationAccess(wi, 3)
            ' Columns 3 to 7 follow on directly from the three configuration columns, so inserting
            ' a column earlier would shift every later index.
            AccessRights.CurrentUser.Comunic_Envio_Datos = _communicationAccess(wi, 4)
            AccessRights.CurrentUser.Comunic_Recepcion = _communicationAccess(wi, 5)
            AccessRights.CurrentUser.Comunic_Envio_Prog = _communicationAccess(wi, 6)
            AccessRights.CurrentUser.Comunic_Recepcion_Progra = _communicationAccess(wi, 7)

            'Instantaneo
            AccessRights.CurrentUser.Comunic_Envio_Instan = _communicationAccess(wi, 8)
            AccessRights.CurrentUser.Comunic_Recepcion_Instan = _communicationAccess(wi, 9)
            AccessRights.CurrentUser.Comunic_Conectar_a = _communicationAccess(wi, 10)
            AccessRights.CurrentUser.Comunic_Raport_Envio = _communicationAccess(wi, 11)
            AccessRights.CurrentUser.Comunic_Raport_Recepcion = _communicationAccess(wi, 12)
            ' Column 13 is read only when management is enabled. Without it,
            ' Comunic_ReenvioDatosGestion keeps the value the loaded user had.
            If FeatureFlags.HasManagement() Then
                AccessRights.CurrentUser.Comunic_ReenvioDatosGestion = _communicationAccess(wi, 13) 'Reenvio de datos de gestion
            Else
                AccessRights.CurrentUser.Comunic_PlantillaRecepcion = False
            End If
            ' Columns 14 to 18 are read for every user whatever the feature flags, so
            ' _communicationAccess needs a second dimension with an upper bound of at least 18.
            AccessRights.CurrentUser.Comunic_PlantillaRecepcion = _communicationAccess(wi, 14)
            AccessRights.CurrentUser.Comunic_ConsultaStockOnLine = _communicationAccess(wi, 15)
            AccessRights.CurrentUser.Comunic_Visualizador = _communicationAccess(wi, 16)
            AccessRights.CurrentUser.Conectividad_Sincronizacion = _communicationAccess(wi, 17)
            AccessRights.CurrentUser.Comunic_Config_Capturador = _communicationAccess(wi, 18)


            'Password
            AccessRights.CurrentUser.PassWord = _passwords(wi, 0)


            'Grabar Usuario
            AccessRights.ProcessUser(False)

        Next wi

        ' Usuario Administrador
        AccessRights.ProcessUser("6")
        ' For user "6", only the password is written, taken from _currentText. None of the flag
        ' arrays are applied, so all its other rights stay as loaded. This runs after the loop, so
        ' it happens once per call.
        AccessRights.CurrentUser.PassWord = _currentText
        ' Without this call, the password change for user 6 would stay only on CurrentUser and
        ' would not be recorded the way users 1 to 5 are.
        AccessRights.ProcessUser(False)

    End Sub

    ''' <summary>
    ''' This copies the checked state of the first N entries of CheckedList1 into row x of
    ''' _checkedItems, where N depends on _profileKind. The counts are 1→20, 3→25, 2→15, 12→11,
    ''' 9→17, 19→13, 5→22, 7→14, 8→12 and 6→11. Any other kind copies nothing. Columns N and above
    ''' in row x are left untouched, so they keep earlier values. The list must hold at least N
    ''' items for the current kind.
    ''' </summary>
    Private Sub CaptureCheckedItems(ByVal x As Integer)
        'Recogemos las Opciones.

        If _profileKind = 1 Then
            _checkedItems(x, 0) = CheckedList1.GetItemChecked(0)
            _checkedItems(x, 1) = CheckedList1.GetItemChecked(1)
            _checkedItems(x, 2) = CheckedList1.GetItemChecked(2)
            _checkedItems(x, 3) = CheckedList1.GetItemChecked(3)
            _checkedItems(x, 4) = CheckedList1.GetItemChecked(4)
            _checkedItems(x, 5) = CheckedList1.GetItemChecked(5)
            _checkedItems(x, 6) = CheckedList1.GetItemChecked(6)
            _checkedItems(x, 7) = CheckedList1.GetItemChecked(7)
            _checkedItems(x, 8) = CheckedList1.GetItemChecked(8)
            _checkedItems(x, 9) = CheckedList1.GetItemChecked(9)
            _checkedItems(x, 10) = CheckedList1.GetItemChecked(10)
            _checkedItems(x, 11) = CheckedList1.GetItemChecked(11)
            _checkedItems(x, 12) = CheckedList1.GetItemChecked(12)
            _checkedItems(x, 13) = CheckedList1.GetItemChecked(13)
            _checkedItems(x, 14) = CheckedList1.GetItemChecked(14)
            _checkedItems(x, 15) = CheckedList1.GetItemChecked(15)
            _checkedItems(x, 16) = CheckedList1.GetItemChecked(16)
            _checkedItems(x, 17) = CheckedList1.GetItemChecked(17)
            _checkedItems(x, 18) = CheckedList1.GetItemChecked(18)
            _checkedItems(x, 19) = CheckedList1.GetItemChecked(19)

        End If

        ' Profile 3 reads the most items, 0 to 24. This sets the minimum width of the second
        ' dimension of _checkedItems at an upper bound of 24.
        If _profileKind = 3 Then
            _checkedItems(x, 0) = CheckedList1.GetItemChecked(0)
            _checkedItems(x, 1) = CheckedList1.GetItemChecked(1)
            _checkedItems(x, 2) = CheckedList1.GetItemChecked(2)
            _checkedItems(x, 3) = CheckedList1.GetItemChecked(3)
            _checkedItems(x, 4) = CheckedList1.GetItemChecked(4)
            _checkedItems(x, 5) = CheckedList1.GetItemChecked(5)
            _checkedItems(x, 6) = CheckedList1.GetItemChecked(6)
            _checkedItems(x, 7) = CheckedList1.GetItemChecked(7)
            _checkedItems(x, 8) = CheckedList1.GetItemChecked(8)
            _checkedItems(x, 9) = CheckedList1.GetItemChecked(9)
            _checkedItems(x, 10) = CheckedList1.GetItemChecked(10)
            _checkedItems(x, 11) = CheckedList1.GetItemChecked(11)
            _checkedItems(x, 12) = CheckedList1.GetItemChecked(12)
            _checkedItems(x, 13) = CheckedList1.GetItemChecked(13)
            _checkedItems(x, 14) = CheckedList1.GetItemChecked(14)
            _checkedItems(x, 15) = CheckedList1.GetItemChecked(15)
            _checkedItems(x, 16) = CheckedList1.GetItemChecked(16)
            _checkedItems(x, 17) = CheckedList1.GetItemChecked(17)
            _checkedItems(x, 18) = CheckedList1.GetItemChecked(18)
            _checkedItems(x, 19) = CheckedList1.GetItemChecked(19)
            _checkedItems(x, 20) = CheckedList1.GetItemChecked(20)
            _checkedItems(x, 21) = CheckedList1.GetItemChecked(21)
            _checkedItems(x, 22) = CheckedList1.GetItemChecked(22)
            _checkedItems(x, 23) = CheckedList1.GetItemChecked(23)
            _checkedItems(x, 24) = CheckedList1.GetItemChecked(24)

        End If

        ' Profile 2 copies items 0 to 14, which is 15 values. With this kind, columns 15 and above
        ' in row x keep their previous contents.
        If _profileKind = 2 Then
            _checkedItems(x, 0) = CheckedList1.GetItemChecked(0)
            _checkedItems(x, 1) = CheckedList1.GetItemChecked(1)
            _checkedItems(x, 2) = CheckedList1.GetItemChecked(2)
            _checkedItems(x, 3) = CheckedList1.GetItemChecked(3)
            _checkedItems(x, 4) = CheckedList1.GetItemChecked(4)
            _checkedItems(x, 5) = CheckedList1.GetItemChecked(5)
            _checkedItems(x, 6) = CheckedList1.GetItemChecked(6)
            _checkedItems(x, 7) = CheckedList1.GetItemChecked(7)
            _checkedItems(x, 8) = CheckedList1.GetItemChecked(8)
            _checkedItems(x, 9) = CheckedList1.GetItemChecked(9)
            _checkedItems(x, 10) = CheckedList1.GetItemChecked(10)
            _checkedItems(x, 11) = CheckedList1.GetItemChecked(11)
            _checkedItems(x, 12) = CheckedList1.GetItemChecked(12)
            _checkedItems(x, 13) = CheckedList1.GetItemChecked(13)
            _checkedItems(x, 14) = CheckedList1.GetItemChecked(14)

        End If

        ' Profile 12 copies items 0 to 10, which is 11 values. That is four fewer than profile 2,
        ' although both use the five-column general layout in ApplyAccessRights.
        If _profileKind = 12 Then
            _checkedItems(x, 0) = CheckedList1.GetItemChecked(0)
            _checkedItems(x, 1) = CheckedList1.GetItemChecked(1)
            _checkedItems(x, 2) = CheckedList1.GetItemChecked(2)
            _checkedItems(x, 3) = CheckedList1.GetItemChecked(3)
            _checkedItems(x, 4) = CheckedList1.GetItemChecked(4)
            _checkedItems(x, 5) = CheckedList1.GetItemChecked(5)
            _checkedItems(x, 6) = CheckedList1.GetItemChecked(6)
            _checkedItems(x, 7) = CheckedList1.GetItemChecked(7)
            _checkedItems(x, 8) = CheckedList1.GetItemChecked(8)
            _checkedItems(x, 9) = CheckedList1.GetItemChecked(9)
            _checkedItems(x, 10) = CheckedList1.GetItemChecked(10)

        End If

        ' Profile 9 copies items 0 to 16, which is 17 values.
        If _profileKind = 9 Then
            _checkedItems(x, 0) = CheckedList1.GetItemChecked(0)
            _checkedItems(x, 1) = CheckedList1.GetItemChecked(1)
            _checkedItems(x, 2) = CheckedList1.GetItemChecked(2)
            _checkedItems(x, 3) = CheckedList1.GetItemChecked(3)
            _checkedItems(x, 4) = CheckedList1.GetItemChecked(4)
            _checkedItems(x, 5) = CheckedList1.GetItemChecked(5)
            _checkedItems(x, 6) = CheckedList1.GetItemChecked(6)
            _checkedItems(x, 7) = CheckedList1.GetItemChecked(7)
            _checkedItems(x, 8) = CheckedList1.GetItemChecked(8)
            _checkedItems(x, 9) = CheckedList1.GetItemChecked(9)
            _checkedItems(x, 10) = CheckedList1.GetItemChecked(10)
            _checkedItems(x, 11) = CheckedList1.GetItemChecked(11)
            _checkedItems(x, 12) = CheckedList1.GetItemChecked(12)
            _checkedItems(x, 13) = CheckedList1.GetItemChecked(13)
            _checkedItems(x, 14) = CheckedList1.GetItemChecked(14)
            _checkedItems(x, 15) = CheckedList1.GetItemChecked(15)
            _checkedItems(x, 16) = CheckedList1.GetItemChecked(16)

        End If

        ' Profile 19 copies items 0 to 12, which is 13 values, four fewer than profile 9.
        If _profileKind = 19 Then
            _checkedItems(x, 0) = CheckedList1.GetItemChecked(0)
            _checkedItems(x, 1) = CheckedList1.GetItemChecked(1)
            _checkedItems(x, 2) = CheckedList1.GetItemChecked(2)
            _checkedItems(x, 3) = CheckedList1.GetItemChecked(3)
            _checkedItems(x, 4) = CheckedList1.GetItemChecked(4)
            _checkedItems(x, 5) = CheckedList1.GetItemChecked(5)
            _checkedItems(x, 6) = CheckedList1.GetItemChecked(6)
            _checkedItems(x, 7) = CheckedList1.GetItemChecked(7)
            _checkedItems(x, 8) = CheckedList1.GetItemChecked(8)
            _checkedItems(x, 9) = CheckedList1.GetItemChecked(9)
            _checkedItems(x, 10) = CheckedList1.GetItemChecked(10)
            _checkedItems(x, 11) = CheckedList1.GetItemChecked(11)
            _checkedItems(x, 12) = CheckedList1.GetItemChecked(12)

        End If

        ' Profile 5 copies items 0 to 21, which is 22 values.
        If _profileKind = 5 Then
            _checkedItems(x, 0) = CheckedList1.GetItemChecked(0)
            _checkedItems(x, 1) = CheckedList1.GetItemChecked(1)
            _checkedItems(x, 2) = CheckedList1.GetItemChecked(2)
            _checkedItems(x, 3) = CheckedList1.GetItemChecked(3)
            _checkedItems(x, 4) = CheckedList1.GetItemChecked(4)
            _checkedItems(x, 5) = CheckedList1.GetItemChecked(5)
            _checkedItems(x, 6) = CheckedList1.GetItemChecked(6)
            _checkedItems(x, 7) = CheckedList1.GetItemChecked(7)
            _checkedItems(x, 8) = CheckedList1.GetItemChecked(8)
            _checkedItems(x, 9) = CheckedList1.GetItemChecked(9)
            _checkedItems(x, 10) = CheckedList1.GetItemChecked(10)
            _checkedItems(x, 11) = CheckedList1.GetItemChecked(11)
            _checkedItems(x, 12) = CheckedList1.GetItemChecked(12)
            _checkedItems(x, 13) = CheckedList1.GetItemChecked(13)
            _checkedItems(x, 14) = CheckedList1.GetItemChecked(14)
            _checkedItems(x, 15) = CheckedList1.GetItemChecked(15)
            _checkedItems(x, 16) = CheckedList1.GetItemChecked(16)
            _checkedItems(x, 17) = CheckedList1.GetItemChecked(17)
            _checkedItems(x, 18) = CheckedList1.GetItemChecked(18)
            _checkedItems(x, 19) = CheckedList1.GetItemChecked(19)
            _checkedItems(x, 20) = CheckedList1.GetItemChecked(20)
            _checkedItems(x, 21) = CheckedList1.GetItemChecked(21)
        End If

        ' Profile 7 copies items 0 to 13, which is 14 values.
        If _profileKind = 7 Then
            _checkedItems(x, 0) = CheckedList1.GetItemChecked(0)
            _checkedItems(x, 1) = CheckedList1.GetItemChecked(1)
            _checkedItems(x, 2) = CheckedList1.GetItemChecked(2)
            _checkedItems(x, 3) = CheckedList1.GetItemChecked(3)
            _checkedItems(x, 4) = CheckedList1.GetItemChecked(4)
            _checkedItems(x, 5) = CheckedList1.GetItemChecked(5)
            _checkedItems(x, 6) = CheckedList1.GetItemChecked(6)
            _checkedItems(x, 7) = CheckedList1.GetItemChecked(7)
            _checkedItems(x, 8) = CheckedList1.GetItemChecked(8)
            _checkedItems(x, 9) = CheckedList1.GetItemChecked(9)
            _checkedItems(x, 10) = CheckedList1.GetItemChecked(10)
            _checkedItems(x, 11) = CheckedList1.GetItemChecked(11)
            _checkedItems(x, 12) = CheckedList1.GetItemChecked(12)
            _checkedItems(x, 13) = CheckedList1.GetItemChecked(13)

        End If

        ' Profile 8 copies items 0 to 11, which is 12 values.
        If _profileKind = 8 Then
            _checkedItems(x, 0) = CheckedList1.GetItemChecked(0)
            _checkedItems(x, 1) = CheckedList1.GetItemChecked(1)
            _checkedItems(x, 2) = CheckedList1.GetItemChecked(2)
            _checkedItems(x, 3) = CheckedList1.GetItemChecked(3)
            _checkedItems(x, 4) = CheckedList1.GetItemChecked(4)
            _checkedItems(x, 5) = CheckedList1.GetItemChecked(5)
            _checkedItems(x, 6) = CheckedList1.GetItemChecked(6)
            _checkedItems(x, 7) = CheckedList1.GetItemChecked(7)
            _checkedItems(x, 8) = CheckedList1.GetItemChecked(8)
            _checkedItems(x, 9) = CheckedList1.GetItemChecked(9)
            _checkedItems(x, 10) = CheckedList1.GetItemChecked(10)
            _checkedItems(x, 11) = CheckedList1.GetItemChecked(11)

        End If

        ' Profile 6 copies items 0 to 10, which is 11 values, the same count as profile 12.
        ' _profileKind has a single value, so at most one of these independent blocks runs per
        ' call.
        If _profileKind = 6 Then
            _checkedItems(x, 0) = CheckedList1.GetItemChecked(0)
            _checkedItems(x, 1) = CheckedList1.GetItemChecked(1)
            _checkedItems(x, 2) = CheckedList1.GetItemChecked(2)
            _checkedItems(x, 3) = CheckedList1.GetItemChecked(3)
            _checkedItems(x, 4) = CheckedList1.GetItemChecked(4)
            _checkedItems(x, 5) = CheckedList1.GetItemChecked(5)
            _checkedItems(x, 6) = CheckedList1.GetItemChecked(6)
            _checkedItems(x, 7) = CheckedList1.GetItemChecked(7)
            _checkedItems(x, 8) = CheckedList1.GetItemChecked(8)
            _checkedItems(x, 9) = CheckedList1.GetItemChecked(9)
            _checkedItems(x, 10) = CheckedList1.GetItemChecked(10)

        End If
    End Sub


End Class
