' Binds a VAT change settings screen to its header-defaults object and dataset, and keeps a set of
' checklists in step with the Boolean flags on the SELECTOR header row. ActivateTable registers
' the object, dataset and header binding source with the base form's helper. VerTextos captions
' and colours the two grids, hides every optional tab, then re-shows and fills those whose feature
' flag is on. LoadInfo copies SELECTOR flags into the checklist items, and storeTemporal copies
' the checked states back before saving. The three checklist handlers share one index-to-field
' mapping and the same feature tests, so VerTextos must fill a list before the other two index
' into it.
Imports CapaDatos
Imports CapaDatosProcesos
Imports System.Data.SqlClient

Partial Public Class ConfigCambioIvaForm

    ''' <summary>
    ''' The VAT change settings the screen edits: CapaDatosProcesos's HeaderDefaults over DsCambioIVA, whose header
    ''' row (CambiosIVA_Cabecera) is SELECTOR; its lines and articles bind through their relations.
    ''' </summary>
    Private CambioIvaConfig As New HeaderDefaults

    ''' <summary>
    ''' Gives the base form's configuration helper the three objects it works on: CambioIvaConfig as
    ''' the maintenance object, DsCambioIVA as its dataset and CabeceraBindingSource as a binding
    ''' source. LoadInfo and storeTemporal read and write CambioIvaConfig.SELECTOR directly, so the
    ''' values they touch are those of the object registered here.
    ''' </summary>
    Private Sub ActivateTable(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = CambioIvaConfig
        c.Ref_DataSet = DsCambioIVA
        c.AddBs(CabeceraBindingSource)
    End Sub

    ''' <summary>
    ''' Handles cfg_ConfigurarControles and does two jobs: it captions and colours the two grids,
    ''' and it fills every checklist with translated texts in a fixed order. That order is the
    ''' contract with LoadInfo and storeTemporal, which address items only by position. Adding,
    ''' removing or reordering an Items.Add line without the matching SetItemChecked and
    ''' GetItemChecked lines moves every later flag onto the wrong field. Items are appended each
    ''' time this runs, so a second run would add a second copy of every text while the other
    ''' handlers still use the first indices.
    ''' </summary>
    Private Sub VerTextos() Handles Me.cfg_ConfigurarControles
        ' Holds a band, not a grid: first band 0 of ug_CambiosIVA, then band 0 of ArticulosGrid.
        ' The column keys below are looked up in whichever band it currently holds.
        Dim Grid As Infragistics.Win.UltraWinGrid.UltraGridBand

        ' Band 0 is the top level of ug_CambiosIVA, so the captions and colours below apply only
        ' to its columns and not to any child band.
        Grid = ug_CambiosIVA.DisplayLayout.Bands(0)

        ' The translated text is passed through String.Format with the short tax name as argument
        ' {0}. Any {0} in the text therefore becomes whatever tax name the general parameters
        ' hold, rather than a fixed word.
        Grid.Columns("Codigo_Iva").Header.Caption = String.Format(Traducs.Traducs.Traduc(13428), AppState.GeneralParams.Nombre_Impuesto_Corto) 'Codigo impuesto antiguo
        Grid.Columns("Iva").Header.Caption = String.Format(Traducs.Traducs.Traduc(13429), AppState.GeneralParams.Nombre_Impuesto_Corto) 'Tipo impuesto antiguo
        ' The Recargo and RecargoNuevo captions use their translated text as it is, with no
        ' tax-name substitution.
        Grid.Columns("Recargo").Header.Caption = Traducs.Traducs.Traduc(13432)
        ' Light yellow marks the three current-value columns. The ...Nuevo columns and the
        ' Aumento, Redondear and PorExceso columns below get light blue, so colour alone separates
        ' the old values from the rest of the row.
        Grid.Columns("Codigo_Iva").CellAppearance.BackColor = Color.LightYellow
        Grid.Columns("Iva").CellAppearance.BackColor = Color.LightYellow
        Grid.Columns("Recargo").CellAppearance.BackColor = Color.LightYellow

        Grid.Columns("Codigo_IvaNuevo").Header.Caption = String.Format(Traducs.Traducs.Traduc(13430), AppState.GeneralParams.Nombre_Impuesto_Corto) 'Codigo impuesto nuevo
        Grid.Columns("IvaNuevo").Header.Caption = String.Format(Traducs.Traducs.Traduc(13431), AppState.GeneralParams.Nombre_Impuesto_Corto) 'Tipo impuesto nuevo
        Grid.Columns("RecargoNuevo").Header.Caption = Traducs.Traducs.Traduc(13433)
        Grid.Columns("Codigo_IvaNuevo").CellAppearance.BackColor = Color.LightBlue
        Grid.Columns("IvaNuevo").CellAppearance.BackColor = Color.LightBlue
        Grid.Columns("RecargoNuevo").CellAppearance.BackColor = Color.LightBlue
        ' Aumento gets a caption here, but Redondear and PorExceso get only a colour, so their
        ' headers keep whatever caption the band already has.
        Grid.Columns("Aumento").Header.Caption = Traducs.Traducs.Traduc(13830)
        Grid.Columns("Aumento").CellAppearance.BackColor = Color.LightBlue
        Grid.Columns("Redondear").CellAppearance.BackColor = Color.LightBlue
        Grid.Columns("PorExceso").CellAppearance.BackColor = Color.LightBlue


        'Grid Articulos Depar
        Grid = ArticulosGrid.DisplayLayout.Bands(0)

        ' From here Grid refers to band 0 of ArticulosGrid, the grid that LoadInfo enables or
        ' disables. Only captions and fixed widths are set for it, with no colours.
        Grid.Columns("PLU").Header.Caption = Traducs.Traducs.Traduc(407)
        Grid.Columns("CodDepartamento").Header.Caption = Traducs.Traducs.Traduc(3713)
        Grid.Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)

        ' The three fixed widths total 550 pixels (120 + 80 + 350), with Descripcion taking most
        ' of it.
        Grid.Columns("PLU").Width = 120
        Grid.Columns("CodDepartamento").Width = 80
        Grid.Columns("Descripcion").Width = 350


        '****************************************************************************
        '*********************** APARTADO DE CMBIO DE IVA     ************************
        '****************************************************************************

        MainTabControl.Tabs("fastfood").Visible = False
        ' Together with the fastfood line above, all six optional tabs are hidden unconditionally.
        ' The blocks further down turn a tab back on only if its feature flag is set, so a tab
        ' whose flag is off stays hidden with its list left empty.
        MainTabControl.Tabs("menus").Visible = False
        MainTabControl.Tabs("salones").Visible = False
        MainTabControl.Tabs("tarifas").Visible = False
        MainTabControl.Tabs("tratamientos").Visible = False
        MainTabControl.Tabs("TyC").Visible = False

        ' ArticulosList always gets five items, positions 0 to 4. LoadInfo and storeTemporal map
        ' these to SELECTOR.P1 through P5 with no feature test, so these five Add calls must stay
        ' unconditional.
        Me.ArticulosList.Items.Add(Traducs.Traducs.Traduc(12770), False)
        Me.ArticulosList.Items.Add(Traducs.Traducs.Traduc(12771), False)
        Me.ArticulosList.Items.Add(Traducs.Traducs.Traduc(12772), False)
        Me.ArticulosList.Items.Add(Traducs.Traducs.Traduc(12773), False)
        Me.ArticulosList.Items.Add(Traducs.Traducs.Traduc(12774), False)

        ' The proportion and combined lists are filled only when AreaPAX or AreaPLUS is on. The
        ' same two-flag test guards their use in LoadInfo and storeTemporal, which keeps those
        ' handlers from indexing an empty list, where every index is out of range. The test is
        ' evaluated again in each handler, so it relies on FeatureFlags giving the same answer
        ' every time.
        If FeatureFlags.AreaPAX() OrElse FeatureFlags.AreaPLUS() Then
            ' Forty items, texts 14007 to 14046 in ascending order. Position i maps to
            ' SELECTOR.P{a}P{b}, with a = i \ 8 + 1 and b = i Mod 8 + 2. For example, item 13
            ' gives a = 2 and b = 7, so it is P2P7, and item 39 is P5P9. A new item added at the
            ' end keeps every existing index valid.
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14007), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14008), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14009), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14010), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14011), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14012), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14013), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14014), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14015), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14016), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14017), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14018), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14019), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14020), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14021), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14022), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14023), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14024), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14025), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14026), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14027), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14028), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14029), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14030), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14031), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14032), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14033), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14034), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14035), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14036), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14037), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14038), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14039), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14040), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14041), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14042), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14043), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14044), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14045), False)
            Me.ProporcionesList.Items.Add(Traducs.Traducs.Traduc(14046), False)

            ' Ten items, texts 14047 to 14056. Positions 0 to 4 map to PBC1 to PBC5 and positions
            ' 5 to 9 map to PAC1 to PAC5, so item 7 is PAC3.
            Me.CombinadosList.Items.Add(Traducs.Traducs.Traduc(14047), False)
            Me.CombinadosList.Items.Add(Traducs.Traducs.Traduc(14048), False)
            Me.CombinadosList.Items.Add(Traducs.Traducs.Traduc(14049), False)
            Me.CombinadosList.Items.Add(Traducs.Traducs.Traduc(14050), False)
            Me.CombinadosList.Items.Add(Traducs.Traducs.Traduc(14051), False)
            Me.CombinadosList.Items.Add(Traducs.Traducs.Traduc(14052), False)
            Me.CombinadosList.Items.Add(Traducs.Traducs.Traduc(14053), False)
            Me.CombinadosList.Items.Add(Traducs.Traducs.Traduc(14054), False)
            Me.CombinadosList.Items.Add(Traducs.Traducs.Traduc(14055), False)
            Me.CombinadosList.Items.Add(Traducs.Traducs.Traduc(14056), False)
        Else
            ' Without either area feature, both lists stay empty and hidden, and the four
            ' ArticulosT and ArticulosN buttons are hidden with them.
            Me.ProporcionesList.Visible = False
            Me.CombinadosList.Visible = False
            Me.ArticulosTButtonUpper.Visible = False
            Me.ArticulosNButtonUpper.Visible = False
            Me.ArticulosTButtonLower.Visible = False
            Me.ArticulosNButtonLower.Visible = False
        End If

        ' PerfilesList mirrors ArticulosList item for item, using texts 12770 to 12774, and maps
        ' to P1Perf through P5Perf. TratamientosList and TyCList below reuse the same five texts
        ' for their own fields.
        Me.PerfilesList.Items.Add(Traducs.Traducs.Traduc(12770), False)
        Me.PerfilesList.Items.Add(Traducs.Traducs.Traduc(12771), False)
        Me.PerfilesList.Items.Add(Traducs.Traducs.Traduc(12772), False)
        Me.PerfilesList.Items.Add(Traducs.Traducs.Traduc(12773), False)
        Me.PerfilesList.Items.Add(Traducs.Traducs.Traduc(12774), False)

        ' Same layout as the article proportion and combined lists, item for item, but these lists
        ' back the ...Perf fields. Changing one pair without the other leaves the two sections
        ' with different positions.
        If FeatureFlags.AreaPAX() OrElse FeatureFlags.AreaPLUS() Then
            ' Position i maps to P{a}P{b}Perf using the same a and b formula as ProporcionesList.
            ' For example, item 8 gives a = 2 and b = 2, so it is P2P2Perf.
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14007), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14008), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14009), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14010), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14011), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14012), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14013), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14014), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14015), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14016), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14017), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14018), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14019), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14020), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14021), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14022), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14023), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14024), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14025), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14026), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14027), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14028), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14029), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14030), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14031), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14032), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14033), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14034), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14035), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14036), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14037), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14038), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14039), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14040), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14041), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14042), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14043), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14044), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14045), False)
            Me.PerfilesProporcionesList.Items.Add(Traducs.Traducs.Traduc(14046), False)

            ' Positions 0 to 4 map to PBC1Perf through PBC5Perf, and positions 5 to 9 map to
            ' PAC1Perf through PAC5Perf.
            Me.PerfilesCombinadosList.Items.Add(Traducs.Traducs.Traduc(14047), False)
            Me.PerfilesCombinadosList.Items.Add(Traducs.Traducs.Traduc(14048), False)
            Me.PerfilesCombinadosList.Items.Add(Traducs.Traducs.Traduc(14049), False)
            Me.PerfilesCombinadosList.Items.Add(Traducs.Traducs.Traduc(14050), False)
            Me.PerfilesCombinadosList.Items.Add(Traducs.Traducs.Traduc(14051), False)
            Me.PerfilesCombinadosList.Items.Add(Traducs.Traducs.Traduc(14052), False)
            Me.PerfilesCombinadosList.Items.Add(Traducs.Traducs.Traduc(14053), False)
            Me.PerfilesCombinadosList.Items.Add(Traducs.Traducs.Traduc(14054), False)
            Me.PerfilesCombinadosList.Items.Add(Traducs.Traducs.Traduc(14055), False)
            Me.PerfilesCombinadosList.Items.Add(Traducs.Traducs.Traduc(14056), False)
        Else
            ' As in the article section, the two profile lists and their four buttons are hidden
            ' and left empty.
            Me.PerfilesProporcionesList.Visible = False
            Me.PerfilesCombinadosList.Visible = False
            Me.PerfilesTButtonUpper.Visible = False
            Me.PerfilesNButtonUpper.Visible = False
            Me.PerfilesTButtonLower.Visible = False
            Me.PerfilesNButtonLower.Visible = False
        End If

        'REACTIVAMOS TABS SI PROCEDE
        If FeatureFlags.AreaPAX() OrElse FeatureFlags.AreaPLUS() Then
            ' This third test of the same AreaPAX/AreaPLUS condition re-shows three of the six
            ' hidden tabs and fills their lists. LoadInfo and storeTemporal handle these lists
            ' inside the profile block's test rather than in a block of their own. That is
            ' consistent only because the two conditions are identical.
            MainTabControl.Tabs("fastfood").Visible = True
            MainTabControl.Tabs("menus").Visible = True
            MainTabControl.Tabs("salones").Visible = True

            ' Five items, mapped by position to P1Fast through P5Fast.
            Me.FastFoodBaseList.Items.Add(Traducs.Traducs.Traduc(13355), False)
            Me.FastFoodBaseList.Items.Add(Traducs.Traducs.Traduc(13356), False)
            Me.FastFoodBaseList.Items.Add(Traducs.Traducs.Traduc(13357), False)
            Me.FastFoodBaseList.Items.Add(Traducs.Traducs.Traduc(13358), False)
            Me.FastFoodBaseList.Items.Add(Traducs.Traducs.Traduc(13359), False)

            ' Two items: position 0 is ImporteBase and position 1 is ImporteAdicional. The text
            ' ids run 518 then 517, so item order follows these lines, not the id order.
            Me.FastFoodIngredientesList.Items.Add(Traducs.Traducs.Traduc(518), False)
            Me.FastFoodIngredientesList.Items.Add(Traducs.Traducs.Traduc(517), False)

            ' Five items, mapped by position to P1Suplemento through P5Suplemento. The mapping
            ' depends only on position, whatever text id each line uses.
            Me.MenusList.Items.Add(Traducs.Traducs.Traduc(22242), False)
            Me.MenusList.Items.Add(Traducs.Traducs.Traduc(13362), False)
            Me.MenusList.Items.Add(Traducs.Traducs.Traduc(13363), False)
            Me.MenusList.Items.Add(Traducs.Traducs.Traduc(13364), False)
            Me.MenusList.Items.Add(Traducs.Traducs.Traduc(13365), False)

            ' Position 0 maps to ModPrecioSalonesPAX and position 1 to ModPrecioSalonesPLUS. Both
            ' items are added whenever either area feature is on, so a site with only one of them
            ' still sees both.
            Me.SalonesList.Items.Add(Traducs.Traducs.Traduc(1772), False)
            Me.SalonesList.Items.Add(Traducs.Traducs.Traduc(1773), False)
        End If

        ' The Tarifas tab has a single item, so the other handlers only ever read or write index
        ' 0, under the same ModuloTarifas test.
        If FeatureFlags.ModuloTarifas() Then
            MainTabControl.Tabs("tarifas").Visible = True
            ' The caption is formatted with the short tax name, as the grid headers are.
            Me.TarifasList.Items.Add(String.Format(Traducs.Traducs.Traduc(2573), AppState.GeneralParams.Nombre_Impuesto_Corto), False)
        End If

        ' Five items with the same texts as ArticulosList, mapped by position to P1Tratamientos
        ' through P5Tratamientos.
        If FeatureFlags.ModuloTratamientos() Then
            MainTabControl.Tabs("tratamientos").Visible = True
            Me.TratamientosList.Items.Add(Traducs.Traducs.Traduc(12770), False)
            Me.TratamientosList.Items.Add(Traducs.Traducs.Traduc(12771), False)
            Me.TratamientosList.Items.Add(Traducs.Traducs.Traduc(12772), False)
            Me.TratamientosList.Items.Add(Traducs.Traducs.Traduc(12773), False)
            Me.TratamientosList.Items.Add(Traducs.Traducs.Traduc(12774), False)
        End If

        ' Five items with the same texts again, mapped by position to P1PerTyC through P5PerTyC.
        If FeatureFlags.ModuloTallaYColores() Then
            MainTabControl.Tabs("TyC").Visible = True
            Me.TyCList.Items.Add(Traducs.Traducs.Traduc(12770), False)
            Me.TyCList.Items.Add(Traducs.Traducs.Traduc(12771), False)
            Me.TyCList.Items.Add(Traducs.Traducs.Traduc(12772), False)
            Me.TyCList.Items.Add(Traducs.Traducs.Traduc(12773), False)
            Me.TyCList.Items.Add(Traducs.Traducs.Traduc(12774), False)
        End If

    End Sub


    ''' <summary>
    ''' Handles cfg_EntrarModo3_Edicion by copying SELECTOR's Boolean flags into the checklist
    ''' items. Each SetItemChecked index must match the position its item got in VerTextos. Each
    ''' block sits under the same feature test that decided whether its list was filled, since an
    ''' unfilled list has no index 0. SELECTOR is read without a null check, so the header row must
    ''' already exist when this event fires.
    ''' </summary>
    Private Sub LoadInfo() Handles Me.cfg_EntrarModo3_Edicion
        ' Article flags are unconditional, matching the five unconditional items in VerTextos: P1
        ' checks item 0 and P5 checks item 4.
        Me.ArticulosList.SetItemChecked(0, CambioIvaConfig.SELECTOR.P1)
        Me.ArticulosList.SetItemChecked(1, CambioIvaConfig.SELECTOR.P2)
        Me.ArticulosList.SetItemChecked(2, CambioIvaConfig.SELECTOR.P3)
        Me.ArticulosList.SetItemChecked(3, CambioIvaConfig.SELECTOR.P4)
        Me.ArticulosList.SetItemChecked(4, CambioIvaConfig.SELECTOR.P5)

        ' Skipped when neither area feature is on, leaving the empty hidden lists untouched.
        If FeatureFlags.AreaPAX() OrElse FeatureFlags.AreaPLUS() Then
            ' Indices 0 to 39 run P1P2 to P1P9, then P2P2 to P2P9, and so on up to P5P9, with
            ' eight fields per leading number. This inverts the position formula: index 20 gives a
            ' = 2 + 1 and b = 4 + 2, so it sets P3P6.
            Me.ProporcionesList.SetItemChecked(0, CambioIvaConfig.SELECTOR.P1P2)
            Me.ProporcionesList.SetItemChecked(1, CambioIvaConfig.SELECTOR.P1P3)
            Me.ProporcionesList.SetItemChecked(2, CambioIvaConfig.SELECTOR.P1P4)
            Me.ProporcionesList.SetItemChecked(3, CambioIvaConfig.SELECTOR.P1P5)
            Me.ProporcionesList.SetItemChecked(4, CambioIvaConfig.SELECTOR.P1P6)
            Me.ProporcionesList.SetItemChecked(5, CambioIvaConfig.SELECTOR.P1P7)
            Me.ProporcionesList.SetItemChecked(6, CambioIvaConfig.SELECTOR.P1P8)
            Me.ProporcionesList.SetItemChecked(7, CambioIvaConfig.SELECTOR.P1P9)
            Me.ProporcionesList.SetItemChecked(8, CambioIvaConfig.SELECTOR.P2P2)
            Me.ProporcionesList.SetItemChecked(9, CambioIvaConfig.SELECTOR.P2P3)
            Me.ProporcionesList.SetItemChecked(10, CambioIvaConfig.SELECTOR.P2P4)
            Me.ProporcionesList.SetItemChecked(11, CambioIvaConfig.SELECTOR.P2P5)
            Me.ProporcionesList.SetItemChecked(12, CambioIvaConfig.SELECTOR.P2P6)
            Me.ProporcionesList.SetItemChecked(13, CambioIvaConfig.SELECTOR.P2P7)
            Me.ProporcionesList.SetItemChecked(14, CambioIvaConfig.SELECTOR.P2P8)
            Me.ProporcionesList.SetItemChecked(15, CambioIvaConfig.SELECTOR.P2P9)
            Me.ProporcionesList.SetItemChecked(16, CambioIvaConfig.SELECTOR.P3P2)
            Me.ProporcionesList.SetItemChecked(17, CambioIvaConfig.SELECTOR.P3P3)
            Me.ProporcionesList.SetItemChecked(18, CambioIvaConfig.SELECTOR.P3P4)
            Me.ProporcionesList.SetItemChecked(19, CambioIvaConfig.SELECTOR.P3P5)
            Me.ProporcionesList.SetItemChecked(20, CambioIvaConfig.SELECTOR.P3P6)
            Me.ProporcionesList.SetItemChecked(21, CambioIvaConfig.SELECTOR.P3P7)
            Me.ProporcionesList.SetItemChecked(22, CambioIvaConfig.SELECTOR.P3P8)
            Me.ProporcionesList.SetItemChecked(23, CambioIvaConfig.SELECTOR.P3P9)
            Me.ProporcionesList.SetItemChecked(24, CambioIvaConfig.SELECTOR.P4P2)
            Me.ProporcionesList.SetItemChecked(25, CambioIvaConfig.SELECTOR.P4P3)
            Me.ProporcionesList.SetItemChecked(26, CambioIvaConfig.SELECTOR.P4P4)
            Me.ProporcionesList.SetItemChecked(27, CambioIvaConfig.SELECTOR.P4P5)
            Me.ProporcionesList.SetItemChecked(28, CambioIvaConfig.SELECTOR.P4P6)
            Me.ProporcionesList.SetItemChecked(29, CambioIvaConfig.SELECTOR.P4P7)
            Me.ProporcionesList.SetItemChecked(30, CambioIvaConfig.SELECTOR.P4P8)
            Me.ProporcionesList.SetItemChecked(31, CambioIvaConfig.SELECTOR.P4P9)
            Me.ProporcionesList.SetItemChecked(32, CambioIvaConfig.SELECTOR.P5P2)
            Me.ProporcionesList.SetItemChecked(33, CambioIvaConfig.SELECTOR.P5P3)
            Me.ProporcionesList.SetItemChecked(34, CambioIvaConfig.SELECTOR.P5P4)
            Me.ProporcionesList.SetItemChecked(35, CambioIvaConfig.SELECTOR.P5P5)
            Me.ProporcionesList.SetItemChecked(36, CambioIvaConfig.SELECTOR.P5P6)
            Me.ProporcionesList.SetItemChecked(37, CambioIvaConfig.SELECTOR.P5P7)
            Me.ProporcionesList.SetItemChecked(38, CambioIvaConfig.SELECTOR.P5P8)
            Me.ProporcionesList.SetItemChecked(39, CambioIvaConfig.SELECTOR.P5P9)

            ' Combined flags fill indices 0 to 4 from PBC1 to PBC5 and indices 5 to 9 from PAC1 to
            ' PAC5.
            Me.CombinadosList.SetItemChecked(0, CambioIvaConfig.SELECTOR.PBC1)
            Me.CombinadosList.SetItemChecked(1, CambioIvaConfig.SELECTOR.PBC2)
            Me.CombinadosList.SetItemChecked(2, CambioIvaConfig.SELECTOR.PBC3)
            Me.CombinadosList.SetItemChecked(3, CambioIvaConfig.SELECTOR.PBC4)
            Me.CombinadosList.SetItemChecked(4, CambioIvaConfig.SELECTOR.PBC5)
            Me.CombinadosList.SetItemChecked(5, CambioIvaConfig.SELECTOR.PAC1)
            Me.CombinadosList.SetItemChecked(6, CambioIvaConfig.SELECTOR.PAC2)
            Me.CombinadosList.SetItemChecked(7, CambioIvaConfig.SELECTOR.PAC3)
            Me.CombinadosList.SetItemChecked(8, CambioIvaConfig.SELECTOR.PAC4)
            Me.CombinadosList.SetItemChecked(9, CambioIvaConfig.SELECTOR.PAC5)
        End If

        ' Profile flags are unconditional, like the article flags.
        Me.PerfilesList.SetItemChecked(0, CambioIvaConfig.SELECTOR.P1Perf)
        Me.PerfilesList.SetItemChecked(1, CambioIvaConfig.SELECTOR.P2Perf)
        Me.PerfilesList.SetItemChecked(2, CambioIvaConfig.SELECTOR.P3Perf)
        Me.PerfilesList.SetItemChecked(3, CambioIvaConfig.SELECTOR.P4Perf)
        Me.PerfilesList.SetItemChecked(4, CambioIvaConfig.SELECTOR.P5Perf)

        ' This one test covers the profile proportion and combined lists, and also the FastFood,
        ' Menus and Salones lists. VerTextos filled those lists under a separate but identical
        ' test.
        If FeatureFlags.AreaPAX() OrElse FeatureFlags.AreaPLUS() Then
            ' Same index pattern as ProporcionesList, applied to the Perf fields; index 39 sets
            ' P5P9Perf.
            Me.PerfilesProporcionesList.SetItemChecked(0, CambioIvaConfig.SELECTOR.P1P2Perf)
            Me.PerfilesProporcionesList.SetItemChecked(1, CambioIvaConfig.SELECTOR.P1P3Perf)
            Me.PerfilesProporcionesList.SetItemChecked(2, CambioIvaConfig.SELECTOR.P1P4Perf)
            Me.PerfilesProporcionesList.SetItemChecked(3, CambioIvaConfig.SELECTOR.P1P5Perf)
            Me.PerfilesProporcionesList.SetItemChecked(4, CambioIvaConfig.SELECTOR.P1P6Perf)
            Me.PerfilesProporcionesList.SetItemChecked(5, CambioIvaConfig.SELECTOR.P1P7Perf)
            Me.PerfilesProporcionesList.SetItemChecked(6, CambioIvaConfig.SELECTOR.P1P8Perf)
            Me.PerfilesProporcionesList.SetItemChecked(7, CambioIvaConfig.SELECTOR.P1P9Perf)
            Me.PerfilesProporcionesList.SetItemChecked(8, CambioIvaConfig.SELECTOR.P2P2Perf)
            Me.PerfilesProporcionesList.SetItemChecked(9, CambioIvaConfig.SELECTOR.P2P3Perf)
            Me.PerfilesProporcionesList.SetItemChecked(10, CambioIvaConfig.SELECTOR.P2P4Perf)
            Me.PerfilesProporcionesList.SetItemChecked(11, CambioIvaConfig.SELECTOR.P2P5Perf)
            Me.PerfilesProporcionesList.SetItemChecked(12, CambioIvaConfig.SELECTOR.P2P6Perf)
            Me.PerfilesProporcionesList.SetItemChecked(13, CambioIvaConfig.SELECTOR.P2P7Perf)
            Me.PerfilesProporcionesList.SetItemChecked(14, CambioIvaConfig.SELECTOR.P2P8Perf)
            Me.PerfilesProporcionesList.SetItemChecked(15, CambioIvaConfig.SELECTOR.P2P9Perf)
            Me.PerfilesProporcionesList.SetItemChecked(16, CambioIvaConfig.SELECTOR.P3P2Perf)
            Me.PerfilesProporcionesList.SetItemChecked(17, CambioIvaConfig.SELECTOR.P3P3Perf)
            Me.PerfilesProporcionesList.SetItemChecked(18, CambioIvaConfig.SELECTOR.P3P4Perf)
            Me.PerfilesProporcionesList.SetItemChecked(19, CambioIvaConfig.SELECTOR.P3P5Perf)
            Me.PerfilesProporcionesList.SetItemChecked(20, CambioIvaConfig.SELECTOR.P3P6Perf)
            Me.PerfilesProporcionesList.SetItemChecked(21, CambioIvaConfig.SELECTOR.P3P7Perf)
            Me.PerfilesProporcionesList.SetItemChecked(22, CambioIvaConfig.SELECTOR.P3P8Perf)
            Me.PerfilesProporcionesList.SetItemChecked(23, CambioIvaConfig.SELECTOR.P3P9Perf)
            Me.PerfilesProporcionesList.SetItemChecked(24, CambioIvaConfig.SELECTOR.P4P2Perf)
            Me.PerfilesProporcionesList.SetItemChecked(25, CambioIvaConfig.SELECTOR.P4P3Perf)
            Me.PerfilesProporcionesList.SetItemChecked(26, CambioIvaConfig.SELECTOR.P4P4Perf)
            Me.PerfilesProporcionesList.SetItemChecked(27, CambioIvaConfig.SELECTOR.P4P5Perf)
            Me.PerfilesProporcionesList.SetItemChecked(28, CambioIvaConfig.SELECTOR.P4P6Perf)
            Me.PerfilesProporcionesList.SetItemChecked(29, CambioIvaConfig.SELECTOR.P4P7Perf)
            Me.PerfilesProporcionesList.SetItemChecked(30, CambioIvaConfig.SELECTOR.P4P8Perf)
            Me.PerfilesProporcionesList.SetItemChecked(31, CambioIvaConfig.SELECTOR.P4P9Perf)
            Me.PerfilesProporcionesList.SetItemChecked(32, CambioIvaConfig.SELECTOR.P5P2Perf)
            Me.PerfilesProporcionesList.SetItemChecked(33, CambioIvaConfig.SELECTOR.P5P3Perf)
            Me.PerfilesProporcionesList.SetItemChecked(34, CambioIvaConfig.SELECTOR.P5P4Perf)
            Me.PerfilesProporcionesList.SetItemChecked(35, CambioIvaConfig.SELECTOR.P5P5Perf)
            Me.PerfilesProporcionesList.SetItemChecked(36, CambioIvaConfig.SELECTOR.P5P6Perf)
            Me.PerfilesProporcionesList.SetItemChecked(37, CambioIvaConfig.SELECTOR.P5P7Perf)
            Me.PerfilesProporcionesList.SetItemChecked(38, CambioIvaConfig.SELECTOR.P5P8Perf)
            Me.PerfilesProporcionesList.SetItemChecked(39, CambioIvaConfig.SELECTOR.P5P9Perf)

            Me.PerfilesCombinadosList.SetItemChecked(0, CambioIvaConfig.SELECTOR.PBC1Perf)
            Me.PerfilesCombinadosList.SetItemChecked(1, CambioIvaConfig.SELECTOR.PBC2Perf)
            Me.PerfilesCombinadosList.SetItemChecked(2, CambioIvaConfig.SELECTOR.PBC3Perf)
            Me.PerfilesCombinadosList.SetItemChecked(3, CambioIvaConfig.SELECTOR.PBC4Perf)
            Me.PerfilesCombinadosList.SetItemChecked(4, CambioIvaConfig.SELECTOR.PBC5Perf)
            Me.PerfilesCombinadosList.SetItemChecked(5, CambioIvaConfig.SELECTOR.PAC1Perf)
            Me.PerfilesCombinadosList.SetItemChecked(6, CambioIvaConfig.SELECTOR.PAC2Perf)
            Me.PerfilesCombinadosList.SetItemChecked(7, CambioIvaConfig.SELECTOR.PAC3Perf)
            Me.PerfilesCombinadosList.SetItemChecked(8, CambioIvaConfig.SELECTOR.PAC4Perf)
            Me.PerfilesCombinadosList.SetItemChecked(9, CambioIvaConfig.SELECTOR.PAC5Perf)

            Me.FastFoodBaseList.SetItemChecked(0, CambioIvaConfig.SELECTOR.P1Fast)
            Me.FastFoodBaseList.SetItemChecked(1, CambioIvaConfig.SELECTOR.P2Fast)
            Me.FastFoodBaseList.SetItemChecked(2, CambioIvaConfig.SELECTOR.P3Fast)
            Me.FastFoodBaseList.SetItemChecked(3, CambioIvaConfig.SELECTOR.P4Fast)
            Me.FastFoodBaseList.SetItemChecked(4, CambioIvaConfig.SELECTOR.P5Fast)

            ' ImporteBase drives item 0 and ImporteAdicional drives item 1, matching the two Adds
            ' in VerTextos.
            Me.FastFoodIngredientesList.SetItemChecked(0, CambioIvaConfig.SELECTOR.ImporteBase)
            Me.FastFoodIngredientesList.SetItemChecked(1, CambioIvaConfig.SELECTOR.ImporteAdicional)

            ' P1Suplemento through P5Suplemento check MenusList items 0 to 4.
            Me.MenusList.SetItemChecked(0, CambioIvaConfig.SELECTOR.P1Suplemento)
            Me.MenusList.SetItemChecked(1, CambioIvaConfig.SELECTOR.P2Suplemento)
            Me.MenusList.SetItemChecked(2, CambioIvaConfig.SELECTOR.P3Suplemento)
            Me.MenusList.SetItemChecked(3, CambioIvaConfig.SELECTOR.P4Suplemento)
            Me.MenusList.SetItemChecked(4, CambioIvaConfig.SELECTOR.P5Suplemento)

            Me.SalonesList.SetItemChecked(0, CambioIvaConfig.SELECTOR.ModPrecioSalonesPAX)
            Me.SalonesList.SetItemChecked(1, CambioIvaConfig.SELECTOR.ModPrecioSalonesPLUS)
        End If

        ' A single item, index 0, reflects ModTarifas.
        If FeatureFlags.ModuloTarifas() Then
            Me.TarifasList.SetItemChecked(0, CambioIvaConfig.SELECTOR.ModTarifas)
        End If

        ' Treatment flags are applied only when ModuloTratamientos is on, because the list is
        ' empty otherwise.
        If FeatureFlags.ModuloTratamientos() Then
            Me.TratamientosList.SetItemChecked(0, CambioIvaConfig.SELECTOR.P1Tratamientos)
            Me.TratamientosList.SetItemChecked(1, CambioIvaConfig.SELECTOR.P2Tratamientos)
            Me.TratamientosList.SetItemChecked(2, CambioIvaConfig.SELECTOR.P3Tratamientos)
            Me.TratamientosList.SetItemChecked(3, CambioIvaConfig.SELECTOR.P4Tratamientos)
            Me.TratamientosList.SetItemChecked(4, CambioIvaConfig.SELECTOR.P5Tratamientos)
        End If

        ' TyC flags are applied only when ModuloTallaYColores is on, for the same reason.
        If FeatureFlags.ModuloTallaYColores() Then
            Me.TyCList.SetItemChecked(0, CambioIvaConfig.SELECTOR.P1PerTyC)
            Me.TyCList.SetItemChecked(1, CambioIvaConfig.SELECTOR.P2PerTyC)
            Me.TyCList.SetItemChecked(2, CambioIvaConfig.SELECTOR.P3PerTyC)
            Me.TyCList.SetItemChecked(3, CambioIvaConfig.SELECTOR.P4PerTyC)
            Me.TyCList.SetItemChecked(4, CambioIvaConfig.SELECTOR.P5PerTyC)
        End If

        If CambioIvaConfig.SELECTOR.TodosSegunSeleccion = 0D Then
            ArticulosGrid.Enabled = False
        Else
            ArticulosGrid.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Handles cfg_AntesDeGrabarRegistro by copying each checklist item's checked state back into
    ''' the matching SELECTOR field, so the fields hold the screen's choices before the record is
    ''' written. It mirrors LoadInfo exactly, with the same indices, fields and feature tests.
    ''' Fields whose section is off are not assigned, so they keep the values they already had in
    ''' the row rather than being reset to False.
    ''' </summary>
    Private Sub storeTemporal(ByRef x As Boolean) Handles Me.cfg_AntesDeGrabarRegistro

        ' Checked states come back as Boolean and go straight into the SELECTOR properties; item 0
        ' of ArticulosList becomes P1.
        CambioIvaConfig.SELECTOR.P1 = Me.ArticulosList.GetItemChecked(0)
        CambioIvaConfig.SELECTOR.P2 = Me.ArticulosList.GetItemChecked(1)
        CambioIvaConfig.SELECTOR.P3 = Me.ArticulosList.GetItemChecked(2)
        CambioIvaConfig.SELECTOR.P4 = Me.ArticulosList.GetItemChecked(3)
        CambioIvaConfig.SELECTOR.P5 = Me.ArticulosList.GetItemChecked(4)

        ' Proportion and combined flags are written only when their lists were filled; otherwise
        ' index 0 of an empty list would be out of range.
        If FeatureFlags.AreaPAX() OrElse FeatureFlags.AreaPLUS() Then
            ' Position 0 goes to P1P2 and position 39 to P5P9, the same mapping as in LoadInfo. If
            ' the list held fewer than 40 items, an index past its end would be out of range, and
            ' the fields assigned before it would already hold their new values.
            CambioIvaConfig.SELECTOR.P1P2 = Me.ProporcionesList.GetItemChecked(0)
            CambioIvaConfig.SELECTOR.P1P3 = Me.ProporcionesList.GetItemChecked(1)
            CambioIvaConfig.SELECTOR.P1P4 = Me.ProporcionesList.GetItemChecked(2)
            CambioIvaConfig.SELECTOR.P1P5 = Me.ProporcionesList.GetItemChecked(3)
            CambioIvaConfig.SELECTOR.P1P6 = Me.ProporcionesList.GetItemChecked(4)
            CambioIvaConfig.SELECTOR.P1P7 = Me.ProporcionesList.GetItemChecked(5)
            CambioIvaConfig.SELECTOR.P1P8 = Me.ProporcionesList.GetItemChecked(6)
            CambioIvaConfig.SELECTOR.P1P9 = Me.ProporcionesList.GetItemChecked(7)
            CambioIvaConfig.SELECTOR.P2P2 = Me.ProporcionesList.GetItemChecked(8)
            CambioIvaConfig.SELECTOR.P2P3 = Me.ProporcionesList.GetItemChecked(9)
            CambioIvaConfig.SELECTOR.P2P4 = Me.ProporcionesList.GetItemChecked(10)
            CambioIvaConfig.SELECTOR.P2P5 = Me.ProporcionesList.GetItemChecked(11)
            CambioIvaConfig.SELECTOR.P2P6 = Me.ProporcionesList.GetItemChecked(12)
            CambioIvaConfig.SELECTOR.P2P7 = Me.ProporcionesList.GetItemChecked(13)
            CambioIvaConfig.SELECTOR.P2P8 = Me.ProporcionesList.GetItemChecked(14)
            CambioIvaConfig.SELECTOR.P2P9 = Me.ProporcionesList.GetItemChecked(15)
            CambioIvaConfig.SELECTOR.P3P2 = Me.ProporcionesList.GetItemChecked(16)
            CambioIvaConfig.SELECTOR.P3P3 = Me.ProporcionesList.GetItemChecked(17)
            CambioIvaConfig.SELECTOR.P3P4 = Me.ProporcionesList.GetItemChecked(18)
            CambioIvaConfig.SELECTOR.P3P5 = Me.ProporcionesList.GetItemChecked(19)
            CambioIvaConfig.SELECTOR.P3P6 = Me.ProporcionesList.GetItemChecked(20)
            CambioIvaConfig.SELECTOR.P3P7 = Me.ProporcionesList.GetItemChecked(21)
            CambioIvaConfig.SELECTOR.P3P8 = Me.ProporcionesList.GetItemChecked(22)
            CambioIvaConfig.SELECTOR.P3P9 = Me.ProporcionesList.GetItemChecked(23)
            CambioIvaConfig.SELECTOR.P4P2 = Me.ProporcionesList.GetItemChecked(24)
            CambioIvaConfig.SELECTOR.P4P3 = Me.ProporcionesList.GetItemChecked(25)
            CambioIvaConfig.SELECTOR.P4P4 = Me.ProporcionesList.GetItemChecked(26)
            CambioIvaConfig.SELECTOR.P4P5 = Me.ProporcionesList.GetItemChecked(27)
            CambioIvaConfig.SELECTOR.P4P6 = Me.ProporcionesList.GetItemChecked(28)
            CambioIvaConfig.SELECTOR.P4P7 = Me.ProporcionesList.GetItemChecked(29)
            CambioIvaConfig.SELECTOR.P4P8 = Me.ProporcionesList.GetItemChecked(30)
            CambioIvaConfig.SELECTOR.P4P9 = Me.ProporcionesList.GetItemChecked(31)
            CambioIvaConfig.SELECTOR.P5P2 = Me.ProporcionesList.GetItemChecked(32)
            CambioIvaConfig.SELECTOR.P5P3 = Me.ProporcionesList.GetItemChecked(33)
            CambioIvaConfig.SELECTOR.P5P4 = Me.ProporcionesList.GetItemChecked(34)
            CambioIvaConfig.SELECTOR.P5P5 = Me.ProporcionesList.GetItemChecked(35)
            CambioIvaConfig.SELECTOR.P5P6 = Me.ProporcionesList.GetItemChecked(36)
            CambioIvaConfig.SELECTOR.P5P7 = Me.ProporcionesList.GetItemChecked(37)
            CambioIvaConfig.SELECTOR.P5P8 = Me.ProporcionesList.GetItemChecked(38)
            CambioIvaConfig.SELECTOR.P5P9 = Me.ProporcionesList.GetItemChecked(39)

            ' PBC1 to PBC5 come from positions 0 to 4, and PAC1 to PAC5 from positions 5 to 9.
            CambioIvaConfig.SELECTOR.PBC1 = Me.CombinadosList.GetItemChecked(0)
            CambioIvaConfig.SELECTOR.PBC2 = Me.CombinadosList.GetItemChecked(1)
            CambioIvaConfig.SELECTOR.PBC3 = Me.CombinadosList.GetItemChecked(2)
            CambioIvaConfig.SELECTOR.PBC4 = Me.CombinadosList.GetItemChecked(3)
            CambioIvaConfig.SELECTOR.PBC5 = Me.CombinadosList.GetItemChecked(4)
            CambioIvaConfig.SELECTOR.PAC1 = Me.CombinadosList.GetItemChecked(5)
            CambioIvaConfig.SELECTOR.PAC2 = Me.CombinadosList.GetItemChecked(6)
            CambioIvaConfig.SELECTOR.PAC3 = Me.CombinadosList.GetItemChecked(7)
            CambioIvaConfig.SELECTOR.PAC4 = Me.CombinadosList.GetItemChecked(8)
            CambioIvaConfig.SELECTOR.PAC5 = Me.CombinadosList.GetItemChecked(9)
        End If

        ' Profile flags are written unconditionally, like the article flags.
        CambioIvaConfig.SELECTOR.P1Perf = Me.PerfilesList.GetItemChecked(0)
        CambioIvaConfig.SELECTOR.P2Perf = Me.PerfilesList.GetItemChecked(1)
        CambioIvaConfig.SELECTOR.P3Perf = Me.PerfilesList.GetItemChecked(2)
        CambioIvaConfig.SELECTOR.P4Perf = Me.PerfilesList.GetItemChecked(3)
        CambioIvaConfig.SELECTOR.P5Perf = Me.PerfilesList.GetItemChecked(4)

        ' This block also writes the FastFood, Menus and Salones fields, all under the one area
        ' test.
        If FeatureFlags.AreaPAX() OrElse FeatureFlags.AreaPLUS() Then
            ' Same position-to-field mapping as the article proportions, into the Perf fields;
            ' position 13 goes to P2P7Perf.
            CambioIvaConfig.SELECTOR.P1P2Perf = Me.PerfilesProporcionesList.GetItemChecked(0)
            CambioIvaConfig.SELECTOR.P1P3Perf = Me.PerfilesProporcionesList.GetItemChecked(1)
            CambioIvaConfig.SELECTOR.P1P4Perf = Me.PerfilesProporcionesList.GetItemChecked(2)
            CambioIvaConfig.SELECTOR.P1P5Perf = Me.PerfilesProporcionesList.GetItemChecked(3)
            CambioIvaConfig.SELECTOR.P1P6Perf = Me.PerfilesProporcionesList.GetItemChecked(4)
            CambioIvaConfig.SELECTOR.P1P7Perf = Me.PerfilesProporcionesList.GetItemChecked(5)
            CambioIvaConfig.SELECTOR.P1P8Perf = Me.PerfilesProporcionesList.GetItemChecked(6)
            CambioIvaConfig.SELECTOR.P1P9Perf = Me.PerfilesProporcionesList.GetItemChecked(7)
            CambioIvaConfig.SELECTOR.P2P2Perf = Me.PerfilesProporcionesList.GetItemChecked(8)
            CambioIvaConfig.SELECTOR.P2P3Perf = Me.PerfilesProporcionesList.GetItemChecked(9)
            CambioIvaConfig.SELECTOR.P2P4Perf = Me.PerfilesProporcionesList.GetItemChecked(10)
            CambioIvaConfig.SELECTOR.P2P5Perf = Me.PerfilesProporcionesList.GetItemChecked(11)
            CambioIvaConfig.SELECTOR.P2P6Perf = Me.PerfilesProporcionesList.GetItemChecked(12)
            CambioIvaConfig.SELECTOR.P2P7Perf = Me.PerfilesProporcionesList.GetItemChecked(13)
            CambioIvaConfig.SELECTOR.P2P8Perf = Me.PerfilesProporcionesList.GetItemChecked(14)
            CambioIvaConfig.SELECTOR.P2P9Perf = Me.PerfilesProporcionesList.GetItemChecked(15)
            CambioIvaConfig.SELECTOR.P3P2Perf = Me.PerfilesProporcionesList.GetItemChecked(16)
            CambioIvaConfig.SELECTOR.P3P3Perf = Me.PerfilesProporcionesList.GetItemChecked(17)
            CambioIvaConfig.SELECTOR.P3P4Perf = Me.PerfilesProporcionesList.GetItemChecked(18)
            CambioIvaConfig.SELECTOR.P3P5Perf = Me.PerfilesProporcionesList.GetItemChecked(19)
            CambioIvaConfig.SELECTOR.P3P6Perf = Me.PerfilesProporcionesList.GetItemChecked(20)
            CambioIvaConfig.SELECTOR.P3P7Perf = Me.PerfilesProporcionesList.GetItemChecked(21)
            CambioIvaConfig.SELECTOR.P3P8Perf = Me.PerfilesProporcionesList.GetItemChecked(22)
            CambioIvaConfig.SELECTOR.P3P9Perf = Me.PerfilesProporcionesList.GetItemChecked(23)
            CambioIvaConfig.SELECTOR.P4P2Perf = Me.PerfilesProporcionesList.GetItemChecked(24)
            CambioIvaConfig.SELECTOR.P4P3Perf = Me.PerfilesProporcionesList.GetItemChecked(25)
            CambioIvaConfig.SELECTOR.P4P4Perf = Me.PerfilesProporcionesList.GetItemChecked(26)
            CambioIvaConfig.SELECTOR.P4P5Perf = Me.PerfilesProporcionesList.GetItemChecked(27)
            CambioIvaConfig.SELECTOR.P4P6Perf = Me.PerfilesProporcionesList.GetItemChecked(28)
            CambioIvaConfig.SELECTOR.P4P7Perf = Me.PerfilesProporcionesList.GetItemChecked(29)
            CambioIvaConfig.SELECTOR.P4P8Perf = Me.PerfilesProporcionesList.GetItemChecked(30)
            CambioIvaConfig.SELECTOR.P4P9Perf = Me.PerfilesProporcionesList.GetItemChecked(31)
            CambioIvaConfig.SELECTOR.P5P2Perf = Me.PerfilesProporcionesList.GetItemChecked(32)
            CambioIvaConfig.SELECTOR.P5P3Perf = Me.PerfilesProporcionesList.GetItemChecked(33)
            CambioIvaConfig.SELECTOR.P5P4Perf = Me.PerfilesProporcionesList.GetItemChecked(34)
            CambioIvaConfig.SELECTOR.P5P5Perf = Me.PerfilesProporcionesList.GetItemChecked(35)
            CambioIvaConfig.SELECTOR.P5P6Perf = Me.PerfilesProporcionesList.GetItemChecked(36)
            CambioIvaConfig.SELECTOR.P5P7Perf = Me.PerfilesProporcionesList.GetItemChecked(37)
            CambioIvaConfig.SELECTOR.P5P8Perf = Me.PerfilesProporcionesList.GetItemChecked(38)
            CambioIvaConfig.SELECTOR.P5P9Perf = Me.PerfilesProporcionesList.GetItemChecked(39)

            ' PBC1Perf to PBC5Perf come from positions 0 to 4, and PAC1Perf to PAC5Perf from
            ' positions 5 to 9.
            CambioIvaConfig.SELECTOR.PBC1Perf = Me.PerfilesCombinadosList.GetItemChecked(0)
            CambioIvaConfig.SELECTOR.PBC2Perf = Me.PerfilesCombinadosList.GetItemChecked(1)
            CambioIvaConfig.SELECTOR.PBC3Perf = Me.PerfilesCombinadosList.GetItemChecked(2)
            CambioIvaConfig.SELECTOR.PBC4Perf = Me.PerfilesCombinadosList.GetItemChecked(3)
            CambioIvaConfig.SELECTOR.PBC5Perf = Me.PerfilesCombinadosList.GetItemChecked(4)
            CambioIvaConfig.SELECTOR.PAC1Perf = Me.PerfilesCombinadosList.GetItemChecked(5)
            CambioIvaConfig.SELECTOR.PAC2Perf = Me.PerfilesCombinadosList.GetItemChecked(6)
            CambioIvaConfig.SELECTOR.PAC3Perf = Me.PerfilesCombinadosList.GetItemChecked(7)
            CambioIvaConfig.SELECTOR.PAC4Perf = Me.PerfilesCombinadosList.GetItemChecked(8)
            CambioIvaConfig.SELECTOR.PAC5Perf = Me.PerfilesCombinadosList.GetItemChecked(9)

            ' P1Fast to P5Fast come from positions 0 to 4.
            CambioIvaConfig.SELECTOR.P1Fast = Me.FastFoodBaseList.GetItemChecked(0)
            CambioIvaConfig.SELECTOR.P2Fast = Me.FastFoodBaseList.GetItemChecked(1)
            CambioIvaConfig.SELECTOR.P3Fast = Me.FastFoodBaseList.GetItemChecked(2)
            CambioIvaConfig.SELECTOR.P4Fast = Me.FastFoodBaseList.GetItemChecked(3)
            CambioIvaConfig.SELECTOR.P5Fast = Me.FastFoodBaseList.GetItemChecked(4)

            CambioIvaConfig.SELECTOR.ImporteBase = Me.FastFoodIngredientesList.GetItemChecked(0)
            CambioIvaConfig.SELECTOR.ImporteAdicional = Me.FastFoodIngredientesList.GetItemChecked(1)

            ' P1Suplemento to P5Suplemento come from MenusList positions 0 to 4.
            CambioIvaConfig.SELECTOR.P1Suplemento = Me.MenusList.GetItemChecked(0)
            CambioIvaConfig.SELECTOR.P2Suplemento = Me.MenusList.GetItemChecked(1)
            CambioIvaConfig.SELECTOR.P3Suplemento = Me.MenusList.GetItemChecked(2)
            CambioIvaConfig.SELECTOR.P4Suplemento = Me.MenusList.GetItemChecked(3)
            CambioIvaConfig.SELECTOR.P5Suplemento = Me.MenusList.GetItemChecked(4)

            ' Both salon flags are written whenever either area feature is on. With only AreaPAX
            ' enabled, ModPrecioSalonesPLUS is still saved from its item.
            CambioIvaConfig.SELECTOR.ModPrecioSalonesPAX = Me.SalonesList.GetItemChecked(0)
            CambioIvaConfig.SELECTOR.ModPrecioSalonesPLUS = Me.SalonesList.GetItemChecked(1)
        End If

        ' ModTarifas keeps its existing value when the tariff module is off.
        If FeatureFlags.ModuloTarifas() Then
            CambioIvaConfig.SELECTOR.ModTarifas = Me.TarifasList.GetItemChecked(0)
        End If

        ' Treatment flags come from positions 0 to 4 and are left unchanged when the module is
        ' off.
        If FeatureFlags.ModuloTratamientos() Then
            CambioIvaConfig.SELECTOR.P1Tratamientos = Me.TratamientosList.GetItemChecked(0)
            CambioIvaConfig.SELECTOR.P2Tratamientos = Me.TratamientosList.GetItemChecked(1)
            CambioIvaConfig.SELECTOR.P3Tratamientos = Me.TratamientosList.GetItemChecked(2)
            CambioIvaConfig.SELECTOR.P4Tratamientos = Me.TratamientosList.GetItemChecked(3)
            CambioIvaConfig.SELECTOR.P5Tratamientos = Me.TratamientosList.GetItemChecked(4)
        End If

        ' TyC flags come from positions 0 to 4 and are left unchanged when the module is off.
        If FeatureFlags.ModuloTallaYColores() Then
            CambioIvaConfig.SELECTOR.P1PerTyC = Me.TyCList.GetItemChecked(0)
            CambioIvaConfig.SELECTOR.P2PerTyC = Me.TyCList.GetItemChecked(1)
            CambioIvaConfig.SELECTOR.P3PerTyC = Me.TyCList.GetItemChecked(2)
            CambioIvaConfig.SELECTOR.P4PerTyC = Me.TyCList.GetItemChecked(3)
            CambioIvaConfig.SELECTOR.P5PerTyC = Me.TyCList.GetItemChecked(4)
        End If
    End Sub


End Class
