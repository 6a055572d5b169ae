' Edits an export template record and turns the sections picked with check boxes into
' selector-table rows. The base form raises configuration events, and the handlers here answer
' them. One binds the maintenance object, dataset and binding source. One sets the editors' focus
' order, and one points the code lookup at the template table. ApplySelectorFilters walks the
' section check boxes in a fixed order, hands each checked group's selector tables and group kind
' to ScriptTablas.FilEmpTablas, appends the same tables through TellaNoScripTablas.AddFila, and
' then disables the main tab control.
Imports CapaDatosProcesos

Partial Public Class ArticleForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' These are designer-created controls; WithEvents lets handlers in any part of this partial
    ''' class attach to their events with Handles clauses.
    ''' </summary>
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Grid1 As CapaUtil.TellaNoGrid
    Friend WithEvents Caption1 As Label
    Friend WithEvents Grid2 As CapaUtil.TellaNoGrid
    Friend WithEvents Caption2 As Label
    Friend WithEvents Grid3 As CapaUtil.TellaNoGrid
    Friend WithEvents Caption3 As Label
    Friend WithEvents Grid4 As CapaUtil.TellaNoGrid
    Friend WithEvents Caption4 As Label
    Friend WithEvents Grid5 As CapaUtil.TellaNoGrid
    Friend WithEvents Caption5 As Label
    Friend WithEvents OptionalCheck As CheckBox
    Friend WithEvents TabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Search1 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Search2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Grid6 As CapaUtil.TellaNoGrid
    Friend WithEvents Caption6 As Label
    Friend WithEvents Search3 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Search4 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Grid7 As CapaUtil.TellaNoGrid
    Friend WithEvents Caption7 As Label
    Friend WithEvents SubLineas_Documentos As CheckBox
    Friend WithEvents Grid8 As CapaUtil.TellaNoGrid
    Friend WithEvents Label1 As Label
    Friend WithEvents Search5 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Search6 As CapaUtil.TellaNoBotonBuscador

