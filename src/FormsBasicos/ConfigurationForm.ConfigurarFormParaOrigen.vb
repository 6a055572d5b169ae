' Adapts the configuration form to the product variant and active modules reported by
' FeatureFlags, all in one pass of configurarFormParaOrigen. It first decides _hasFullAccess and
' hides the settings groups to match. Next it hides every module-specific tab and control, and
' then re-shows the ones each active module needs. Apart from hiding ColorGroupTdf, the module
' blocks only turn things on, so several active modules give the union of their controls. Later
' checks for edition, Loy and project type hide controls again whatever the module blocks did. The
' last step sets two sections from the final state of the Config-HOS tab, so new module logic must
' go before it.
Partial Class ConfigurationForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Tabs are looked up by their string keys in TabEditor.Tabs, so renaming a tab in the designer
    ''' needs the same change here. _hasFullAccess is only assigned when the project is professional
    ''' or ECV. Otherwise it keeps whatever value it already had, and that value still decides
    ''' whether the settings groups are hidden.
    ''' </summary>
    Private Sub configurarFormParaOrigen()

        ' ECV also counts as professional here, so ECV projects take the full-access path and see
        ' the Jalsavelnda and SyleNex demo options.
        Dim bProyectoProfesional As Boolean = FeatureFlags.EsProyectoECV() Or FeatureFlags.EsProyectoProfesional()
        ' Outside host or web installs, the remote agent address, port and token stay visible but
        ' cannot be edited.
        If Not FeatureFlags.EsHostOrWeb() Then
            Me.Sincronizacion_IPAgenteRemoto.Enabled = False
            Me.Sincronizacion_PuertoAgenteRemoto.Enabled = False
            Me.Sincronizacion_TokenAcceso.Enabled = False
        End If

        If bProyectoProfesional Then
            ' Tablet-only professional installs always get full access. Other professional
            ' installs need either the local-in-gestiones mode or a restaurant with web TPV
            ' enabled.
            If FeatureFlags.EsSoloTablet() Then
                _hasFullAccess = True
            Else
                _hasFullAccess = FeatureFlags.EsLocalEnGestiones() OrElse FeatureFlags.EsRestauranteConTpvWebHabilitado()
            End If
        End If

        If Not _hasFullAccess Then
            Me.SettingsGroupBoxA.Visible = False
            Me.SettingsGroupBoxB.Visible = False
        End If

        ' A full-access professional project still loses group B. A full-access ECV project that
        ' is not also professional keeps both groups.
        If _hasFullAccess And FeatureFlags.EsProyectoProfesional() Then Me.SettingsGroupBoxB.Visible = False

        If FeatureFlags.EsProyectoProfesional() Then Me.SearchGroup.Visible = False

        ' Baseline: every module-specific tab is disabled and hidden inside one
        ' BeginUpdate/EndUpdate pair so the changes are batched. The module blocks below re-enable
        ' only the tabs they need.
        Me.TabEditor.BeginUpdate()
        Me.TabEditor.Tabs("NumPEL").Enabled = False
        Me.TabEditor.Tabs("NumPEL").Visible = False

        Me.TabEditor.Tabs("NUMDIS").Enabled = False
        Me.TabEditor.Tabs("NUMDIS").Visible = False

        Me.TabEditor.Tabs("Numeracion-HOS").Enabled = False
        Me.TabEditor.Tabs("Numeracion-HOS").Visible = False

        Me.TabEditor.Tabs("Numeracion-TDF").Enabled = False
        Me.TabEditor.Tabs("Numeracion-TDF").Visible = False

        Me.TabEditor.Tabs("PAN").Enabled = False
        Me.TabEditor.Tabs("PAN").Visible = False

        Me.TabEditor.Tabs("SDO").Enabled = False
        Me.TabEditor.Tabs("SDO").Visible = False

        Me.TabEditor.Tabs("PEL").Enabled = False
        Me.TabEditor.Tabs("PEL").Visible = False

        Me.TabEditor.Tabs("Config-TDF").Enabled = False
        Me.TabEditor.Tabs("Config-TDF").Visible = False

        Me.TabEditor.Tabs("Config-HOS").Enabled = False
        Me.TabEditor.Tabs("Config-HOS").Visible = False

        Me.TabEditor.Tabs("Idiomas").Enabled = False
        Me.TabEditor.Tabs("Idiomas").Visible = False

        Me.TabEditor.EndUpdate()

        ' Baseline for module-specific controls: they all start hidden and are re-shown by the
        ' module blocks below. The demo group is the exception, hidden only for professional
        ' projects and never shown again.
        Me.GroupBox21.Visible = False

        Me.Opc_Consumiciones.Visible = False
        Me.Opc_Consumiciones.Enabled = False

        Me.Num_Decimales_Precio_Venta.Visible = False
        Me.DecimalesLabel.Visible = False
        Me.Idioma1_Activo.Enabled = False

        Me.Plus_Por_Salones.Visible = False
        Me.Departamentos_Personal.Visible = False

        Me.Plus_Personal.Visible = False
        Me.Plus_Depar_Personal.Visible = False

        Me.GroupBox5.Visible = False
        Me.NumeracionValesGroupBox.Visible = False

        Me.GroupBox30.Visible = False
        If FeatureFlags.EsProyectoProfesional() Then Me.DemoGroup.Visible = False
        Me.GroupBox20.Visible = False
        Me.PedirFechaEncargosPan.Visible = False
        Me.Descripcion_ACuenta.Visible = False
        Me.Label11.Visible = False

        Me.Detalle_PlusTyC.Visible = False

        Me.Activar_Trazabilidad.Visible = False
        Me.Plus_Productos_Servicios.Visible = False

        Me.Activar_Trazabilidad.Visible = False
        Me.Punto_Verde_En_Ventas.Visible = False
        Me.NoSumarImporteEnCaja_ValesRecibidos.Visible = False

        ' ESTO ONLY DEMO -- VENDING
        If Not FeatureFlags.EsProyectoECV() Then
            Me.Activar_Demo_Vending.Visible = False
        End If
        Me.Activar_Demo_Jalsavelnda.Visible = bProyectoProfesional
        Me.Activar_Demo_SyleNex.Visible = bProyectoProfesional

        ' ECV projects with neither the Dis nor the Rest module get the hospitality numbering,
        ' languages and Config-HOS tabs. When Dis or Rest is active, their own blocks below show
        ' these tabs instead.
        If FeatureFlags.EsProyectoECV() AndAlso Not FeatureFlags.EsModuloDis() AndAlso Not FeatureFlags.EsModuloRest() Then
            Me.TabEditor.BeginUpdate()
            Me.TabEditor.Tabs("Numeracion-HOS").Enabled = True
            Me.TabEditor.Tabs("Numeracion-HOS").Visible = True
            Me.TabEditor.Tabs("Idiomas").Enabled = True
            Me.TabEditor.Tabs("Idiomas").Visible = True
            Me.TabEditor.Tabs("Config-HOS").Enabled = True
            Me.TabEditor.Tabs("Config-HOS").Visible = True
            Me.TabEditor.EndUpdate()

            Me.Plus_Por_Salones.Visible = True
            Me.Departamentos_Personal.Visible = True
            Me.Plus_Personal.Visible = True
            Me.Plus_Depar_Personal.Visible = True
            Me.GroupBox5.Visible = True

            Me.Activar_Trazabilidad.Visible = True
        End If

        ' Each module check is a separate If, not ElseIf, so more than one can apply in the same
        ' run.
        If FeatureFlags.EsModuloPELProfesional() Then

            Me.TabEditor.BeginUpdate()
            Me.TabEditor.Tabs("Numeracion-TDF").Enabled = True
            Me.TabEditor.Tabs("Numeracion-TDF").Visible = True
            Me.TabEditor.Tabs("Config-TDF").Enabled = True
            Me.TabEditor.Tabs("Config-TDF").Visible = True
            Me.TabEditor.EndUpdate()

            Me.Num_Decimales_Precio_Venta.Visible = True
            Me.DecimalesLabel.Visible = True

            Me.Activar_Trazabilidad.Visible = True

            Me.NumeracionValesGroupBox.Visible = True

            Me.NoSumarImporteEnCaja_ValesRecibidos.Visible = True

        End If

        ' Example of blocks combining: with Rest and PEL both active, Numeracion-HOS, Config-HOS,
        ' SDO, Idiomas, NumPEL, Config-TDF and PEL all end up visible, whichever block runs first.
        If FeatureFlags.EsModuloRest() Then
            Me.TabEditor.BeginUpdate()
            Me.TabEditor.Tabs("Numeracion-HOS").Enabled = True
            Me.TabEditor.Tabs("Numeracion-HOS").Visible = True
            Me.TabEditor.Tabs("Config-HOS").Enabled = True
            Me.TabEditor.Tabs("Config-HOS").Visible = True

            Me.TabEditor.Tabs("SDO").Enabled = True
            Me.TabEditor.Tabs("SDO").Visible = True

            Me.TabEditor.Tabs("Idiomas").Enabled = True
            Me.TabEditor.Tabs("Idiomas").Visible = True
            Me.TabEditor.EndUpdate()

            Me.GroupBox5.Visible = True
            Me.Plus_Por_Salones.Visible = True
            Me.Departamentos_Personal.Visible = True
            Me.Plus_Personal.Visible = True
            Me.Plus_Depar_Personal.Visible = True
            Me.Activar_Trazabilidad.Visible = True
        End If

        If FeatureFlags.EsModuloDis() Then
            Me.TabEditor.BeginUpdate()
            Me.TabEditor.Tabs("NUMDIS").Enabled = True
            Me.TabEditor.Tabs("NUMDIS").Visible = True
            Me.TabEditor.Tabs("Config-HOS").Enabled = True
            Me.TabEditor.Tabs("Config-HOS").Visible = True
            Me.TabEditor.Tabs("Idiomas").Enabled = True
            Me.TabEditor.Tabs("Idiomas").Visible = True
            Me.TabEditor.EndUpdate()

            Me.GroupBox21.Visible = True
            Me.GroupBox5.Visible = True
            Me.Opc_Consumiciones.Visible = True
            Me.Opc_Consumiciones.Enabled = True
            Me.Plus_Por_Salones.Visible = True
            Me.Departamentos_Personal.Visible = True
            Me.Plus_Personal.Visible = True
            Me.Plus_Depar_Personal.Visible = True
            Me.Activar_Trazabilidad.Visible = True
        End If

        ' Of all the module blocks, only PEL shows the NumPEL and PEL tabs and GroupBox30.
        If FeatureFlags.EsModuloPEL() Then
            Me.TabEditor.BeginUpdate()
            Me.TabEditor.Tabs("NumPEL").Enabled = True
            Me.TabEditor.Tabs("NumPEL").Visible = True
            Me.TabEditor.Tabs("Config-TDF").Enabled = True
            Me.TabEditor.Tabs("Config-TDF").Visible = True
            Me.TabEditor.Tabs("PEL").Enabled = True
            Me.TabEditor.Tabs("PEL").Visible = True
            Me.TabEditor.EndUpdate()

            Me.Num_Decimales_Precio_Venta.Visible = True
            Me.DecimalesLabel.Visible = True
            Me.NumeracionValesGroupBox.Visible = True
            Me.Plus_Productos_Servicios.Visible = True
            Me.NoSumarImporteEnCaja_ValesRecibidos.Visible = True
            Me.GroupBox30.Visible = True
        End If

        If FeatureFlags.EsModuloLoy() Then
            Me.TabEditor.BeginUpdate()
            Me.TabEditor.Tabs("Numeracion-TDF").Enabled = True
            Me.TabEditor.Tabs("Numeracion-TDF").Visible = True
            Me.TabEditor.Tabs("Config-TDF").Enabled = True
            Me.TabEditor.Tabs("Config-TDF").Visible = True
            Me.TabEditor.EndUpdate()

            Me.Detalle_PlusTyC.Visible = True
            Me.NumeracionValesGroupBox.Visible = True
            Me.GroupBox20.Visible = True
            Me.Num_Decimales_Precio_Venta.Visible = True
            Me.DecimalesLabel.Visible = True
            Me.NoSumarImporteEnCaja_ValesRecibidos.Visible = True
        End If

        If FeatureFlags.EsModuloPAN() Then
            Me.TabEditor.BeginUpdate()
            Me.TabEditor.Tabs("PAN").Enabled = True
            Me.TabEditor.Tabs("PAN").Visible = True

            Me.TabEditor.Tabs("Config-HOS").Enabled = True
            Me.TabEditor.Tabs("Config-HOS").Visible = True
            Me.TabEditor.Tabs("Config-TDF").Enabled = True
            Me.TabEditor.Tabs("Config-TDF").Visible = True
            Me.TabEditor.EndUpdate()

            ' The PAN modules hide the TDF colour group, and no block re-shows it. It therefore
            ' stays hidden whenever PAN or PAN professional is active, even alongside other
            ' modules.
            Me.ColorGroupTdf.Visible = False

            Me.Activar_Trazabilidad.Visible = True

            Me.Num_Decimales_Precio_Venta.Visible = True
            Me.DecimalesLabel.Visible = True

            Me.GroupBox20.Visible = True
            Me.PedirFechaEncargosPan.Visible = True
            Me.Descripcion_ACuenta.Visible = True
            Me.Label11.Visible = True

            Me.Departamentos_Personal.Visible = True
            Me.Plus_Personal.Visible = True
            Me.Plus_Depar_Personal.Visible = True

        End If

        ' LoyalPAN is one of the two paths here that show Punto_Verde_En_Ventas, but the edition
        ' check further down can still hide it.
        If FeatureFlags.EsModuloLoyalPAN() Then
            Me.TabEditor.BeginUpdate()
            Me.TabEditor.Tabs("Numeracion-TDF").Enabled = True
            Me.TabEditor.Tabs("Numeracion-TDF").Visible = True

            Me.TabEditor.Tabs("Config-TDF").Enabled = True
            Me.TabEditor.Tabs("Config-TDF").Visible = True

            Me.TabEditor.EndUpdate()

            Me.Activar_Trazabilidad.Visible = True
            Me.Num_Decimales_Precio_Venta.Visible = True
            Me.DecimalesLabel.Visible = True

            Me.NumeracionValesGroupBox.Visible = True
            Me.Punto_Verde_En_Ventas.Visible = True

            Me.NoSumarImporteEnCaja_ValesRecibidos.Visible = True
        End If

        If FeatureFlags.EsModuloPANProfesional() Then
            Me.TabEditor.BeginUpdate()
            Me.TabEditor.Tabs("PAN").Enabled = True
            Me.TabEditor.Tabs("PAN").Visible = True

            Me.TabEditor.Tabs("Config-HOS").Enabled = True
            Me.TabEditor.Tabs("Config-HOS").Visible = True
            Me.TabEditor.Tabs("Config-TDF").Enabled = True
            Me.TabEditor.Tabs("Config-TDF").Visible = True


            Me.TabEditor.EndUpdate()

            Me.ColorGroupTdf.Visible = False
            Me.Activar_Trazabilidad.Visible = True

            Me.Num_Decimales_Precio_Venta.Visible = True
            Me.DecimalesLabel.Visible = True
            Me.Punto_Verde_En_Ventas.Visible = True

            Me.GroupBox20.Visible = True
            Me.PedirFechaEncargosPan.Visible = True
            Me.Descripcion_ACuenta.Visible = True
            Me.Label11.Visible = True

            Me.Departamentos_Personal.Visible = True
            Me.Plus_Personal.Visible = True
            Me.Plus_Depar_Personal.Visible = True


        End If

        ' For the Sw company outside the professional version, the invoicing and purchase series
        ' captions and the client account start and digit fields are hidden.
        If FeatureFlags.EsEmpresaSw() And Not FeatureFlags.EsVersionProfesional() Then
            Me.SerieFacturacionCaption.Visible = False
            Me.SerieComprasCaption.Visible = False
            Me.Inicio_Cta_Clientes.Visible = False
            Me.Digitos_Cta_Clientes.Visible = False
        End If

        ' Non-professional editions lose the stock, billing series and Punto_Verde controls even
        ' if a module block showed them. The two visualise options are also forced to checked,
        ' which changes their values rather than just their visibility.
        If Not FeatureFlags.EsVersionProfesional() Then
            Me.StockGroupBox.Visible = False
            Me.Punto_Verde_En_Ventas.Visible = False
            Me.SerieFacturacion_Por_DefectoLabel.Visible = False
            Me.SerieFacturacion_Por_Defecto.Visible = False
            Me.Visualizar_Beneficio_EnVenta.Checked = True
            Me.Visualizar_Coste_EnVenta.Checked = True
            Me.SerieFacturacionSearchButton.Visible = False
            Me.SerieFacturacionMtoButton.Visible = False
            Me.SerieFacturacionLabel.Visible = False
        End If

        ' Serial numbers are offered only with the LoyalPAN module; no other path in this method
        ' shows this checkbox.
        If Not FeatureFlags.EsModuloLoyalPAN() Then
            Me.Activar_NumerosDeSerie.Enabled = False
            Me.Activar_NumerosDeSerie.Visible = False

        End If
        ' This runs after the module blocks, so it overrides them. For example, with Loy and PAN
        ' both active, the PAN block shows Activar_Trazabilidad and this check hides it again.
        If FeatureFlags.EsModuloLoy() Then
            Me.Activar_Trazabilidad.Visible = False
            Me.Punto_Verde_En_Ventas.Visible = False
            Me.ReturnCheck.Visible = False

        End If

        ' The negative-stock warning for the TPV is hidden for professional projects, ECV projects
        ' and the Loy module alike.
        If FeatureFlags.EsProyectoProfesional() Or FeatureFlags.EsProyectoECV() Or FeatureFlags.EsModuloLoy() Then
            Me.AvisarEnTpv_StockNegativo.Visible = False
        End If
        ' Article grouping is shown only for ECV or professional projects.
        If Not (FeatureFlags.EsProyectoECV() Or FeatureFlags.EsProyectoProfesional()) Then
            Me.Agrupacion_Articulos.Visible = False
        End If

        ' This must stay last because it reads the final Config-HOS visibility. With Rest active
        ' the tab is shown, so both sections are hidden. With only PEL active the tab stays hidden
        ' from the baseline, so both sections are shown.
        Me.GroupSectionC.Visible = Not Me.TabEditor.Tabs("Config-HOS").Visible
        Me.GroupSectionD.Visible = Not Me.TabEditor.Tabs("Config-HOS").Visible
    End Sub
End Class
