' Sets up a purchase-note export screen: on load it translates the controls, configures six lookup
' buttons, runs grid setup and focus setup, and then fills in the export folder shown to the user.
' The lookups come in three pairs: series, suppliers and note types. Each lookup is linked to a
' label, a table, a column definition, a filter and a sort order.
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil.zFuncionesPadre

Partial Public Class PurchaseNoteExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private Foco As CapaUtil.zClsFoco

    ''' <summary>
    ''' Lookups are configured before focus setup runs, and the route text is set last, once the
    ''' controls already exist in their final state.
    ''' </summary>
    Private Sub PurchaseNoteExportForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TraducirControles(Me)
        ConfigurarEntorno()
        ConfigurarGrid()

        ConfigurarFoco(Me, Nothing)
        ' The folder is built by appending FORMATSFILE\EXPORTACIONES\ to the ruta_general value
        ' read through GetIni, which is given gc_FilePath as its last argument; zFO_SQL then
        ' combines that with the version and the Albaranes arguments.
        Me.RouteDisplay.Texto = zFO_SQL(Me.zg_VERSION, GetIni(Me.zg_INI, zg_EmpresaActual, "ruta_general", gc_FilePath) & "FORMATSFILE\EXPORTACIONES\", "", "Albaranes\\", "Albaranes Compras")
    End Sub

    ''' <summary>
    ''' All six lookups get the same five Cfg settings and the same filter and sort; the two buttons
    ''' in each pair differ only in which label they are linked to.
    ''' </summary>
    Private Sub ConfigurarEntorno()
        With Me.SeriesLookupButton2
            .Cfg01_ControlEnlace = Me.SeriesLabel2
            .Cfg02_TablaSQL = "SERIE"
            .Cfg03_ColumnasSQL = "COD Dvarchar(48) NOT NULL PRIMARY KEY, DES Darchar(128) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL "
            ' Rows whose TB equals 1 are left out of the lookup, and the results are ordered by
            ' COD.
            .Cfg04_WhereSQL = "WHERE (TB <> 1)"
            .Cfg05_OrderBySQL = "ORDER BY COD ASC"
            ' Apariencia is set before Comprobaciones_Buscadores runs on the same line, so the
            ' check sees the hidden appearance.
            .Apariencia = CapaUtil.zGlobales.ap_Ocultar : Comprobaciones_Buscadores(SeriesLookupButton2, MAESTRO_AUCA)
        End With

        With Me.SeriesLookupButton1
            .Cfg01_ControlEnlace = Me.SeriesLabel1
            .Cfg02_TablaSQL = "SERIE"
            .Cfg03_ColumnasSQL = "COD Dvarchar(48) NOT NULL PRIMARY KEY, DES Darchar(128) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL "
            .Cfg04_WhereSQL = "WHERE (TB <> 1)"
            .Cfg05_OrderBySQL = "ORDER BY COD ASC"
            .Apariencia = CapaUtil.zGlobales.ap_Ocultar : Comprobaciones_Buscadores(SeriesLookupButton1, MAESTRO_AUCA)
        End With

        With Me.SupplierLookupButton1
            .Cfg01_ControlEnlace = Me.SupplierLabel1
            ' Supplier lookups read PROV, whose COD column is declared with a length of 12.
            .Cfg02_TablaSQL = "PROV"
            .Cfg03_ColumnasSQL = "COD chARar(12) NOT NULL PRIMARY KEY, DES Dvarchar(512) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL "
            .Cfg04_WhereSQL = "WHERE (TB <> 1)"
            .Cfg05_OrderBySQL = "ORDER BY COD ASC"
            .Apariencia = CapaUtil.zGlobales.ap_Ocultar : Comprobaciones_Buscadores(SupplierLookupButton1, MAESTRO_AUCA)
        End With

        With Me.SupplierLookupButton2
            .Cfg01_ControlEnlace = Me.SupplierLabel2
            .Cfg02_TablaSQL = "PROV"
            .Cfg03_ColumnasSQL = "COD chARar(12) NOT NULL PRIMARY KEY, DES Dvarchar(512) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL "
            .Cfg04_WhereSQL = "WHERE (TB <> 1)"
            .Cfg05_OrderBySQL = "ORDER BY COD ASC"
            .Apariencia = CapaUtil.zGlobales.ap_Ocultar : Comprobaciones_Buscadores(SupplierLookupButton2, MAESTRO_AUCA)
        End With

        With Me.SecondTypeLookupButton
            .Cfg01_ControlEnlace = Me.SecondTypeLabel
            ' Note-type lookups read TIPALB, whose COD column is declared as an integer key.
            .Cfg02_TablaSQL = "TIPALB"
            .Cfg03_ColumnasSQL = "COD INTNOT NULL PRIMARY KEY, DES Dvarchar(512) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL "
            .Cfg04_WhereSQL = "WHERE (TB <> 1)"
            .Cfg05_OrderBySQL = "ORDER BY COD ASC"
            .Apariencia = CapaUtil.zGlobales.ap_Ocultar : Comprobaciones_Buscadores(SecondTypeLookupButton, MAESTRO_AUCA)
        End With

        With Me.FirstTypeLookupButton
            .Cfg01_ControlEnlace = Me.FirstTypeLabel
            .Cfg02_TablaSQL = "TIPALB"
            .Cfg03_ColumnasSQL = "COD INTNOT NULL PRIMARY KEY, DES Dvarchar(512) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL "
            .Cfg04_WhereSQL = "WHERE (TB <> 1)"
            .Cfg05_OrderBySQL = "ORDER BY COD ASC"
            .Apariencia = CapaUtil.zGlobales.ap_Ocultar : Comprobaciones_Buscadores(FirstTypeLookupButton, MAESTRO_AUCA)
        End With
    End Sub

#Region "Configurar Grid"

    ''' <summary>
    ''' Called from the load handler after the lookups are configured and before focus setup.
    ''' </summary>
    Private Sub ConfigurarGrid()

    End Sub
#End Region

End Class