#Region "Métodos de inicio"

    ' The template being edited, with the fields it exports by section.
    Private Plantilla As New ExportTemplateMaintenance

    ''' <summary>
    ''' Answers the base form's cfg_ActivarTabla event by giving it Plantilla as the maintenance
    ''' object, DsConfigExport as the dataset and DataSource as a binding source, so the base form
    ''' works on this form's single Plantilla instance.
    ''' </summary>
    Private Sub ActivateTable(ByVal c As zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = Plantilla
        c.Ref_DataSet = DsConfigExport
        c.AddBs(DataSource)
    End Sub

    ''' <summary>
    ''' The template's code first (the key), then its fields as the designer binds them.
    ''' </summary>
    Private Sub RegisterFields(ByVal f As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        f.Add(NumericEditor1)
        f.Add(txt_Descripcion)
        f.Add(NumericEditor2)
        f.Add(txt_Term_fin)
        f.Add(txt_Prefijo)
        f.Add(TextEditor01)
        ' Only opt_tipo passes a third argument (0); every other control takes the Add defaults.
        f.Add(opt_tipo, , 0)
        ' The check boxes join the order after all the editors, in the order the array lists them;
        ' the loop variable is typed Control, so each box is added as a plain control.
        For Each Casilla As Control In {chk_TB, chk_TM, chk_FA, chk_AL, chk_FACV, chk_FAC, OptionCheckBox, chk_Articulos, chk_CLIENTESSDO,
                                        chk_PROV, chk_DEP, chk_FAM, chk_SUBF, chk_CA, chk_puntos, IncluirSerieCheckBox, SubLineas_Documentos}
            f.Add(Casilla)
        Next
    End Sub

    ''' <summary>
    ''' Answers cfg_ConfigurarControles by binding the zbusca_codigo lookup to NumericEditor1 and
    ''' the Config_Export table, listing its Codigo and Descripcion columns.
    ''' </summary>
    Private Sub ConfigureLookups() Handles Me.cfg_ConfigurarControles
        zbusca_codigo.Cfg01_ControlEnlace = NumericEditor1
        zbusca_codigo.Cfg02_TablaSQL = "Config_Export"
        zbusca_codigo.Cfg03_ColumnasSQL = "Codigo,Descripcion"
    End Sub

    ''' <summary>
    ''' Tests the section check boxes one after another in a fixed order. For each checked box it
    ''' passes that section's selector tables and SelectorGroupKind to ScriptTablas.FilEmpTablas,
    ''' then adds the same tables through TellaNoScripTablas.AddFila in the same order. The order of
    ''' the If blocks is the order rows are added: with chk_TB and chk_PROV checked, the adds go
    ''' _selectorTableOne, _selectorTableSix, _selectorTableEleven, then _selectorProv.
    ''' </summary>
    Private Sub ApplySelectorFilters(ByRef Cambios As Boolean)

        If Me.chk_TB.Checked Then
            ' Multi-table groups collect their tables in a list, so a single FilEmpTablas call
            ' covers the whole group before each table is added.
            Dim dt As New List(Of DsTablasAuxiliares.SelectorCamposDataTable)
            dt.Add(_selectorTableOne)
            dt.Add(_selectorTableSix)
            dt.Add(_selectorTableEleven)
            ScriptTablas.FilEmpTablas(dt, SelectorGroupKind.TicketsBarra)

            For Each Tt In dt
                CapaUtil.TellaNoScripTablas.AddFila(Tt)
            Next
        End If

        If Me.chk_TM.Checked Then
            Dim dt As New List(Of DsTablasAuxiliares.SelectorCamposDataTable)
            dt.Add(_selectorTableTwo)
            dt.Add(_selectorTableSeven)
            dt.Add(_selectorTableTwelve)

            ScriptTablas.FilEmpTablas(dt, SelectorGroupKind.TicketsMesa)

            For Each Tt In dt
                CapaUtil.TellaNoScripTablas.AddFila(Tt)
            Next
        End If

        If Me.chk_FA.Checked Then
            Dim dt As New List(Of DsTablasAuxiliares.SelectorCamposDataTable)
            dt.Add(_selectorFa1)
            dt.Add(_selectorFa2)
            dt.Add(_selectorFa3)

            ScriptTablas.FilEmpTablas(dt, SelectorGroupKind.Facturas)

            For Each Tt In dt
                CapaUtil.TellaNoScripTablas.AddFila(Tt)
            Next
        End If

        ' Each check box maps to one group kind and its own tables; here ExtraCheckBox3 pairs the
        ' three Abkv tables with FacturasRectificativas.
        If Me.ExtraCheckBox3.Checked Then
            Dim dt As New List(Of DsTablasAuxiliares.SelectorCamposDataTable)
            dt.Add(_selectorAbkv1)
            dt.Add(_selectorAbkv2)
            dt.Add(_selectorAbkv3)

            ScriptTablas.FilEmpTablas(dt, SelectorGroupKind.FacturasRectificativas)

            For Each Tt In dt
                CapaUtil.TellaNoScripTablas.AddFila(Tt)
            Next
        End If

        If Me.chk_AL.Checked Then
            Dim dt As New List(Of DsTablasAuxiliares.SelectorCamposDataTable)
            dt.Add(_selectorAl1)
            dt.Add(_selectorAl2)
            dt.Add(_selectorAl3)

            ScriptTablas.FilEmpTablas(dt, SelectorGroupKind.Albaranes)

            For Each Tt In dt
                CapaUtil.TellaNoScripTablas.AddFila(Tt)
            Next
        End If

        If ExtraCheckBox2.Checked Then
            ' Single-table groups pass the table itself to FilEmpTablas rather than a list, then
            ' add that one table.
            ScriptTablas.FilEmpTablas(_selectorAbka, SelectorGroupKind.Clientes)
            CapaUtil.TellaNoScripTablas.AddFila(_selectorAbka)
        End If
        If chk_CLIENTESSDO.Checked Then
            ScriptTablas.FilEmpTablas(_selectorClientesSdo, SelectorGroupKind.ClientesSDO)
            CapaUtil.TellaNoScripTablas.AddFila(_selectorClientesSdo)
        End If
        If chk_Articulos.Checked Then
            ScriptTablas.FilEmpTablas(_selectorArticulos, SelectorGroupKind.Articulos)
            CapaUtil.TellaNoScripTablas.AddFila(_selectorArticulos)
        End If
        ' Two-table groups follow the same list pattern as the three-table groups, with one
        ' FilEmpTablas call for both tables.
        If Me.ExtraCheckBox1.Checked Then
            Dim dt As New List(Of DsTablasAuxiliares.SelectorCamposDataTable)
            dt.Add(_selectorAbjz1)
            dt.Add(_selectorAbjz2)
            ScriptTablas.FilEmpTablas(dt, SelectorGroupKind.AlbaranesCompra)

            For Each Tt In dt
                CapaUtil.TellaNoScripTablas.AddFila(Tt)
            Next
        End If


        If Me.OptionCheckBox.Checked Then
            Dim dt As New List(Of DsTablasAuxiliares.SelectorCamposDataTable)
            dt.Add(_selectorAbnr1)
            dt.Add(_selectorAbnr2)

            ScriptTablas.FilEmpTablas(dt, SelectorGroupKind.AlbaranesVenta)

            For Each Tt In dt
                CapaUtil.TellaNoScripTablas.AddFila(Tt)
            Next
        End If

        If Me.chk_FACV.Checked Then
            Dim dt As New List(Of DsTablasAuxiliares.SelectorCamposDataTable)
            dt.Add(_selectorFacv1)
            dt.Add(_selectorFacv2)
            dt.Add(_selectorFacv3)

            ScriptTablas.FilEmpTablas(dt, SelectorGroupKind.FacturasVenta)

            For Each Tt In dt
                CapaUtil.TellaNoScripTablas.AddFila(Tt)
            Next
        End If
        If chk_FAC.Checked Then
            Dim dt As New List(Of DsTablasAuxiliares.SelectorCamposDataTable)
            dt.Add(_selectorFac1)
            dt.Add(_selectorFac2)

            ScriptTablas.FilEmpTablas(dt, SelectorGroupKind.FacturasCompra)

            For Each Tt In dt
                CapaUtil.TellaNoScripTablas.AddFila(Tt)
            Next
        End If
        If Me.chk_PROV.Checked Then
            ScriptTablas.FilEmpTablas(_selectorProv, SelectorGroupKind.Proveedores)
            CapaUtil.TellaNoScripTablas.AddFila(_selectorProv)
        End If

        If Me.chk_DEP.Checked Then
            ScriptTablas.FilEmpTablas(_selectorDep, SelectorGroupKind.Departamentos)
            CapaUtil.TellaNoScripTablas.AddFila(_selectorDep)
        End If

        If Me.chk_FAM.Checked Then
            ScriptTablas.FilEmpTablas(_selectorFam, SelectorGroupKind.Familias)
            CapaUtil.TellaNoScripTablas.AddFila(_selectorFam)
        End If

        If Me.chk_SUBF.Checked Then
            ScriptTablas.FilEmpTablas(_selectorSubf, SelectorGroupKind.SubFamilias)
            CapaUtil.TellaNoScripTablas.AddFila(_selectorSubf)
        End If


        ' OptionalCheck pairs the two Abpb tables with Regularizaciones, using the list pattern.
        If Me.OptionalCheck.Checked Then
            Dim dt As New List(Of DsTablasAuxiliares.SelectorCamposDataTable)
            dt.Add(_selectorAbpb1)
            dt.Add(_selectorAbpb2)
            ScriptTablas.FilEmpTablas(dt, SelectorGroupKind.Regularizaciones)

            For Each Tt In dt
                CapaUtil.TellaNoScripTablas.AddFila(Tt)
            Next
        End If

        If Me.chk_CA.Checked Then
            ScriptTablas.FilEmpTablas(_selectorCa, SelectorGroupKind.CodigosAlternativos)
            CapaUtil.TellaNoScripTablas.AddFila(_selectorCa)
        End If

        ' The Puntos group is the last one tested, so its table is added after every other checked
        ' group.
        If Me.chk_puntos.Checked Then
            ScriptTablas.FilEmpTablas(_selectorPuntos, SelectorGroupKind.Puntos)
            CapaUtil.TellaNoScripTablas.AddFila(_selectorPuntos)
        End If

        ' This runs after all the groups, even when no box is checked, and leaves the main tab
        ' control disabled; the cast to Control reaches its Enabled property.
        DirectCast(Me.MainTabControl, Control).Enabled = False
    End Sub

#End Region

End Class
