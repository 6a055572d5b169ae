Imports System.ComponentModel
Imports CapaUtil.clsControlesExtra
Imports Infragistics.Win.UltraWinGrid
Imports Traducs.Traducs



Partial Public Class PosSettingsForm
    Inherits CapaUtil.zFormBase

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' Binds each key editor on the settings screen to up to three helpers through
    ''' Cfg01_ControlEnlace. A search button lists rows of Cfg02_TablaSQL with the columns in
    ''' Cfg03_ColumnasSQL. A label reads cfg02_TablaLectura by cfg03_ColumnaLectura and shows
    ''' cfg04_ColumnaMostrar. A maintenance button opens the form type in Cfg02_FormMto. Only
    ''' properties are set here. Read each helper's bound editor and table rather than its name,
    ''' because several helper names do not match the editor or table they serve.
    ''' </summary>
    Private Sub ConfigureLookups()
        ' Codigo, the terminal's own key, gets only this search in this method. No label and no
        ' maintenance button are bound to it further down, unlike almost every other lookup field
        ' on the screen. Its list shows three columns, so Codigo_Local appears beside each
        ' terminal when choosing. Only the TerminalMasterCaja search below also lists three
        ' columns; every other search here lists two. Adding a label for Codigo would mean reading
        ' Terminales by Codigo, the first column this search lists.
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Terminales"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Codigo_Local"

        ' TerminalMasterCaja lists from the same Terminales table and columns as the terminal's
        ' own Codigo. Its label reads Terminales by Codigo, and no maintenance button is bound to
        ' it in this method.
        MasterCajaSearchButton.Cfg01_ControlEnlace = TerminalMasterCaja
        MasterCajaSearchButton.Cfg02_TablaSQL = "Terminales"
        MasterCajaSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion,Codigo_Local"


        ' The names are crossed relative to the editors. AlmacenSalida helpers serve Codigo_Local
        ' against Locales, and CodigoLocal helpers serve Almacen_Salida against Almacenes. Their
        ' labels and maintenance buttons below are crossed the same way.
        AlmacenSalidaSearchButton.Cfg01_ControlEnlace = Codigo_Local
        AlmacenSalidaSearchButton.Cfg02_TablaSQL = "Locales"
        AlmacenSalidaSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Both warehouse editors, Almacen_Salida here and Almacen_Salida_Comandas_Externas below,
        ' list Codigo and Descripcion from Almacenes with no Where filter. Any warehouse code
        ' offered to one is therefore offered to the other as well. Neither list can be narrowed
        ' without adding a Cfg04_WhereSQL, which no non-series search in this method sets.
        CodigoLocalSearchButton.Cfg01_ControlEnlace = Almacen_Salida
        CodigoLocalSearchButton.Cfg02_TablaSQL = "Almacenes"
        CodigoLocalSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' External-order stock goes out of a warehouse from the same Almacenes table as
        ' Almacen_Salida. Both fields open WarehouseMaintenanceForm.
        SearchButton02.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        SearchButton02.Cfg02_TablaSQL = "Almacenes"
        SearchButton02.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Motivo_Regularizacion picks from MotivosDeTraspaso. Its label,
        ' MotivoRegularizacionAssociatedLabel, and its maintenance button, DataMtoButton, are
        ' configured much further down in the label and maintenance sections rather than next to
        ' this search. A change to this table must be repeated in both of those places.
        DataSearchButton.Cfg01_ControlEnlace = Motivo_Regularizacion
        DataSearchButton.Cfg02_TablaSQL = "MotivosDeTraspaso"
        DataSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Crossed like the warehouse pair. TerminalComunicacionesSearchButton serves
        ' Codigo_Comunicaciones from ComuConfig, and ComunicacionesSearchButton serves
        ' Codigo_TerminalComunicaciones from Config_ComuTerm. Their maintenance forms,
        ' ComuConfigForm and ComuConfigTermForm, follow the editor, not the button name.
        TerminalComunicacionesSearchButton.Cfg01_ControlEnlace = Codigo_Comunicaciones
        TerminalComunicacionesSearchButton.Cfg02_TablaSQL = "ComuConfig"
        TerminalComunicacionesSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ComunicacionesSearchButton.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        ComunicacionesSearchButton.Cfg02_TablaSQL = "Config_ComuTerm"
        ComunicacionesSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        ' All document series fields share the SeriesTpv table and differ only in Cfg04_WhereSQL.
        ' The Tipo_Documento list decides which series a field may pick, and Serie_Inactiva =
        ' 'False' leaves deactivated series out of the list. The label bound to the same editor is
        ' given only the table and key column, with no filter.
        SearchButton24.Cfg01_ControlEnlace = TextEditor25
        ' Series lookups list Serie first where the other lookups list Codigo. Each series label
        ' reads SeriesTpv by that same Serie column, so the search and the label key on one value.
        ' Every series field in this method uses this same pair of columns.
        SearchButton24.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton24.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' Only Tipo_Documento 0 series are offered here. Other series fields use 3, 2, 1, 7 or 0
        ' with 4 or 5, so check the filter when copying a block.
        SearchButton24.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        ' Every series editor gets its three helpers in one contiguous block, in the order search,
        ' label, maintenance. Non-series editors are laid out differently: all their searches come
        ' first, then all their labels, then all their maintenance buttons. Changing a non-series
        ' field therefore means editing three places far apart, while a series field is edited in
        ' one block.
        LinkedLabel26.Cfg01_ControlEnlace = TextEditor25
        ' Label properties are spelled with a lowercase cfg prefix and buttons with Cfg. Visual
        ' Basic identifiers ignore case, so both spellings name the same members.
        LinkedLabel26.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel26.cfg03_ColumnaLectura = "Serie"
        LinkedLabel26.cfg04_ColumnaMostrar = "Descripcion"

        MaintenanceButton31.Cfg01_ControlEnlace = TextEditor25
        ' Every series field opens the same SeriesTpvForm, whatever its filter. A series created
        ' from there is offered by this field's search only if its Tipo_Documento and active state
        ' pass this field's filter.
        MaintenanceButton31.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' Helper numbers do not locate a triple. TextEditor25 uses SearchButton24, LinkedLabel26
        ' and MaintenanceButton31, while TextEditor28 uses SearchButton27, LinkedLabel29 and
        ' MaintenanceButton30. Find a helper by its Cfg01_ControlEnlace, not by its number.
        ' TextEditor28 otherwise repeats the TextEditor25 block exactly, including the plain type
        ' 0 filter.
        SearchButton27.Cfg01_ControlEnlace = TextEditor28
        SearchButton27.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton27.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton27.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        LinkedLabel29.Cfg01_ControlEnlace = TextEditor28
        LinkedLabel29.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel29.cfg03_ColumnaLectura = "Serie"
        LinkedLabel29.cfg04_ColumnaMostrar = "Descripcion"

        MaintenanceButton30.Cfg01_ControlEnlace = TextEditor28
        MaintenanceButton30.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' TextEditor34 is the last of the three numbered plain type 0 fields. SerieRegalo,
        ' SerieAbonosIvaIncluido, SeriesEditor1, SeriesEditor3 and SeriesEditor2 further down
        ' carry the identical filter string, which makes eight fields in all. A change to that
        ' filter has to be made in each of the eight copies.
        SearchButton33.Cfg01_ControlEnlace = TextEditor34
        SearchButton33.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton33.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton33.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        LinkedLabel35.Cfg01_ControlEnlace = TextEditor34
        LinkedLabel35.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel35.cfg03_ColumnaLectura = "Serie"
        LinkedLabel35.cfg04_ColumnaMostrar = "Descripcion"

        MaintenanceButton32.Cfg01_ControlEnlace = TextEditor34
        MaintenanceButton32.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' Tipo_Documento 3 appears in no other filter in this method. SerieFraCliente is therefore
        ' the only field on this screen whose list offers type 3 series, and a type 3 series
        ' cannot be picked through any other search here.
        SearchButton37.Cfg01_ControlEnlace = SerieFraCliente
        SearchButton37.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton37.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' SerieFraCliente offers Tipo_Documento 3 series only, unlike the type 0 fields above.
        SearchButton37.Cfg04_WhereSQL = "Tipo_Documento=3 AND Serie_Inactiva = 'False'"

        ' This label is set up exactly like the type 0 labels, and none of its settings mentions
        ' Tipo_Documento. Only the search button above distinguishes this field from the others.
        LinkedLabel38.Cfg01_ControlEnlace = SerieFraCliente
        LinkedLabel38.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel38.cfg03_ColumnaLectura = "Serie"
        LinkedLabel38.cfg04_ColumnaMostrar = "Descripcion"

        MaintenanceButton36.Cfg01_ControlEnlace = SerieFraCliente
        MaintenanceButton36.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' Type 2 likewise appears in only this one filter. A Tipo_Documento 2 series is offered by
        ' this field's search and by no other on the screen.
        SearchButton44.Cfg01_ControlEnlace = TextEditor45
        SearchButton44.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton44.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' TextEditor45 offers Tipo_Documento 2 series only.
        SearchButton44.Cfg04_WhereSQL = "Tipo_Documento=2 AND Serie_Inactiva = 'False'"

        LinkedLabel46.Cfg01_ControlEnlace = TextEditor45
        LinkedLabel46.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel46.cfg03_ColumnaLectura = "Serie"
        LinkedLabel46.cfg04_ColumnaMostrar = "Descripcion"

        MaintenanceButton43.Cfg01_ControlEnlace = TextEditor45
        MaintenanceButton43.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' Tipo_Documento 1 is also used by this filter alone, so TextEditor49 is the only field
        ' whose search offers type 1 series.
        SearchButton48.Cfg01_ControlEnlace = TextEditor49
        SearchButton48.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton48.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' TextEditor49 offers Tipo_Documento 1 series only. Its label, LblSerieRectificativa, is
        ' configured directly below without a blank line.
        SearchButton48.Cfg04_WhereSQL = "Tipo_Documento=1 AND Serie_Inactiva = 'False'"
        LblSerieRectificativa.Cfg01_ControlEnlace = TextEditor49
        LblSerieRectificativa.cfg02_TablaLectura = "SeriesTpv"
        LblSerieRectificativa.cfg03_ColumnaLectura = "Serie"
        LblSerieRectificativa.cfg04_ColumnaMostrar = "Descripcion"

        MaintenanceButton47.Cfg01_ControlEnlace = TextEditor49
        MaintenanceButton47.Cfg02_FormMto = GetType(SeriesTpvForm)

        SearchButton62.Cfg01_ControlEnlace = TextEditor63
        SearchButton62.Cfg02_TablaSQL = "SeriesTpv"
        ' Worked example: a SeriesTpv row with Tipo_Documento 4 and Serie_Inactiva 'False' is
        ' listed by this field and the other 0-or-4 fields. The eight plain type 0 fields do not
        ' list it, and neither does Row7Editor, which admits 0 or 5. The same row with
        ' Serie_Inactiva 'True' is listed by none of them.
        SearchButton62.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' The brackets around the OR matter. SQL binds AND tighter than OR, so without them
        ' "Tipo_Documento=0 OR Tipo_Documento=4 AND Serie_Inactiva = 'False'" would read as 0 OR
        ' (4 AND active). That would offer inactive type 0 series. Every 0-or-4 filter below
        ' depends on the same brackets.
        SearchButton62.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        LinkedLabel64.Cfg01_ControlEnlace = TextEditor63
        LinkedLabel64.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel64.cfg03_ColumnaLectura = "Serie"
        LinkedLabel64.cfg04_ColumnaMostrar = "Descripcion"

        MaintenanceButton61.Cfg01_ControlEnlace = TextEditor63
        MaintenanceButton61.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' The Row labels are numbered one ahead of their editors. Row7Label shows Row6Editor, and
        ' so on down to Row2Label showing Row1Editor, while Row1Label serves TextEditor75. When
        ' moving or renaming, keep each triple together by its bound editor.
        Row6SearchButton.Cfg01_ControlEnlace = Row6Editor
        Row6SearchButton.Cfg02_TablaSQL = "SeriesTpv"
        Row6SearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' This filter string is copied verbatim into ten searches: TextEditor63, the six Row
        ' editors, TextEditor75, TextEditor71 and TextEditor67. Editing one copy leaves the other
        ' nine unchanged, so a change meant for the whole group must be repeated in every block.
        Row6SearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        Row7Label.Cfg01_ControlEnlace = Row6Editor
        Row7Label.cfg02_TablaLectura = "SeriesTpv"
        Row7Label.cfg03_ColumnaLectura = "Serie"
        Row7Label.cfg04_ColumnaMostrar = "Descripcion"

        ' The maintenance buttons in the Row group are not shifted. Row6MaintenanceButton serves
        ' Row6Editor, matching Row6SearchButton, and the same holds from Row5 down to Row1. Only
        ' the labels run one number ahead.
        Row6MaintenanceButton.Cfg01_ControlEnlace = Row6Editor
        Row6MaintenanceButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        Row5SearchButton.Cfg01_ControlEnlace = Row5Editor
        Row5SearchButton.Cfg02_TablaSQL = "SeriesTpv"
        Row5SearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        Row5SearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        Row6Label.Cfg01_ControlEnlace = Row5Editor
        Row6Label.cfg02_TablaLectura = "SeriesTpv"
        Row6Label.cfg03_ColumnaLectura = "Serie"
        Row6Label.cfg04_ColumnaMostrar = "Descripcion"

        Row5MaintenanceButton.Cfg01_ControlEnlace = Row5Editor
        Row5MaintenanceButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        Row4SearchButton.Cfg01_ControlEnlace = Row4Editor
        Row4SearchButton.Cfg02_TablaSQL = "SeriesTpv"
        Row4SearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        Row4SearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        Row5Label.Cfg01_ControlEnlace = Row4Editor
        Row5Label.cfg02_TablaLectura = "SeriesTpv"
        Row5Label.cfg03_ColumnaLectura = "Serie"
        Row5Label.cfg04_ColumnaMostrar = "Descripcion"

        Row4MaintenanceButton.Cfg01_ControlEnlace = Row4Editor
        Row4MaintenanceButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        Row3SearchButton.Cfg01_ControlEnlace = Row3Editor
        Row3SearchButton.Cfg02_TablaSQL = "SeriesTpv"
        Row3SearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        Row3SearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        Row4Label.Cfg01_ControlEnlace = Row3Editor
        Row4Label.cfg02_TablaLectura = "SeriesTpv"
        Row4Label.cfg03_ColumnaLectura = "Serie"
        Row4Label.cfg04_ColumnaMostrar = "Descripcion"

        Row3MaintenanceButton.Cfg01_ControlEnlace = Row3Editor
        Row3MaintenanceButton.Cfg02_FormMto = GetType(SeriesTpvForm)


        Row2SearchButton.Cfg01_ControlEnlace = Row2Editor
        Row2SearchButton.Cfg02_TablaSQL = "SeriesTpv"
        Row2SearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        Row2SearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        Row3Label.Cfg01_ControlEnlace = Row2Editor
        Row3Label.cfg02_TablaLectura = "SeriesTpv"
        Row3Label.cfg03_ColumnaLectura = "Serie"
        Row3Label.cfg04_ColumnaMostrar = "Descripcion"

        Row2MaintenanceButton.Cfg01_ControlEnlace = Row2Editor
        Row2MaintenanceButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        Row1SearchButton.Cfg01_ControlEnlace = Row1Editor
        Row1SearchButton.Cfg02_TablaSQL = "SeriesTpv"
        Row1SearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        Row1SearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        Row2Label.Cfg01_ControlEnlace = Row1Editor
        Row2Label.cfg02_TablaLectura = "SeriesTpv"
        Row2Label.cfg03_ColumnaLectura = "Serie"
        Row2Label.cfg04_ColumnaMostrar = "Descripcion"

        Row1MaintenanceButton.Cfg01_ControlEnlace = Row1Editor
        Row1MaintenanceButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' TextEditor75, TextEditor71 and TextEditor67 carry the same 0-or-4 filter as the Row
        ' editors, so they belong to that group of ten fields even though their helpers are
        ' numbered apart. Their maintenance buttons are numbered one below their search buttons:
        ' 73, 69 and 65.
        SearchButton74.Cfg01_ControlEnlace = TextEditor75
        SearchButton74.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton74.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton74.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        Row1Label.Cfg01_ControlEnlace = TextEditor75
        Row1Label.cfg02_TablaLectura = "SeriesTpv"
        Row1Label.cfg03_ColumnaLectura = "Serie"
        Row1Label.cfg04_ColumnaMostrar = "Descripcion"

        MaintenanceButton73.Cfg01_ControlEnlace = TextEditor75
        MaintenanceButton73.Cfg02_FormMto = GetType(SeriesTpvForm)

        SearchButton70.Cfg01_ControlEnlace = TextEditor71
        SearchButton70.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton70.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton70.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        LinkedLabel72.Cfg01_ControlEnlace = TextEditor71
        LinkedLabel72.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel72.cfg03_ColumnaLectura = "Serie"
        LinkedLabel72.cfg04_ColumnaMostrar = "Descripcion"

        MaintenanceButton69.Cfg01_ControlEnlace = TextEditor71
        MaintenanceButton69.Cfg02_FormMto = GetType(SeriesTpvForm)

        SearchButton66.Cfg01_ControlEnlace = TextEditor67
        SearchButton66.Cfg02_TablaSQL = "SeriesTpv"
        SearchButton66.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SearchButton66.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"

        LinkedLabel68.Cfg01_ControlEnlace = TextEditor67
        LinkedLabel68.cfg02_TablaLectura = "SeriesTpv"
        LinkedLabel68.cfg03_ColumnaLectura = "Serie"
        LinkedLabel68.cfg04_ColumnaMostrar = "Descripcion"

        MaintenanceButton65.Cfg01_ControlEnlace = TextEditor67
        MaintenanceButton65.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' Row7Editor belongs to neither the 0-or-4 group nor the plain type 0 group.
        ' Tipo_Documento 5 appears only in this filter, so a type 5 series can be chosen in this
        ' field and nowhere else on the screen.
        SupplementDefaultSearchButton.Cfg01_ControlEnlace = Row7Editor
        SupplementDefaultSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        SupplementDefaultSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' This field admits Tipo_Documento 0 or 5, not 0 or 4 like the Row group above. Its
        ' maintenance button is SerieTicketCeroMto.
        SupplementDefaultSearchButton.Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=5) AND (Serie_Inactiva = 'False')"

        ' Row7Editor's label is SupplementDefaultLabel, not Row7Label, because Row7Label is
        ' already bound to Row6Editor above. Renaming either one by its number alone would pair it
        ' with the wrong editor.
        SupplementDefaultLabel.Cfg01_ControlEnlace = Row7Editor
        SupplementDefaultLabel.cfg02_TablaLectura = "SeriesTpv"
        SupplementDefaultLabel.cfg03_ColumnaLectura = "Serie"
        SupplementDefaultLabel.cfg04_ColumnaMostrar = "Descripcion"

        SerieTicketCeroMto.Cfg01_ControlEnlace = Row7Editor
        SerieTicketCeroMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' SerieRegalo, SerieAbonosIvaIncluido, SeriesEditor1, SeriesEditor3 and SeriesEditor2 all
        ' use the plain type 0 filter. Their maintenance buttons are named after the setting
        ' rather than after the helper.
        GiftPriceSearchButton.Cfg01_ControlEnlace = SerieRegalo
        GiftPriceSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        GiftPriceSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        GiftPriceSearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        GiftPriceLabel.Cfg01_ControlEnlace = SerieRegalo
        GiftPriceLabel.cfg02_TablaLectura = "SeriesTpv"
        GiftPriceLabel.cfg03_ColumnaLectura = "Serie"
        GiftPriceLabel.cfg04_ColumnaMostrar = "Descripcion"

        SerieRegaloMto.Cfg01_ControlEnlace = SerieRegalo
        SerieRegaloMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' SerieAbonosIvaIncluido is served by helpers named VendingCierreSearchButton and
        ' VendingAssociatedLabel. Only its maintenance button, SerieAbonosIvaIncluidoMto, carries
        ' the editor's name.
        VendingCierreSearchButton.Cfg01_ControlEnlace = SerieAbonosIvaIncluido
        VendingCierreSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        VendingCierreSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        VendingCierreSearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        VendingAssociatedLabel.Cfg01_ControlEnlace = SerieAbonosIvaIncluido
        VendingAssociatedLabel.cfg02_TablaLectura = "SeriesTpv"
        VendingAssociatedLabel.cfg03_ColumnaLectura = "Serie"
        VendingAssociatedLabel.cfg04_ColumnaMostrar = "Descripcion"

        SerieAbonosIvaIncluidoMto.Cfg01_ControlEnlace = SerieAbonosIvaIncluido
        SerieAbonosIvaIncluidoMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' SeriesEditor1, SeriesEditor3 and SeriesEditor2 have generic names. Their maintenance
        ' buttons, SerieAbonosIvaAnyadidoMto, SerieNuevoClienteIvaIncluidoMto and
        ' SerieNuevoClienteIvaAnyadidoMto, are the only names here tied to a setting. The blocks
        ' run in editor order 1, 3, 2, so search by editor name rather than assuming numeric
        ' order.
        SeriesSearchButton1.Cfg01_ControlEnlace = SeriesEditor1
        SeriesSearchButton1.Cfg02_TablaSQL = "SeriesTpv"
        SeriesSearchButton1.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SeriesSearchButton1.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        SeriesLabel1.Cfg01_ControlEnlace = SeriesEditor1
        SeriesLabel1.cfg02_TablaLectura = "SeriesTpv"
        SeriesLabel1.cfg03_ColumnaLectura = "Serie"
        SeriesLabel1.cfg04_ColumnaMostrar = "Descripcion"

        SerieAbonosIvaAnyadidoMto.Cfg01_ControlEnlace = SeriesEditor1
        SerieAbonosIvaAnyadidoMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        SeriesSearchButton3.Cfg01_ControlEnlace = SeriesEditor3
        SeriesSearchButton3.Cfg02_TablaSQL = "SeriesTpv"
        SeriesSearchButton3.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SeriesSearchButton3.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        SeriesLabel3.Cfg01_ControlEnlace = SeriesEditor3
        SeriesLabel3.cfg02_TablaLectura = "SeriesTpv"
        SeriesLabel3.cfg03_ColumnaLectura = "Serie"
        SeriesLabel3.cfg04_ColumnaMostrar = "Descripcion"

        SerieNuevoClienteIvaIncluidoMto.Cfg01_ControlEnlace = SeriesEditor3
        SerieNuevoClienteIvaIncluidoMto.Cfg02_FormMto = GetType(SeriesTpvForm)

        SeriesSearchButton2.Cfg01_ControlEnlace = SeriesEditor2
        SeriesSearchButton2.Cfg02_TablaSQL = "SeriesTpv"
        SeriesSearchButton2.Cfg03_ColumnasSQL = "Serie,Descripcion"
        SeriesSearchButton2.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        SeriesLabel2.Cfg01_ControlEnlace = SeriesEditor2
        SeriesLabel2.cfg02_TablaLectura = "SeriesTpv"
        SeriesLabel2.cfg03_ColumnaLectura = "Serie"
        SeriesLabel2.cfg04_ColumnaMostrar = "Descripcion"

        SerieNuevoClienteIvaAnyadidoMto.Cfg01_ControlEnlace = SeriesEditor2
        SerieNuevoClienteIvaAnyadidoMto.Cfg02_FormMto = GetType(SeriesTpvForm)


        BotonBuscadorTurno.Cfg01_ControlEnlace = EditorTextoTurno
        BotonBuscadorTurno.Cfg02_TablaSQL = "SeriesTpv"
        BotonBuscadorTurno.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' EditorTextoTurno offers Tipo_Documento 7 series only, and it is the only field using
        ' that type.
        BotonBuscadorTurno.Cfg04_WhereSQL = "Tipo_Documento=7 AND Serie_Inactiva = 'False'"

        LabelAsociadoTurno.Cfg01_ControlEnlace = EditorTextoTurno
        LabelAsociadoTurno.cfg02_TablaLectura = "SeriesTpv"
        LabelAsociadoTurno.cfg03_ColumnaLectura = "Serie"
        LabelAsociadoTurno.cfg04_ColumnaMostrar = "Descripcion"

        BotonMtoTurno.Cfg01_ControlEnlace = EditorTextoTurno
        BotonMtoTurno.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' Printer lookups read Impresoras, whose display column is Nombre, not Descripcion. Both
        ' the search columns and the label's shown column must use Nombre for every printer field.
        ImpresoraTicketsSearchButton.Cfg01_ControlEnlace = ImpresoraTicketsEditor
        ImpresoraTicketsSearchButton.Cfg02_TablaSQL = "Impresoras"
        ImpresoraTicketsSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ComensalesSearchButton.Cfg01_ControlEnlace = ComensalesEditor
        ComensalesSearchButton.Cfg02_TablaSQL = "Impresoras"
        ComensalesSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        FacturasCopiesSearchButton.Cfg01_ControlEnlace = FacturasCopiesEditor
        FacturasCopiesSearchButton.Cfg02_TablaSQL = "Impresoras"
        FacturasCopiesSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        TicketsSecondarySearchButton.Cfg01_ControlEnlace = ImpresoraComprobanteTicEditor
        TicketsSecondarySearchButton.Cfg02_TablaSQL = "Impresoras"
        TicketsSecondarySearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' Printer helper names cross their editors in three places. AlbaranesSecondSearchButton
        ' serves FacturasPrinterEditor, ImpreAlbaranesBuscar serves AlbaranesSecondEditor, and
        ' VendingSearchButton further down serves AlbaranesPrinterEditor. The labels and
        ' maintenance buttons keep the same crossing, for example AlbaranesPrinterLabel and
        ' AlbaranesPrinterButton serve AlbaranesSecondEditor.
        AlbaranesSecondSearchButton.Cfg01_ControlEnlace = FacturasPrinterEditor
        AlbaranesSecondSearchButton.Cfg02_TablaSQL = "Impresoras"
        AlbaranesSecondSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton40.Cfg01_ControlEnlace = NumericEditor42
        SearchButton40.Cfg02_TablaSQL = "Impresoras"
        SearchButton40.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ImpreAlbaranesBuscar.Cfg01_ControlEnlace = AlbaranesSecondEditor
        ImpreAlbaranesBuscar.Cfg02_TablaSQL = "Impresoras"
        ImpreAlbaranesBuscar.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' FastFoodSearchButton serves FastFoodCodeNumeric, while MenusSearchButton below serves
        ' FastFoodNumeric. The two editor names differ only by Code, so check the bound editor
        ' before changing either printer lookup.
        FastFoodSearchButton.Cfg01_ControlEnlace = FastFoodCodeNumeric
        FastFoodSearchButton.Cfg02_TablaSQL = "Impresoras"
        FastFoodSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        FacturasExtraSearchButton.Cfg01_ControlEnlace = FacturasExtraEditor
        FacturasExtraSearchButton.Cfg02_TablaSQL = "Impresoras"
        FacturasExtraSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        MenusSearchButton.Cfg01_ControlEnlace = FastFoodNumeric
        MenusSearchButton.Cfg02_TablaSQL = "Impresoras"
        MenusSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        VendingSearchButton.Cfg01_ControlEnlace = AlbaranesPrinterEditor
        VendingSearchButton.Cfg02_TablaSQL = "Impresoras"
        VendingSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' SistemaBuscar serves Impresora_Comprobante_Tic_Aparc. This editor is different from
        ' ImpresoraComprobanteTicEditor, which TicketsSecondarySearchButton serves above. Both
        ' read Impresoras by Codigo and list Nombre.
        SistemaBuscar.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        SistemaBuscar.Cfg02_TablaSQL = "Impresoras"
        SistemaBuscar.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' Config_ComuPDF, PlantillaTAC and Config_Export each back a single field on this screen.
        ' Each field has its own search, label and maintenance button further down.
        ConfigEmailSearchButton.Cfg01_ControlEnlace = Codigo_Config_Email
        ConfigEmailSearchButton.Cfg02_TablaSQL = "Config_ComuPDF"
        ConfigEmailSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        TemplateSearchButton.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        TemplateSearchButton.Cfg02_TablaSQL = "PlantillaTAC"
        TemplateSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ExportTemplateSearchButton.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        ExportTemplateSearchButton.Cfg02_TablaSQL = "Config_Export"
        ExportTemplateSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' BotonBuscadorMesas serves ImpAux_PresupuestosTpv, a printer field reading Impresoras,
        ' despite its name. LabelAsociadoMesas and BotonMtoMesas follow it.
        BotonBuscadorMesas.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        BotonBuscadorMesas.Cfg02_TablaSQL = "Impresoras"
        BotonBuscadorMesas.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' After the first payment field, button numbers run in reverse of the editors.
        ' FormaPago10SearchButton serves Forma_Pago2, and so on down to FormaPago2SearchButton,
        ' which serves Forma_Pago10. The labels and maintenance buttons below follow the same
        ' crossed numbering.
        FormaPago1SearchButton.Cfg01_ControlEnlace = Forma_Pago1
        FormaPago1SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago1SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' For Forma_Pago2 to Forma_Pago10, the button number equals 12 minus the editor number.
        ' Forma_Pago2 gives 10, Forma_Pago3 gives 9, and Forma_Pago10 gives 2. Forma_Pago1 is the
        ' only exception, paired with number 1.
        FormaPago10SearchButton.Cfg01_ControlEnlace = Forma_Pago2
        FormaPago10SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago10SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago9SearchButton.Cfg01_ControlEnlace = Forma_Pago3
        FormaPago9SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago9SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago8SearchButton.Cfg01_ControlEnlace = Forma_Pago4
        FormaPago8SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago8SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago7SearchButton.Cfg01_ControlEnlace = Forma_Pago5
        FormaPago7SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago7SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Forma_Pago6 is the one reversed field where the button and editor numbers agree, since
        ' 12 minus 6 is 6. Its label and maintenance button are also numbered 6.
        FormaPago6SearchButton.Cfg01_ControlEnlace = Forma_Pago6
        FormaPago6SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago6SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago5SearchButton.Cfg01_ControlEnlace = Forma_Pago7
        FormaPago5SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago5SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago4SearchButton.Cfg01_ControlEnlace = Forma_Pago8
        FormaPago4SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago4SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago3SearchButton.Cfg01_ControlEnlace = Forma_Pago9
        FormaPago3SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago3SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        FormaPago2SearchButton.Cfg01_ControlEnlace = Forma_Pago10
        FormaPago2SearchButton.Cfg02_TablaSQL = "FormasDePago"
        FormaPago2SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' FormaPago_ParaErrores and, further down, Forma_Pago_Directo_Tarjeta pick from
        ' FormasDePago like the ten numbered fields, so all payment fields share one code space.
        MonitorBotonBuscador.Cfg01_ControlEnlace = FormaPago_ParaErrores
        MonitorBotonBuscador.Cfg02_TablaSQL = "FormasDePago"
        MonitorBotonBuscador.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' These four printer triples follow one numbering scheme: search N, label N plus 1,
        ' maintenance N minus 1. Impresora_Informes uses 57, 58 and 56, Impresora_Display uses 54,
        ' 55 and 53, and Impresora_Pedidos_Almacen uses 51, 52 and 50. Impresora_Cajon uses search
        ' 60 and maintenance 59, but its label is ZlbCajon.
        SearchButton60.Cfg01_ControlEnlace = Impresora_Cajon
        SearchButton60.Cfg02_TablaSQL = "Impresoras"
        SearchButton60.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton57.Cfg01_ControlEnlace = Impresora_Informes
        SearchButton57.Cfg02_TablaSQL = "Impresoras"
        SearchButton57.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton54.Cfg01_ControlEnlace = Impresora_Display
        SearchButton54.Cfg02_TablaSQL = "Impresoras"
        SearchButton54.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton51.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        SearchButton51.Cfg02_TablaSQL = "Impresoras"
        SearchButton51.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' Perfil_Plus gets a search and a label from Perfiles_Terminal but no maintenance button
        ' in this method.
        PerfilBuscar.Cfg01_ControlEnlace = Perfil_Plus
        PerfilBuscar.Cfg02_TablaSQL = "Perfiles_Terminal"
        PerfilBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Camareros, like Impresoras and Repartidores, displays Nombre rather than Descripcion.
        ' The label for Camarero_Defecto reads it the same way.
        TipoPrecioBuscar.Cfg01_ControlEnlace = Camarero_Defecto
        ' Camarero_Defecto is served by helpers named TipoPrecio. Its maintenance button is
        ' DescuentoMto, which opens OptionsForm, so none of its three helpers carries the editor's
        ' name.
        TipoPrecioBuscar.Cfg02_TablaSQL = "Camareros"
        TipoPrecioBuscar.Cfg03_ColumnasSQL = "Codigo,Nombre"

        RepartidorSearchButton.Cfg01_ControlEnlace = Repartidor_PorDefecto
        RepartidorSearchButton.Cfg02_TablaSQL = "Repartidores"
        RepartidorSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' Salon_Defecto is served by the ShiftClosing search, label and maintenance button, so
        ' match these helpers by the bound editor rather than by name.
        ShiftClosingSearchButton.Cfg01_ControlEnlace = Salon_Defecto
        ShiftClosingSearchButton.Cfg02_TablaSQL = "Salones"
        ShiftClosingSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' RoomsFifth helpers serve Salon_Utilizable1, and RoomsSearchButton serves
        ' Salon_Utilizable5. All five usable rooms and Salon_Defecto pick from Salones and open
        ' SalonesForm.
        RoomsFifthSearchButton.Cfg01_ControlEnlace = Salon_Utilizable1
        RoomsFifthSearchButton.Cfg02_TablaSQL = "Salones"
        RoomsFifthSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        RoomsFourthSearchButton.Cfg01_ControlEnlace = Salon_Utilizable2
        RoomsFourthSearchButton.Cfg02_TablaSQL = "Salones"
        RoomsFourthSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        RoomsThirdSearchButton.Cfg01_ControlEnlace = Salon_Utilizable3
        RoomsThirdSearchButton.Cfg02_TablaSQL = "Salones"
        RoomsThirdSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        RoomsExtraSearchButton.Cfg01_ControlEnlace = Salon_Utilizable4
        RoomsExtraSearchButton.Cfg02_TablaSQL = "Salones"
        RoomsExtraSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        RoomsSearchButton.Cfg01_ControlEnlace = Salon_Utilizable5
        RoomsSearchButton.Cfg02_TablaSQL = "Salones"
        RoomsSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Perfil_ColoresTPV is served by the Multiselection helpers. It reads ColoresTPV by
        ' Codigo, and its maintenance button opens ColorSettingsForm.
        MultiselectionSearchButton.Cfg01_ControlEnlace = Perfil_ColoresTPV
        MultiselectionSearchButton.Cfg02_TablaSQL = "ColoresTPV"
        MultiselectionSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' The Descuento search and label serve MaxiPantalla_Defecto from MaxiPantalla_Cabecera.
        ' DescuentoMto, however, is bound to Camarero_Defecto, so MaxiPantalla_Defecto has no
        ' maintenance button in this method.
        DescuentoBuscar.Cfg01_ControlEnlace = MaxiPantalla_Defecto
        DescuentoBuscar.Cfg02_TablaSQL = "MaxiPantalla_Cabecera"
        DescuentoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Depar_Defecto_Suplementos is served by the Grouping helpers. It reads Departamentos, and
        ' its maintenance button opens DepartmentEditorForm.
        GroupingSearchButton.Cfg01_ControlEnlace = Depar_Defecto_Suplementos
        GroupingSearchButton.Cfg02_TablaSQL = "Departamentos"
        GroupingSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        PaymentSearchButton.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        PaymentSearchButton.Cfg02_TablaSQL = "FormasDePago"
        PaymentSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        ' Codigo_Segunda_Pantalla, like Perfil_SuTurno below, gets a search and a label but no
        ' maintenance button in this method.
        SegundaPantallaBuscar.Cfg01_ControlEnlace = Codigo_Segunda_Pantalla
        SegundaPantallaBuscar.Cfg02_TablaSQL = "SegundaPantallaCabecera"
        SegundaPantallaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Config_SuTurno is keyed by Perfil, not Codigo. This search lists Perfil first and the
        ' label below reads by Perfil, so change both together.
        PerfilSearchButton.Cfg01_ControlEnlace = Perfil_SuTurno
        PerfilSearchButton.Cfg02_TablaSQL = "Config_SuTurno"
        PerfilSearchButton.Cfg03_ColumnasSQL = "Perfil,Descripcion"

        'Labels con codigo
        MasterCajaAssociatedLabel.Cfg01_ControlEnlace = TerminalMasterCaja
        ' For each non-series editor, keep the label's table identical to the search button's
        ' table. Keep its read column equal to the first column that search lists.
        MasterCajaAssociatedLabel.cfg02_TablaLectura = "Terminales"
        MasterCajaAssociatedLabel.cfg03_ColumnaLectura = "Codigo"
        MasterCajaAssociatedLabel.cfg04_ColumnaMostrar = "Descripcion"

        AlmacenSalidaLabel.Cfg01_ControlEnlace = Codigo_Local
        AlmacenSalidaLabel.cfg02_TablaLectura = "Locales"
        AlmacenSalidaLabel.cfg03_ColumnaLectura = "Codigo"
        AlmacenSalidaLabel.cfg04_ColumnaMostrar = "Descripcion"

        CodigoLocalLabel.Cfg01_ControlEnlace = Almacen_Salida
        CodigoLocalLabel.cfg02_TablaLectura = "Almacenes"
        CodigoLocalLabel.cfg03_ColumnaLectura = "Codigo"
        CodigoLocalLabel.cfg04_ColumnaMostrar = "Descripcion"

        LinkedLabel03.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        LinkedLabel03.cfg02_TablaLectura = "Almacenes"
        LinkedLabel03.cfg03_ColumnaLectura = "Codigo"
        LinkedLabel03.cfg04_ColumnaMostrar = "Descripcion"

        MotivoRegularizacionAssociatedLabel.Cfg01_ControlEnlace = Motivo_Regularizacion
        MotivoRegularizacionAssociatedLabel.cfg02_TablaLectura = "MotivosDeTraspaso"
        MotivoRegularizacionAssociatedLabel.cfg03_ColumnaLectura = "Codigo"
        MotivoRegularizacionAssociatedLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' ServidorLabel serves Codigo_Comunicaciones and zlbl_ComuTerm serves
        ' Codigo_TerminalComunicaciones. Each reads the same table as its crossed search button
        ' above, ComuConfig and Config_ComuTerm respectively.
        ServidorLabel.Cfg01_ControlEnlace = Codigo_Comunicaciones
        ServidorLabel.cfg02_TablaLectura = "ComuConfig"
        ServidorLabel.cfg03_ColumnaLectura = "Codigo"
        ServidorLabel.cfg04_ColumnaMostrar = "Descripcion"

        zlbl_ComuTerm.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        zlbl_ComuTerm.cfg02_TablaLectura = "Config_ComuTerm"
        zlbl_ComuTerm.cfg03_ColumnaLectura = "Codigo"
        zlbl_ComuTerm.cfg04_ColumnaMostrar = "Descripcion"

        ImpresoraTicketsLabel.Cfg01_ControlEnlace = ImpresoraTicketsEditor
        ImpresoraTicketsLabel.cfg02_TablaLectura = "Impresoras"
        ImpresoraTicketsLabel.cfg03_ColumnaLectura = "Codigo"
        ImpresoraTicketsLabel.cfg04_ColumnaMostrar = "Nombre"

        ComensalesLabel.Cfg01_ControlEnlace = ComensalesEditor
        ComensalesLabel.cfg02_TablaLectura = "Impresoras"
        ComensalesLabel.cfg03_ColumnaLectura = "Codigo"
        ComensalesLabel.cfg04_ColumnaMostrar = "Nombre"

        FacturasCopiesLabel.Cfg01_ControlEnlace = FacturasCopiesEditor
        FacturasCopiesLabel.cfg02_TablaLectura = "Impresoras"
        FacturasCopiesLabel.cfg03_ColumnaLectura = "Codigo"
        FacturasCopiesLabel.cfg04_ColumnaMostrar = "Nombre"

        TicketsSecondaryLabel.Cfg01_ControlEnlace = ImpresoraComprobanteTicEditor
        TicketsSecondaryLabel.cfg02_TablaLectura = "Impresoras"
        TicketsSecondaryLabel.cfg03_ColumnaLectura = "Codigo"
        TicketsSecondaryLabel.cfg04_ColumnaMostrar = "Nombre"

        AlbaranesSecondLabel.Cfg01_ControlEnlace = FacturasPrinterEditor
        AlbaranesSecondLabel.cfg02_TablaLectura = "Impresoras"
        AlbaranesSecondLabel.cfg03_ColumnaLectura = "Codigo"
        AlbaranesSecondLabel.cfg04_ColumnaMostrar = "Nombre"

        LinkedLabel41.Cfg01_ControlEnlace = NumericEditor42
        LinkedLabel41.cfg02_TablaLectura = "Impresoras"
        LinkedLabel41.cfg03_ColumnaLectura = "Codigo"
        LinkedLabel41.cfg04_ColumnaMostrar = "Nombre"

        AlbaranesPrinterLabel.Cfg01_ControlEnlace = AlbaranesSecondEditor
        AlbaranesPrinterLabel.cfg02_TablaLectura = "Impresoras"
        AlbaranesPrinterLabel.cfg03_ColumnaLectura = "Codigo"
        AlbaranesPrinterLabel.cfg04_ColumnaMostrar = "Nombre"

        FastFoodLabel.Cfg01_ControlEnlace = FastFoodCodeNumeric
        FastFoodLabel.cfg02_TablaLectura = "Impresoras"
        FastFoodLabel.cfg03_ColumnaLectura = "Codigo"
        FastFoodLabel.cfg04_ColumnaMostrar = "Nombre"

        FacturasExtraLabel.Cfg01_ControlEnlace = FacturasExtraEditor
        FacturasExtraLabel.cfg02_TablaLectura = "Impresoras"
        FacturasExtraLabel.cfg03_ColumnaLectura = "Codigo"
        FacturasExtraLabel.cfg04_ColumnaMostrar = "Nombre"

        MenusLabel.Cfg01_ControlEnlace = FastFoodNumeric
        MenusLabel.cfg02_TablaLectura = "Impresoras"
        MenusLabel.cfg03_ColumnaLectura = "Codigo"
        MenusLabel.cfg04_ColumnaMostrar = "Nombre"

        VendingEditLabel.Cfg01_ControlEnlace = AlbaranesPrinterEditor
        VendingEditLabel.cfg02_TablaLectura = "Impresoras"
        VendingEditLabel.cfg03_ColumnaLectura = "Codigo"
        VendingEditLabel.cfg04_ColumnaMostrar = "Nombre"

        LabelAsociadoMesas.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        LabelAsociadoMesas.cfg02_TablaLectura = "Impresoras"
        LabelAsociadoMesas.cfg03_ColumnaLectura = "Codigo"
        LabelAsociadoMesas.cfg04_ColumnaMostrar = "Nombre"

        SistemaLabel.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        SistemaLabel.cfg02_TablaLectura = "Impresoras"
        SistemaLabel.cfg03_ColumnaLectura = "Codigo"
        SistemaLabel.cfg04_ColumnaMostrar = "Nombre"

        ZlbConfigEmail.Cfg01_ControlEnlace = Codigo_Config_Email
        ZlbConfigEmail.cfg02_TablaLectura = "Config_ComuPDF"
        ZlbConfigEmail.cfg03_ColumnaLectura = "Codigo"
        ZlbConfigEmail.cfg04_ColumnaMostrar = "Descripcion"

        TemplateLabel.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        TemplateLabel.cfg02_TablaLectura = "PlantillaTAC"
        TemplateLabel.cfg03_ColumnaLectura = "Codigo"
        TemplateLabel.cfg04_ColumnaMostrar = "Descripcion"

        ExportTemplateLabel.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        ExportTemplateLabel.cfg02_TablaLectura = "Config_Export"
        ExportTemplateLabel.cfg03_ColumnaLectura = "Codigo"
        ExportTemplateLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' Payment labels use the same reversed numbering as the payment searches. From Forma_Pago2
        ' to Forma_Pago10 the label number is 12 minus the editor number, so FormaPago10Label
        ' serves Forma_Pago2.
        FormaPago1Label.Cfg01_ControlEnlace = Forma_Pago1
        FormaPago1Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago1Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago1Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago10Label.Cfg01_ControlEnlace = Forma_Pago2
        FormaPago10Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago10Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago10Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago9Label.Cfg01_ControlEnlace = Forma_Pago3
        FormaPago9Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago9Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago9Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago8Label.Cfg01_ControlEnlace = Forma_Pago4
        FormaPago8Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago8Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago8Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago7Label.Cfg01_ControlEnlace = Forma_Pago5
        FormaPago7Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago7Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago7Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago6Label.Cfg01_ControlEnlace = Forma_Pago6
        FormaPago6Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago6Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago6Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago5Label.Cfg01_ControlEnlace = Forma_Pago7
        FormaPago5Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago5Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago5Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago4Label.Cfg01_ControlEnlace = Forma_Pago8
        FormaPago4Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago4Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago4Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago3Label.Cfg01_ControlEnlace = Forma_Pago9
        FormaPago3Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago3Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago3Label.cfg04_ColumnaMostrar = "Descripcion"

        FormaPago2Label.Cfg01_ControlEnlace = Forma_Pago10
        FormaPago2Label.cfg02_TablaLectura = "FormasDePago"
        FormaPago2Label.cfg03_ColumnaLectura = "Codigo"
        FormaPago2Label.cfg04_ColumnaMostrar = "Descripcion"

        ZlbFpErrores.Cfg01_ControlEnlace = FormaPago_ParaErrores
        ZlbFpErrores.cfg02_TablaLectura = "FormasDePago"
        ZlbFpErrores.cfg03_ColumnaLectura = "Codigo"
        ZlbFpErrores.cfg04_ColumnaMostrar = "Descripcion"

        ' ZlbCajon is the label for Impresora_Cajon. The other three printer labels in this run
        ' are numbered LinkedLabel58, LinkedLabel55 and LinkedLabel52.
        ZlbCajon.Cfg01_ControlEnlace = Impresora_Cajon
        ZlbCajon.cfg02_TablaLectura = "Impresoras"
        ZlbCajon.cfg03_ColumnaLectura = "Codigo"
        ZlbCajon.cfg04_ColumnaMostrar = "Nombre"

        LinkedLabel58.Cfg01_ControlEnlace = Impresora_Informes
        LinkedLabel58.cfg02_TablaLectura = "Impresoras"
        LinkedLabel58.cfg03_ColumnaLectura = "Codigo"
        LinkedLabel58.cfg04_ColumnaMostrar = "Nombre"

        LinkedLabel55.Cfg01_ControlEnlace = Impresora_Display
        LinkedLabel55.cfg02_TablaLectura = "Impresoras"
        LinkedLabel55.cfg03_ColumnaLectura = "Codigo"
        LinkedLabel55.cfg04_ColumnaMostrar = "Nombre"

        LinkedLabel52.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        LinkedLabel52.cfg02_TablaLectura = "Impresoras"
        LinkedLabel52.cfg03_ColumnaLectura = "Codigo"
        LinkedLabel52.cfg04_ColumnaMostrar = "Nombre"

        PerfilBuscarLabel.Cfg01_ControlEnlace = Perfil_Plus
        PerfilBuscarLabel.cfg02_TablaLectura = "Perfiles_Terminal"
        PerfilBuscarLabel.cfg03_ColumnaLectura = "Codigo"
        PerfilBuscarLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' TipoPrecioLabel reads Camareros and shows Nombre, matching the Codigo,Nombre list of
        ' TipoPrecioBuscar for Camarero_Defecto.
        TipoPrecioLabel.Cfg01_ControlEnlace = Camarero_Defecto
        TipoPrecioLabel.cfg02_TablaLectura = "Camareros"
        TipoPrecioLabel.cfg03_ColumnaLectura = "Codigo"
        TipoPrecioLabel.cfg04_ColumnaMostrar = "Nombre"

        RepartidorAssociatedLabel.Cfg01_ControlEnlace = Repartidor_PorDefecto
        RepartidorAssociatedLabel.cfg02_TablaLectura = "Repartidores"
        RepartidorAssociatedLabel.cfg03_ColumnaLectura = "Codigo"
        RepartidorAssociatedLabel.cfg04_ColumnaMostrar = "Nombre"

        ShiftClosingLabel.Cfg01_ControlEnlace = Salon_Defecto
        ShiftClosingLabel.cfg02_TablaLectura = "Salones"
        ShiftClosingLabel.cfg03_ColumnaLectura = "Codigo"
        ShiftClosingLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' RoomsFifthLabel serves Salon_Utilizable1 and RoomsLabel serves Salon_Utilizable5, the
        ' same crossing as the room searches. Each reads Salones by Codigo.
        RoomsFifthLabel.Cfg01_ControlEnlace = Salon_Utilizable1
        RoomsFifthLabel.cfg02_TablaLectura = "Salones"
        RoomsFifthLabel.cfg03_ColumnaLectura = "Codigo"
        RoomsFifthLabel.cfg04_ColumnaMostrar = "Descripcion"

        RoomsFourthLabel.Cfg01_ControlEnlace = Salon_Utilizable2
        RoomsFourthLabel.cfg02_TablaLectura = "Salones"
        RoomsFourthLabel.cfg03_ColumnaLectura = "Codigo"
        RoomsFourthLabel.cfg04_ColumnaMostrar = "Descripcion"

        RoomsThirdLabel.Cfg01_ControlEnlace = Salon_Utilizable3
        RoomsThirdLabel.cfg02_TablaLectura = "Salones"
        RoomsThirdLabel.cfg03_ColumnaLectura = "Codigo"
        RoomsThirdLabel.cfg04_ColumnaMostrar = "Descripcion"

        RoomsExtraLabel.Cfg01_ControlEnlace = Salon_Utilizable4
        RoomsExtraLabel.cfg02_TablaLectura = "Salones"
        RoomsExtraLabel.cfg03_ColumnaLectura = "Codigo"
        RoomsExtraLabel.cfg04_ColumnaMostrar = "Descripcion"

        RoomsLabel.Cfg01_ControlEnlace = Salon_Utilizable5
        RoomsLabel.cfg02_TablaLectura = "Salones"
        RoomsLabel.cfg03_ColumnaLectura = "Codigo"
        RoomsLabel.cfg04_ColumnaMostrar = "Descripcion"

        MultiselectionLabel.Cfg01_ControlEnlace = Perfil_ColoresTPV
        MultiselectionLabel.cfg02_TablaLectura = "ColoresTPV"
        MultiselectionLabel.cfg03_ColumnaLectura = "Codigo"
        MultiselectionLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' DescuentoLabel reads MaxiPantalla_Cabecera for MaxiPantalla_Defecto, the same table as
        ' DescuentoBuscar, not the Camareros table of the editor that DescuentoMto serves.
        DescuentoLabel.Cfg01_ControlEnlace = MaxiPantalla_Defecto
        DescuentoLabel.cfg02_TablaLectura = "MaxiPantalla_Cabecera"
        DescuentoLabel.cfg03_ColumnaLectura = "Codigo"
        DescuentoLabel.cfg04_ColumnaMostrar = "Descripcion"

        GroupingLabel.Cfg01_ControlEnlace = Depar_Defecto_Suplementos
        GroupingLabel.cfg02_TablaLectura = "Departamentos"
        GroupingLabel.cfg03_ColumnaLectura = "Codigo"
        GroupingLabel.cfg04_ColumnaMostrar = "Descripcion"

        PaymentLabel.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        PaymentLabel.cfg02_TablaLectura = "FormasDePago"
        PaymentLabel.cfg03_ColumnaLectura = "Codigo"
        PaymentLabel.cfg04_ColumnaMostrar = "Descripcion"


        SegundaPantallaLabel.Cfg01_ControlEnlace = Codigo_Segunda_Pantalla
        SegundaPantallaLabel.cfg02_TablaLectura = "SegundaPantallaCabecera"
        SegundaPantallaLabel.cfg03_ColumnaLectura = "Codigo"
        SegundaPantallaLabel.cfg04_ColumnaMostrar = "Descripcion"

        PerfilSuTurnoLabel.Cfg01_ControlEnlace = Perfil_SuTurno
        PerfilSuTurnoLabel.cfg02_TablaLectura = "Config_SuTurno"
        ' Perfil here matches the first column of the search above. Every other label in this
        ' method reads by the first column its search lists: Codigo, or Serie for series.
        PerfilSuTurnoLabel.cfg03_ColumnaLectura = "Perfil"
        PerfilSuTurnoLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' botones maestros

        AlmacenSalidaMtoButton.Cfg01_ControlEnlace = Codigo_Local
        ' Maintenance buttons take the form's Type through GetType. A renamed or removed form
        ' class fails to compile here instead of failing when the button is clicked.
        AlmacenSalidaMtoButton.Cfg02_FormMto = GetType(LocalesForm)

        CodigoLocalMtoButton.Cfg01_ControlEnlace = Almacen_Salida
        CodigoLocalMtoButton.Cfg02_FormMto = GetType(WarehouseMaintenanceForm)

        MaintenanceButton01.Cfg01_ControlEnlace = Almacen_Salida_Comandas_Externas
        MaintenanceButton01.Cfg02_FormMto = GetType(WarehouseMaintenanceForm)


        ' DataMtoButton opens TransferReasonForm for Motivo_Regularizacion, the field whose search
        ' and label read MotivosDeTraspaso.
        DataMtoButton.Cfg01_ControlEnlace = Motivo_Regularizacion
        DataMtoButton.Cfg02_FormMto = GetType(TransferReasonForm)


        TerminalComunicacionesEditButton.Cfg01_ControlEnlace = Codigo_Comunicaciones
        TerminalComunicacionesEditButton.Cfg02_FormMto = GetType(ComuConfigForm)

        ComunicacionesEditButton.Cfg01_ControlEnlace = Codigo_TerminalComunicaciones
        ComunicacionesEditButton.Cfg02_FormMto = GetType(ComuConfigTermForm)

        ' Each printer field opens PrinterForm: seventeen buttons differing only in the bound
        ' editor. Adding a printer field means adding a search, a label and one more PrinterForm
        ' button.
        ImpresoraTicketsMtoButton.Cfg01_ControlEnlace = ImpresoraTicketsEditor
        ImpresoraTicketsMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        ComensalesButton.Cfg01_ControlEnlace = ComensalesEditor
        ComensalesButton.Cfg02_FormMto = GetType(PrinterForm)

        FacturasCopiesButton.Cfg01_ControlEnlace = FacturasCopiesEditor
        FacturasCopiesButton.Cfg02_FormMto = GetType(PrinterForm)

        TicketsSecondaryMtoButton.Cfg01_ControlEnlace = ImpresoraComprobanteTicEditor
        TicketsSecondaryMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        AlbaranesSecondButton.Cfg01_ControlEnlace = FacturasPrinterEditor
        AlbaranesSecondButton.Cfg02_FormMto = GetType(PrinterForm)

        ' MaintenanceButton39 serves NumericEditor42, the editor whose search is SearchButton40
        ' and whose label is LinkedLabel41.
        MaintenanceButton39.Cfg01_ControlEnlace = NumericEditor42
        MaintenanceButton39.Cfg02_FormMto = GetType(PrinterForm)

        AlbaranesPrinterButton.Cfg01_ControlEnlace = AlbaranesSecondEditor
        AlbaranesPrinterButton.Cfg02_FormMto = GetType(PrinterForm)

        FastFoodMtoButton.Cfg01_ControlEnlace = FastFoodCodeNumeric
        FastFoodMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        FacturasExtraButton.Cfg01_ControlEnlace = FacturasExtraEditor
        FacturasExtraButton.Cfg02_FormMto = GetType(PrinterForm)

        MenusMtoButton.Cfg01_ControlEnlace = FastFoodNumeric
        MenusMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        VendingEditButton.Cfg01_ControlEnlace = AlbaranesPrinterEditor
        VendingEditButton.Cfg02_FormMto = GetType(PrinterForm)

        SistemaMto.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        SistemaMto.Cfg02_FormMto = GetType(PrinterForm)

        ' ConfigEmailEditButton opens ComuConfigPdfForm for Codigo_Config_Email, the field read
        ' from Config_ComuPDF.
        ConfigEmailEditButton.Cfg01_ControlEnlace = Codigo_Config_Email
        ConfigEmailEditButton.Cfg02_FormMto = GetType(ComuConfigPdfForm)

        ' TemplateMtoButton opens PlantillaTacForm for Codigo_Plantilla_Com. The export template
        ' button follows with no blank line between the two blocks.
        TemplateMtoButton.Cfg01_ControlEnlace = Codigo_Plantilla_Com
        TemplateMtoButton.Cfg02_FormMto = GetType(PlantillaTacForm)
        ExportTemplateMtoButton.Cfg01_ControlEnlace = Codigo_Plantilla_Export_Datos
        ExportTemplateMtoButton.Cfg02_FormMto = GetType(ArticleForm)

        BotonMtoMesas.Cfg01_ControlEnlace = ImpAux_PresupuestosTpv
        BotonMtoMesas.Cfg02_FormMto = GetType(PrinterForm)

        ' All twelve payment fields open FormasDePagoForm: the ten numbered ones,
        ' FormaPago_ParaErrores through MonitorBotonMto, and Forma_Pago_Directo_Tarjeta through
        ' PaymentMtoButton. These buttons keep the crossed numbering, so FormaPago10MtoButton
        ' serves Forma_Pago2.
        FormaPago1MtoButton.Cfg01_ControlEnlace = Forma_Pago1
        FormaPago1MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)
        FormaPago10MtoButton.Cfg01_ControlEnlace = Forma_Pago2
        FormaPago10MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago9MtoButton.Cfg01_ControlEnlace = Forma_Pago3
        FormaPago9MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago8MtoButton.Cfg01_ControlEnlace = Forma_Pago4
        FormaPago8MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago7MtoButton.Cfg01_ControlEnlace = Forma_Pago5
        FormaPago7MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago6MtoButton.Cfg01_ControlEnlace = Forma_Pago6
        FormaPago6MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago5MtoButton.Cfg01_ControlEnlace = Forma_Pago7
        FormaPago5MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago4MtoButton.Cfg01_ControlEnlace = Forma_Pago8
        FormaPago4MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago3MtoButton.Cfg01_ControlEnlace = Forma_Pago9
        FormaPago3MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        FormaPago2MtoButton.Cfg01_ControlEnlace = Forma_Pago10
        FormaPago2MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        MonitorBotonMto.Cfg01_ControlEnlace = FormaPago_ParaErrores
        MonitorBotonMto.Cfg02_FormMto = GetType(FormasDePagoForm)

        MaintenanceButton59.Cfg01_ControlEnlace = Impresora_Cajon
        MaintenanceButton59.Cfg02_FormMto = GetType(PrinterForm)

        MaintenanceButton56.Cfg01_ControlEnlace = Impresora_Informes
        MaintenanceButton56.Cfg02_FormMto = GetType(PrinterForm)

        MaintenanceButton53.Cfg01_ControlEnlace = Impresora_Display
        MaintenanceButton53.Cfg02_FormMto = GetType(PrinterForm)

        MaintenanceButton50.Cfg01_ControlEnlace = Impresora_Pedidos_Almacen
        MaintenanceButton50.Cfg02_FormMto = GetType(PrinterForm)

        ' DescuentoMto is bound to Camarero_Defecto and opens OptionsForm, even though the
        ' Descuento search and label serve MaxiPantalla_Defecto.
        DescuentoMto.Cfg01_ControlEnlace = Camarero_Defecto
        DescuentoMto.Cfg02_FormMto = GetType(OptionsForm)

        ' RepartidorEditButton opens RepartidoresForm for Repartidor_PorDefecto, the field read
        ' from Repartidores by Codigo with Nombre shown.
        RepartidorEditButton.Cfg01_ControlEnlace = Repartidor_PorDefecto
        RepartidorEditButton.Cfg02_FormMto = GetType(RepartidoresForm)

        ShiftClosingButton.Cfg01_ControlEnlace = Salon_Defecto
        ShiftClosingButton.Cfg02_FormMto = GetType(SalonesForm)

        RoomsFifthButton.Cfg01_ControlEnlace = Salon_Utilizable1
        RoomsFifthButton.Cfg02_FormMto = GetType(SalonesForm)

        RoomsFourthButton.Cfg01_ControlEnlace = Salon_Utilizable2
        RoomsFourthButton.Cfg02_FormMto = GetType(SalonesForm)

        RoomsThirdButton.Cfg01_ControlEnlace = Salon_Utilizable3
        RoomsThirdButton.Cfg02_FormMto = GetType(SalonesForm)

        RoomsExtraButton.Cfg01_ControlEnlace = Salon_Utilizable4
        RoomsExtraButton.Cfg02_FormMto = GetType(SalonesForm)

        RoomsButton.Cfg01_ControlEnlace = Salon_Utilizable5
        RoomsButton.Cfg02_FormMto = GetType(SalonesForm)
        'Perfil_ColoresTPV

        MultiselectionButton.Cfg01_ControlEnlace = Perfil_ColoresTPV
        ' MultiselectionButton opens ColorSettingsForm for Perfil_ColoresTPV.
        MultiselectionButton.Cfg02_FormMto = GetType(ColorSettingsForm)

        ' GroupingMtoButton opens DepartmentEditorForm for Depar_Defecto_Suplementos, the field
        ' read from Departamentos.
        GroupingMtoButton.Cfg01_ControlEnlace = Depar_Defecto_Suplementos
        GroupingMtoButton.Cfg02_FormMto = GetType(DepartmentEditorForm)

        ' PaymentMtoButton is the last helper binding. The grid header setup follows and does not
        ' depend on any of the helper properties set above.
        PaymentMtoButton.Cfg01_ControlEnlace = Forma_Pago_Directo_Tarjeta
        PaymentMtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)


        ' Only Descripcion is created here when it is absent. Turno, Tipo_Precio and Hora_Feliz
        ' are indexed by key with no Exists check, so band 0 of PrecioGrid must already carry them
        ' from its data source or layout before this method runs.
        With PrecioGrid.DisplayLayout.Bands(0)
            ' Descripcion may or may not come from the bound source. Adding it only when missing
            ' keeps a single column under that key, and the lines below can then address it either
            ' way.
            If Not .Columns.Exists("Descripcion") Then
                ' A column added by key alone is unbound, so its cells are not filled from the
                ' grid's data source. Only the header position and caption are set for it here.
                .Columns.Add("Descripcion")
            End If
            ' Position is set only after the column is guaranteed to exist. VisiblePosition counts
            ' from zero, so 3 places Descripcion in the fourth header slot.
            .Columns("Descripcion").Header.VisiblePosition = 3
            ' Captions come from Traduc by message number, so the headers follow the interface
            ' language. Changing a number changes the text shown, not which column it labels.
            .Columns("Turno").Header.Caption = Traduc(3755)
            ' Traduc(51) captions Descripcion the same way whether the column came from the data
            ' source or was added just above.
            .Columns("Descripcion").Header.Caption = Traduc(51)

            ' Tipo_Precio and Hora_Feliz get captions only. Their visible positions come from the
            ' data source or layout, and only Descripcion is moved in this method.
            .Columns("Tipo_Precio").Header.Caption = Traduc(3779)
            .Columns("Hora_Feliz").Header.Caption = Traduc(3780)

        End With

    End Sub

#End Region


End Class
