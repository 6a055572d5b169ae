' Connects the lookup helpers of the terminal settings form to the tables they browse and the
' editors they serve, all inside one private routine of this partial class. Most editor fields use
' up to three helpers that share the same Cfg01_ControlEnlace target. The search button gets a
' table, a comma-separated column list and sometimes a WHERE fragment. The label gets a table, a
' key column to match on and a column to show, and the maintenance button gets the Type of the
' form to open. The routine only sets properties, so what the helpers do when clicked or refreshed
' comes from their own classes. It ends by shaping band 0 of the price-type grid: it adds a
' Descripcion column when that column is missing and sets translated header captions.
Imports CapaDatos.DatosProcesos
Imports CapaDatos.Datos
Imports CapaUtil._UtilEntidades.Entidades
Imports CapaRecursos.Recursos
Imports CapaUtil._Util
Imports CapaUtil.Utilidades
Imports CapaUtil
Imports Iconos
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos_Stocks.DatosProcesosStocks
Imports System.Management
Imports Infragistics.Win.UltraWinDataSource
Imports CapaDatos_Gestion.DatosProcesosGestion
Imports System.Drawing.Drawing2D
Imports Infragistics.Win
Imports CapaDatos_Comunicaciones
Imports Infragistics
Imports System.Windows.Forms
Imports CapaUtil.Utilidades.Utilidades
Imports Traducs.Traducs

Partial Public Class TerminalSettingsForm2
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Nothing is queried, opened or shown here; every statement assigns a configuration property.
    ''' The first part goes field by field with search, label and maintenance button together.
    ''' Later, separate blocks set the labels and then the maintenance buttons for the remaining
    ''' editors, so one editor's helpers can sit hundreds of lines apart. Before renaming or
    ''' replacing an editor, search the whole method for its name so that no helper is left pointing
    ''' at the old control.
    ''' </summary>
    Private Sub InitializeLookupConfiguration()
        'Impresora_PresupuestosTpv
        With DiscountSearchButton
            ' DiscountSearchButton, DiscountMaintenanceButton and DiscountLabel are all linked to
            ' ImpAux_PresupuestosTpv. The editor named in Cfg01_ControlEnlace is what groups
            ' helpers into one field, so trace a field by that editor rather than by the helper's
            ' name.
            .Cfg01_ControlEnlace = Me.ImpAux_PresupuestosTpv
            .Cfg02_TablaSQL = "Impresoras"
            ' The column list is one string with names separated by commas and no spaces. Its
            ' first entry, Codigo, is the same column DiscountLabel uses as its read column below.
            ' Keeping those two in step lets the code picked in the search be the code the label
            ' matches on.
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With
        With DiscountMaintenanceButton
            .Cfg01_ControlEnlace = Me.ImpAux_PresupuestosTpv
            ' Cfg02_FormMto receives a Type, not a form instance. GetType is resolved when
            ' compiling, so renaming or removing PrinterForm breaks the build here rather than
            ' surfacing later.
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        With DiscountLabel
            .Cfg01_ControlEnlace = Me.ImpAux_PresupuestosTpv
            ' The label's settings are named cfg02_TablaLectura, cfg03_ColumnaLectura and
            ' cfg04_ColumnaMostrar, separate from the search button's Cfg02_TablaSQL and
            ' Cfg03_ColumnasSQL. Visual Basic ignores case in identifiers, so the lowercase prefix
            ' carries no meaning of its own.
            .cfg02_TablaLectura = "Impresoras"
            ' Read together, these three settings name a lookup of Nombre in Impresoras keyed by
            ' Codigo, against the value held in ImpAux_PresupuestosTpv.
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With


        '**********************************************
        ' REGISTROS TABLA QUE SE INCLUYEN EN OTRA TABLA
        '**********************************************

        'Serie_FacturasCliente
        With CustomerSearchButton
            ' Series lookups use Serie, not Codigo, as their key. Both the search column list and
            ' the label's read column start from Serie, so the two helpers agree on which column
            ' identifies a row.
            .Cfg01_ControlEnlace = Me.SerieFraCliente
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            ' Only rows with Tipo_Documento equal to 3 and Serie_Inactiva compared against the
            ' text 'False' are offered. The fragment has no leading WHERE keyword; it is a bare
            ' condition.
            .Cfg04_WhereSQL = "Tipo_Documento=3 AND Serie_Inactiva = 'False'"
        End With
        With InvoiceLabel
            .Cfg01_ControlEnlace = Me.SerieFraCliente
            ' Labels in this method are given no filter property. Any restriction to active series
            ' of a given type is therefore set only on the search side of the field.
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With CustomerMaintenanceButton
            .Cfg01_ControlEnlace = Me.SerieFraCliente
            ' The maintenance button for this field opens SeriesTpvForm and is linked to
            ' SerieFraCliente, the same editor as the search button and label above.
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        'Serie_AbonosFacturasCliente
        With EleventhSearchButton
            .Cfg01_ControlEnlace = Me.NinthTextEditor
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            ' This filter uses Tipo_Documento=2 where the previous field used 3. A row holds one
            ' integer in that column, so no series can appear in both lists: a row with type 2
            ' passes here and fails there.
            .Cfg04_WhereSQL = "Tipo_Documento=2 AND Serie_Inactiva = 'False'"
        End With
        With EleventhLinkedLabel
            .Cfg01_ControlEnlace = Me.NinthTextEditor
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With EighthMtoButton
            .Cfg01_ControlEnlace = Me.NinthTextEditor
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        'ImpreFacturasCliente
        With InvoiceSearchButton
            ' Three printer searches follow, for DeliveryNoteNumericEditor, FirstNumericEditor and
            ' CustomerNumericEditor. Their maintenance buttons are set a few lines below, but no
            ' label is configured for any of these editors in this method.
            .Cfg01_ControlEnlace = Me.DeliveryNoteNumericEditor
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        With TwelfthSearchButton
            .Cfg01_ControlEnlace = Me.FirstNumericEditor
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        ' The Me. qualifier is optional. ImpreAlbaranesBuscar is a form member like the
        ' unqualified controls, and the prefix does not change which control is configured.
        With Me.ImpreAlbaranesBuscar
            .Cfg01_ControlEnlace = Me.CustomerNumericEditor
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        With InvoiceMaintenanceButton
            .Cfg01_ControlEnlace = Me.DeliveryNoteNumericEditor
            ' These three maintenance buttons repeat the editors of the three searches above in
            ' the same order. Each one pairs with the search that names the same editor, which
            ' places both in one field even though they sit in different blocks.
            .Cfg02_FormMto = GetType(PrinterForm)
        End With
        With NinthMtoButton
            .Cfg01_ControlEnlace = Me.FirstNumericEditor
            .Cfg02_FormMto = GetType(PrinterForm)
        End With
        With TenthMtoButton
            .Cfg01_ControlEnlace = Me.CustomerNumericEditor
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        With Me.CodigoBuscar
            ' Terminal searches list a third column, Codigo_Local, after code and description.
            ' CodigoBuscar, linked to the Codigo editor, gets only a search here. The similarly
            ' named CodigoSearchButton further down is linked to Almacen_Salida instead.
            .Cfg01_ControlEnlace = Me.Codigo
            .Cfg02_TablaSQL = "Terminales"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion,Codigo_Local"
        End With


        With InvitacionesSearchButton
            ' InvitacionesSearchButton is linked to TerminalMasterCaja and browses the same
            ' Terminales table and columns as CodigoBuscar. Its label, InvitacionesLabel, is set
            ' much later in the labels block and shows Descripcion keyed by Codigo. No maintenance
            ' button is configured for this editor here.
            .Cfg01_ControlEnlace = Me.TerminalMasterCaja
            .Cfg02_TablaSQL = "Terminales"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion,Codigo_Local"
        End With


        With AlmacenSalidaSearchButton
            ' AlmacenSalidaSearchButton is linked to Codigo_Local and browses Locales.
            ' CodigoSearchButton below is linked to Almacen_Salida and browses Almacenes. Follow
            ' the linked editor and table, not the button names, when changing either field.
            .Cfg01_ControlEnlace = Me.Codigo_Local
            .Cfg02_TablaSQL = "Locales"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With CodigoSearchButton
            .Cfg01_ControlEnlace = Me.Almacen_Salida
            .Cfg02_TablaSQL = "Almacenes"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With CancellationSearchButton
            ' Almacen_Salida and Almacen_Salida_Comandas_Externas browse the same Almacenes table
            ' with the same column list. They remain independent editors, so each can hold any
            ' warehouse code, including the same one.
            .Cfg01_ControlEnlace = Me.Almacen_Salida_Comandas_Externas
            .Cfg02_TablaSQL = "Almacenes"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        'Regularizaciones
        With RegularizationSearchButton
            ' Reason lookup over MotivosDeTraspaso for Motivo_Regularizacion.
            ' RegularizationAssocLabel and RegularizationMtoButton, configured later, are linked
            ' to the same editor and the same table.
            .Cfg01_ControlEnlace = Me.Motivo_Regularizacion
            .Cfg02_TablaSQL = "MotivosDeTraspaso"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        'CODIGO COMUNICACIONES
        With ComunicacionesSearchButton
            ' Two communications lookups use different tables: ComuConfig for
            ' Codigo_Comunicaciones here, and Config_ComuTerm for Codigo_TerminalComunicaciones
            ' next. Their labels and maintenance forms, set later, name the matching table and
            ' form for each editor.
            .Cfg01_ControlEnlace = Me.Codigo_Comunicaciones
            .Cfg02_TablaSQL = "ComuConfig"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        'CODIGO COMUNICACIONES TERMINAL
        With TerminalComuSearchButton
            .Cfg01_ControlEnlace = Me.Codigo_TerminalComunicaciones
            .Cfg02_TablaSQL = "Config_ComuTerm"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        'COMPROBANTES_TAC_IMPRESORA
        With ConsumicionSearchButton
            ' ConsumicionNumeric appears here without Me. and in the label and button blocks with
            ' Me.; both forms refer to the same form member.
            .Cfg01_ControlEnlace = ConsumicionNumeric
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With
        With ConsumicionLabel
            .Cfg01_ControlEnlace = Me.ConsumicionNumeric
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With
        With ConsumicionMtoButton
            .Cfg01_ControlEnlace = Me.ConsumicionNumeric
            .Cfg02_FormMto = GetType(PrinterForm)
        End With


        'SERIE_ALBARAN_TPV_TICKET
        With SearchButton1
            ' TextEditor1 and TextEditor2 use the identical filter, Tipo_Documento=0 with active
            ' series only. Both lists offer the same rows, and nothing in this method prevents the
            ' two editors from holding the same series code.
            .Cfg01_ControlEnlace = Me.TextEditor1
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        End With
        With AssociatedLabel1
            .Cfg01_ControlEnlace = Me.TextEditor1
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With MtoButton1
            .Cfg01_ControlEnlace = Me.TextEditor1
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With


        'SERIE_RECIBO_TPV_TICKET
        With SearchButton2
            .Cfg01_ControlEnlace = Me.TextEditor2
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        End With
        With AssociatedLabel2
            .Cfg01_ControlEnlace = Me.TextEditor2
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With MtoButton2
            .Cfg01_ControlEnlace = Me.TextEditor2
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With


        'SERIE_RECTIFICATIVA
        With SearchButton3
            .Cfg01_ControlEnlace = Me.TextEditor3
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            ' Tipo_Documento=1 is used by this editor alone among the series lookups in this
            ' method. The other filters use 0, 2, 3, 4, 5 and 7, alone or paired.
            .Cfg04_WhereSQL = "Tipo_Documento=1 AND Serie_Inactiva = 'False'"
        End With
        With LblSerieRectificativa
            .Cfg01_ControlEnlace = Me.TextEditor3
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With MtoButton3
            .Cfg01_ControlEnlace = Me.TextEditor3
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With


        'SERIE_TICKET_CERO_TPV_TICKET
        With ThirdSearchButton
            .Cfg01_ControlEnlace = Me.FourthTextEditor
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            ' The parentheses decide the result. SQL binds AND tighter than OR, so without them a
            ' type-0 row would pass even when inactive. As written, a row with type 4 and
            ' Serie_Inactiva 'True' is rejected, and a row with type 0 and 'False' is accepted.
            .Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        End With
        With FourthLinkedLabel
            .Cfg01_ControlEnlace = Me.FourthTextEditor
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With ThirdMtoButton
            .Cfg01_ControlEnlace = Me.FourthTextEditor
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        With SecondSearchButton
            ' The same filter string and helper layout is repeated for ten editors in all:
            ' FourthTextEditor, ThirdTextEditor, SecondTextEditor, FirstTextEditor and TextEditor9
            ' down to TextEditor4. The string is written out in each copy rather than shared, so a
            ' change to the admitted types has to be made ten times.
            .Cfg01_ControlEnlace = Me.ThirdTextEditor
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        End With
        With ThirdLinkedLabel
            .Cfg01_ControlEnlace = Me.ThirdTextEditor
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With SecondMtoButton
            .Cfg01_ControlEnlace = Me.ThirdTextEditor
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        With FirstSearchButton
            ' The helper numbering does not follow the editors. FirstSearchButton,
            ' SecondLinkedLabel and FirstMtoButton serve SecondTextEditor. FirstTextEditor is
            ' served by SearchButton14, FirstLinkedLabel and MtoButton14.
            .Cfg01_ControlEnlace = Me.SecondTextEditor
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        End With
        With SecondLinkedLabel
            .Cfg01_ControlEnlace = Me.SecondTextEditor
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With FirstMtoButton
            .Cfg01_ControlEnlace = Me.SecondTextEditor
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        With SearchButton14
            .Cfg01_ControlEnlace = Me.FirstTextEditor
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        End With
        With FirstLinkedLabel
            .Cfg01_ControlEnlace = Me.FirstTextEditor
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With MtoButton14
            .Cfg01_ControlEnlace = Me.FirstTextEditor
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        With SearchButton13
            ' From here the numbered helpers step down together with the editors. SearchButton13,
            ' AssociatedLabel13 and MtoButton13 serve TextEditor9, through to SearchButton8,
            ' AssociatedLabel8 and MtoButton8 for TextEditor4. The helper suffix is the editor
            ' number plus four, for example 11 for TextEditor7.
            .Cfg01_ControlEnlace = Me.TextEditor9
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        End With
        With AssociatedLabel13
            .Cfg01_ControlEnlace = Me.TextEditor9
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With MtoButton13
            .Cfg01_ControlEnlace = Me.TextEditor9
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        With SearchButton12
            .Cfg01_ControlEnlace = Me.TextEditor8
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        End With
        With AssociatedLabel12
            .Cfg01_ControlEnlace = Me.TextEditor8
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With MtoButton12
            .Cfg01_ControlEnlace = Me.TextEditor8
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        With SearchButton11
            .Cfg01_ControlEnlace = Me.TextEditor7
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        End With
        With AssociatedLabel11
            .Cfg01_ControlEnlace = Me.TextEditor7
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With MtoButton11
            .Cfg01_ControlEnlace = Me.TextEditor7
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        With SearchButton10
            .Cfg01_ControlEnlace = Me.TextEditor6
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        End With
        With AssociatedLabel10
            .Cfg01_ControlEnlace = Me.TextEditor6
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With MtoButton10
            .Cfg01_ControlEnlace = Me.TextEditor6
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        With SearchButton9
            .Cfg01_ControlEnlace = Me.TextEditor5
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        End With
        With AssociatedLabel9
            .Cfg01_ControlEnlace = Me.TextEditor5
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With MtoButton9
            .Cfg01_ControlEnlace = Me.TextEditor5
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        With SearchButton8
            .Cfg01_ControlEnlace = Me.TextEditor4
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=4) AND (Serie_Inactiva = 'False')"
        End With
        With AssociatedLabel8
            .Cfg01_ControlEnlace = Me.TextEditor4
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With MtoButton8
            .Cfg01_ControlEnlace = Me.TextEditor4
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With


        'SERIE_TICKET_NEGATIVO
        With SixthSearchButton
            .Cfg01_ControlEnlace = Me.FifthTextEditor
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            ' This editor admits types 0 or 5 rather than 0 or 4. It shares the type-0 series with
            ' the ten editors above but not their type-4 ones. The OR is parenthesised for the
            ' same precedence reason as before.
            .Cfg04_WhereSQL = "(Tipo_Documento=0 OR Tipo_Documento=5) AND (Serie_Inactiva = 'False')"
        End With
        With SeventhLinkedLabel
            .Cfg01_ControlEnlace = Me.FifthTextEditor
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With SerieTicketCeroMto
            ' FifthTextEditor's maintenance button is SerieTicketCeroMto, and the next trio ends
            ' with SerieRegaloMto. The names mix field-based and ordinal styles, so pair helpers
            ' by linked editor.
            .Cfg01_ControlEnlace = Me.FifthTextEditor
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        With FourthSearchButton
            .Cfg01_ControlEnlace = Me.SerieRegalo
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            ' SerieRegalo and the four series editors after it (SerieAbonosIvaIncluido,
            ' SixthTextEditor, EighthTextEditor and SeventhTextEditor) all use Tipo_Documento=0
            ' with active series only. Their filters need no parentheses because only one type
            ' comparison is joined by AND.
            .Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        End With
        With FifthLinkedLabel
            .Cfg01_ControlEnlace = Me.SerieRegalo
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With SerieRegaloMto
            .Cfg01_ControlEnlace = Me.SerieRegalo
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With


        'SERIE_ABONOS_IVA_INCLUIDO
        With FifthSearchButton
            .Cfg01_ControlEnlace = Me.SerieAbonosIvaIncluido
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        End With
        With SixthLinkedLabel
            .Cfg01_ControlEnlace = Me.SerieAbonosIvaIncluido
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With SerieAbonosIvaIncluidoMto
            .Cfg01_ControlEnlace = Me.SerieAbonosIvaIncluido
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        'SERIE_ABONOS_IVA_ANYADIDO
        With SeventhSearchButton
            ' SeventhSearchButton and EighthLinkedLabel serve SixthTextEditor, again one step off
            ' the editor's ordinal.
            .Cfg01_ControlEnlace = Me.SixthTextEditor
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        End With
        With EighthLinkedLabel
            .Cfg01_ControlEnlace = Me.SixthTextEditor
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With SerieAbonosIvaAnyadidoMto
            .Cfg01_ControlEnlace = Me.SixthTextEditor
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        'SERIE_NUEVO_CLIENTE_IVA_INCLUIDO
        With NinthSearchButton
            ' NinthSearchButton is linked to EighthTextEditor and EighthSearchButton to
            ' SeventhTextEditor. The maintenance buttons are named after the field rather than
            ' numbered, so the linked editor is the reliable key when pairing them.
            .Cfg01_ControlEnlace = Me.EighthTextEditor
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        End With
        With TenthLinkedLabel
            .Cfg01_ControlEnlace = Me.EighthTextEditor
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With SerieNuevoClienteIvaIncluidoMto
            .Cfg01_ControlEnlace = Me.EighthTextEditor
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        'SERIE_NUEVO_CLIENTE_IVA_ANYADIDO
        With EighthSearchButton
            .Cfg01_ControlEnlace = Me.SeventhTextEditor
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"
        End With
        With NinthLinkedLabel
            .Cfg01_ControlEnlace = Me.SeventhTextEditor
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With SerieNuevoClienteIvaAnyadidoMto
            .Cfg01_ControlEnlace = Me.SeventhTextEditor
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With


        'SERIE_DEVOLUCIONES_MERCADERIA
        With WaiterSearchButton
            ' Tipo_Documento=7 is used by this editor alone. WaiterSearchButton, WaiterLabel and
            ' TableMaintenanceButton are all linked to TicketTextEditor and the SeriesTpv table,
            ' so go by those settings rather than the control names.
            .Cfg01_ControlEnlace = Me.TicketTextEditor
            .Cfg02_TablaSQL = "SeriesTpv"
            .Cfg03_ColumnasSQL = "Serie,Descripcion"
            .Cfg04_WhereSQL = "Tipo_Documento=7 AND Serie_Inactiva = 'False'"
        End With
        With WaiterLabel
            .Cfg01_ControlEnlace = Me.TicketTextEditor
            .cfg02_TablaLectura = "SeriesTpv"
            .cfg03_ColumnaLectura = "Serie"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With
        With TableMaintenanceButton
            .Cfg01_ControlEnlace = Me.TicketTextEditor
            .Cfg02_FormMto = GetType(SeriesTpvForm)
        End With

        'Impresora_ComandasRapidas
        With ImpresoraTicketsSearchButton
            ' Six printer searches follow. Their labels and maintenance buttons appear later in
            ' the method in the same editor order: ImpresoraTicketsEditor,
            ' VendingSecondNumericEditor, ImpresoraComprobanteTicEditor, BarDesignSecondNumeric,
            ' VendingCierreNumericEditor and BarDesignNumericEditor.
            .Cfg01_ControlEnlace = Me.ImpresoraTicketsEditor
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        With VendingSecondSearchButton
            .Cfg01_ControlEnlace = Me.VendingSecondNumericEditor
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        With ComprobanteSearchButton
            .Cfg01_ControlEnlace = Me.ImpresoraComprobanteTicEditor
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        With BarDesignSearchButton
            ' BarDesignSearchButton serves BarDesignSecondNumeric, while PrinterSearchButton below
            ' serves BarDesignNumericEditor. The two editors are separate fields despite their
            ' close names.
            .Cfg01_ControlEnlace = Me.BarDesignSecondNumeric
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        With VendingCierreSearchButton
            .Cfg01_ControlEnlace = Me.VendingCierreNumericEditor
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        With PrinterSearchButton
            .Cfg01_ControlEnlace = Me.BarDesignNumericEditor
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        'IMPRESORA_COMPROBANTE_TIC_APARC
        With QuantitySearchButton
            ' Printer lookup for Impresora_Comprobante_Tic_Aparc. Its label is
            ' QuantityAssociatedLabel and its maintenance button is QuantityMaintenanceButton,
            ' both configured further down on the same editor.
            .Cfg01_ControlEnlace = Me.Impresora_Comprobante_Tic_Aparc
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        'Codigo_Config_Email
        With EmailSearchButton
            .Cfg01_ControlEnlace = Me.Codigo_Config_Email
            ' Config_ComuPDF is browsed by code and description for Codigo_Config_Email.
            ' ZlbConfigEmail reads the same table later, and EmailMtoButton opens
            ' ComuConfigPdfForm.
            .Cfg02_TablaSQL = "Config_ComuPDF"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        'Codigo_Plantilla_Com
        With TemplateSearchButton
            .Cfg01_ControlEnlace = Me.Codigo_Plantilla_Com
            ' PlantillaTAC and Config_Export are separate tables for separate editors. The
            ' maintenance form types set later are PlantillaTacForm for Codigo_Plantilla_Com and
            ' ArticleForm for Codigo_Plantilla_Export_Datos.
            .Cfg02_TablaSQL = "PlantillaTAC"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        'Codigo_Plantilla_Export_Datos
        With ExportTemplateSearchButton
            .Cfg01_ControlEnlace = Me.Codigo_Plantilla_Export_Datos
            .Cfg02_TablaSQL = "Config_Export"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With FormaPago1SearchButton
            ' Ten payment-method editors, Forma_Pago1 to Forma_Pago10, browse FormasDePago. Button
            ' 1 serves editor 1, and from there the numbers run in reverse: button n serves editor
            ' 12 − n, so FormaPago10SearchButton serves Forma_Pago2 and FormaPago2SearchButton
            ' serves Forma_Pago10. The labels and maintenance buttons later follow the same
            ' scheme.
            .Cfg01_ControlEnlace = Me.Forma_Pago1
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With FormaPago10SearchButton
            .Cfg01_ControlEnlace = Me.Forma_Pago2
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With FormaPago9SearchButton
            .Cfg01_ControlEnlace = Me.Forma_Pago3
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With FormaPago8SearchButton
            .Cfg01_ControlEnlace = Me.Forma_Pago4
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With FormaPago7SearchButton
            .Cfg01_ControlEnlace = Me.Forma_Pago5
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With FormaPago6SearchButton
            .Cfg01_ControlEnlace = Me.Forma_Pago6
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With FormaPago5SearchButton
            .Cfg01_ControlEnlace = Me.Forma_Pago7
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With FormaPago4SearchButton
            .Cfg01_ControlEnlace = Me.Forma_Pago8
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With FormaPago3SearchButton
            .Cfg01_ControlEnlace = Me.Forma_Pago9
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With FormaPago2SearchButton
            .Cfg01_ControlEnlace = Me.Forma_Pago10
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With TenthSearchButton
            ' TenthSearchButton serves FormaPago_ParaErrores, an eleventh editor on the same
            ' FormasDePago table. Its label is ZlbFpErrores and its maintenance button is
            ' SeventhMtoButton.
            .Cfg01_ControlEnlace = Me.FormaPago_ParaErrores
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        'Impresora_Cajon
        With SearchButton7
            ' Four more printer editors follow: Impresora_Cajon, Impresora_Informes,
            ' Impresora_Display and Impresora_Pedidos_Almacen, served by SearchButton7 down to
            ' SearchButton4. Their labels are ZlbCajon and AssociatedLabel6 to 4, and their
            ' maintenance buttons are MtoButton7 to 4, in the same order.
            .Cfg01_ControlEnlace = Me.Impresora_Cajon
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        With SearchButton6
            .Cfg01_ControlEnlace = Me.Impresora_Informes
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        With SearchButton5
            .Cfg01_ControlEnlace = Me.Impresora_Display
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        With SearchButton4
            .Cfg01_ControlEnlace = Me.Impresora_Pedidos_Almacen
            .Cfg02_TablaSQL = "Impresoras"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        'PERFILES DE TPV
        With Me.PerfilBuscar
            ' Terminal profile lookup over Perfiles_Terminal for Perfil_Plus. PerfilLabel is set
            ' later on the same key, and no maintenance button is configured for this editor here.
            .Cfg01_ControlEnlace = Me.Perfil_Plus
            .Cfg02_TablaSQL = "Perfiles_Terminal"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With PriceTypeSearchButton
            ' Camarero_Defecto browses Camareros with Nombre as its second column, so its label
            ' later displays Nombre, not Descripcion. Its maintenance button is
            ' DefaultWaiterMaintenanceButton with OptionsForm.
            .Cfg01_ControlEnlace = Me.Camarero_Defecto
            .Cfg02_TablaSQL = "Camareros"
            .Cfg03_ColumnasSQL = "Codigo,Nombre"
        End With

        With SecondarySearchButton
            ' SecondarySearchButton serves Salon_Defecto. The five Salon_Utilizable editors use
            ' ordinal names in reverse: SalonQuinary for editor 1, then Quaternary, Tertiary and
            ' Secondary, down to the plain SalonSearchButton for editor 5. The labels and
            ' maintenance buttons later use the same naming.
            .Cfg01_ControlEnlace = Me.Salon_Defecto
            .Cfg02_TablaSQL = "Salones"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With
        With SalonQuinarySearchButton
            .Cfg01_ControlEnlace = Me.Salon_Utilizable1
            .Cfg02_TablaSQL = "Salones"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With
        With SalonQuaternarySearchButton
            .Cfg01_ControlEnlace = Me.Salon_Utilizable2
            .Cfg02_TablaSQL = "Salones"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With
        With SalonTertiarySearchButton
            .Cfg01_ControlEnlace = Me.Salon_Utilizable3
            .Cfg02_TablaSQL = "Salones"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With
        With SalonSecondarySearchButton
            .Cfg01_ControlEnlace = Me.Salon_Utilizable4
            .Cfg02_TablaSQL = "Salones"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With
        With SalonSearchButton
            .Cfg01_ControlEnlace = Me.Salon_Utilizable5
            .Cfg02_TablaSQL = "Salones"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With
        With ProfileSearchButton
            .Cfg01_ControlEnlace = Me.Perfil_ColoresTPV
            ' ColoresTPV lookup for Perfil_ColoresTPV. ProfileLabel reads the same table, and
            ' ProfileButton opens ColorSettingsForm.
            .Cfg02_TablaSQL = "ColoresTPV"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With DefaultWaiterSearchButton
            ' DefaultWaiterSearchButton is linked to MaxiPantalla_Defecto and browses
            ' MaxiPantalla_Cabecera. DefaultWaiterAssociatedLabel later reads that same table, and
            ' no maintenance button is set for this editor.
            .Cfg01_ControlEnlace = Me.MaxiPantalla_Defecto
            .Cfg02_TablaSQL = "MaxiPantalla_Cabecera"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        'Depar_Defecto_Suplementos
        With GroupingSearchButton
            ' Lookup over Departamentos for Depar_Defecto_Suplementos. GroupingLabel and
            ' GroupingMtoButton, with DepartmentEditorForm, complete the field further down.
            .Cfg01_ControlEnlace = Me.Depar_Defecto_Suplementos
            .Cfg02_TablaSQL = "Departamentos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        'VENTA_DIRECTA_PAGO_TARJETA
        With PriceSearchButton
            ' Forma_Pago_Directo_Tarjeta is one more FormasDePago editor, separate from the
            ' numbered ones. It is served by PriceSearchButton, PriceLabel and PriceMtoButton.
            .Cfg01_ControlEnlace = Me.Forma_Pago_Directo_Tarjeta
            .Cfg02_TablaSQL = "FormasDePago"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With Me.SegundaPantallaBuscar
            ' SegundaPantallaCabecera lookup for Codigo_Segunda_Pantalla. SecondScreenLabel is its
            ' label, and no maintenance button is configured for it in this method.
            .Cfg01_ControlEnlace = Me.Codigo_Segunda_Pantalla
            .Cfg02_TablaSQL = "SegundaPantallaCabecera"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With ProfileSearchButtonSecond
            .Cfg01_ControlEnlace = Me.Perfil_SuTurno
            .Cfg02_TablaSQL = "Config_SuTurno"
            ' Config_SuTurno is keyed by Perfil rather than Codigo. The column list starts with
            ' Perfil, and ProfileSecondaryLabel later reads on Perfil, so search and label match
            ' on the same column. No maintenance button is configured for Perfil_SuTurno here.
            .Cfg03_ColumnasSQL = "Perfil,Descripcion"
        End With

        With InvitacionesLabel
            ' The labels block begins here. Labels are paired with the searches above through
            ' Cfg01_ControlEnlace, not by their position in the method, so moving a block does not
            ' change which editor a label follows.
            .Cfg01_ControlEnlace = Me.TerminalMasterCaja
            .cfg02_TablaLectura = "Terminales"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With


        With AlmacenSalidaLabel
            ' AlmacenSalidaLabel reads Locales for Codigo_Local, matching
            ' AlmacenSalidaSearchButton above.
            .Cfg01_ControlEnlace = Me.Codigo_Local
            .cfg02_TablaLectura = "Locales"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With CodigoLabel
            .Cfg01_ControlEnlace = Me.Almacen_Salida
            .cfg02_TablaLectura = "Almacenes"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With CancellationLabel
            .Cfg01_ControlEnlace = Me.Almacen_Salida_Comandas_Externas
            .cfg02_TablaLectura = "Almacenes"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        'REGULARIZACIONES
        With RegularizationAssocLabel
            .Cfg01_ControlEnlace = Me.Motivo_Regularizacion
            .cfg02_TablaLectura = "MotivosDeTraspaso"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With ComunicacionesLabel
            .Cfg01_ControlEnlace = Me.Codigo_Comunicaciones
            .cfg02_TablaLectura = "ComuConfig"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With zlbl_ComuTerm
            ' zlbl_ComuTerm names Config_ComuTerm, the same table as TerminalComuSearchButton.
            ' Both describe codes held in Codigo_TerminalComunicaciones.
            .Cfg01_ControlEnlace = Me.Codigo_TerminalComunicaciones
            .cfg02_TablaLectura = "Config_ComuTerm"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With ImpresoraTicketsLabel
            .Cfg01_ControlEnlace = Me.ImpresoraTicketsEditor
            ' Printer labels display Nombre, matching the Codigo,Nombre column list of the printer
            ' searches. Most other tables here display Descripcion instead.
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        With VendingSecondLabel
            .Cfg01_ControlEnlace = Me.VendingSecondNumericEditor
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        With ComprobanteLabel
            .Cfg01_ControlEnlace = Me.ImpresoraComprobanteTicEditor
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        With BarDesignLabel
            .Cfg01_ControlEnlace = Me.BarDesignSecondNumeric
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        With VendingCierreLabel
            .Cfg01_ControlEnlace = Me.VendingCierreNumericEditor
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        With PrinterLabel
            .Cfg01_ControlEnlace = Me.BarDesignNumericEditor
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        'IMPRESORA_COMPROBANTE_TIC_APARC
        With QuantityAssociatedLabel
            ' Label for Impresora_Comprobante_Tic_Aparc, keyed and displayed exactly like the
            ' other printer labels.
            .Cfg01_ControlEnlace = Me.Impresora_Comprobante_Tic_Aparc
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        'Codigo_Config_Email
        With ZlbConfigEmail
            .Cfg01_ControlEnlace = Me.Codigo_Config_Email
            .cfg02_TablaLectura = "Config_ComuPDF"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        'Codigo_Plantilla_Com
        With TemplateLabel
            .Cfg01_ControlEnlace = Me.Codigo_Plantilla_Com
            .cfg02_TablaLectura = "PlantillaTAC"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        'Codigo_Plantilla_Export_Datos
        With ExportTemplateLabel
            .Cfg01_ControlEnlace = Me.Codigo_Plantilla_Export_Datos
            .cfg02_TablaLectura = "Config_Export"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With FormaPago1Label
            ' FormaPago1Label serves Forma_Pago1. The labels from FormaPago10Label down to
            ' FormaPago2Label serve Forma_Pago2 up to Forma_Pago10, with the same 12 − n mapping
            ' as the searches.
            .Cfg01_ControlEnlace = Me.Forma_Pago1
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With FormaPago10Label
            .Cfg01_ControlEnlace = Me.Forma_Pago2
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With FormaPago9Label
            .Cfg01_ControlEnlace = Me.Forma_Pago3
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With FormaPago8Label
            .Cfg01_ControlEnlace = Me.Forma_Pago4
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With FormaPago7Label
            .Cfg01_ControlEnlace = Me.Forma_Pago5
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With FormaPago6Label
            .Cfg01_ControlEnlace = Me.Forma_Pago6
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With FormaPago5Label
            .Cfg01_ControlEnlace = Me.Forma_Pago7
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With FormaPago4Label
            .Cfg01_ControlEnlace = Me.Forma_Pago8
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With FormaPago3Label
            .Cfg01_ControlEnlace = Me.Forma_Pago9
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With FormaPago2Label
            .Cfg01_ControlEnlace = Me.Forma_Pago10
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        'Codigo_Forma_Pago_ParaErrores
        With ZlbFpErrores
            .Cfg01_ControlEnlace = Me.FormaPago_ParaErrores
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        'Impresoras
        With ZlbCajon
            ' ZlbCajon is the label for Impresora_Cajon. The AssociatedLabel6, 5 and 4 blocks that
            ' follow serve Impresora_Informes, Impresora_Display and Impresora_Pedidos_Almacen.
            .Cfg01_ControlEnlace = Me.Impresora_Cajon
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        With AssociatedLabel6
            .Cfg01_ControlEnlace = Me.Impresora_Informes
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        With AssociatedLabel5
            .Cfg01_ControlEnlace = Me.Impresora_Display
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        With AssociatedLabel4
            .Cfg01_ControlEnlace = Me.Impresora_Pedidos_Almacen
            .cfg02_TablaLectura = "Impresoras"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        'PERFILES DE TPV
        With PerfilLabel
            .Cfg01_ControlEnlace = Me.Perfil_Plus
            .cfg02_TablaLectura = "Perfiles_Terminal"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With PriceTypeAssociatedLabel
            ' Camarero_Defecto's label matches on Codigo and shows Nombre, consistent with its
            ' Codigo,Nombre search list.
            .Cfg01_ControlEnlace = Me.Camarero_Defecto
            .cfg02_TablaLectura = "Camareros"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Nombre"
        End With

        With SalonQuinaryLabel
            ' The Salon_Utilizable labels follow the reverse ordinal naming of their searches:
            ' SalonQuinaryLabel for editor 1 down to SalonLabel for editor 5.
            .Cfg01_ControlEnlace = Me.Salon_Utilizable1
            .cfg02_TablaLectura = "Salones"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With SalonQuaternaryLabel
            .Cfg01_ControlEnlace = Me.Salon_Utilizable2
            .cfg02_TablaLectura = "Salones"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With SalonTertiaryLabel
            .Cfg01_ControlEnlace = Me.Salon_Utilizable3
            .cfg02_TablaLectura = "Salones"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With SalonSecondaryLabel
            .Cfg01_ControlEnlace = Me.Salon_Utilizable4
            .cfg02_TablaLectura = "Salones"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With SalonLabel
            .Cfg01_ControlEnlace = Me.Salon_Utilizable5
            .cfg02_TablaLectura = "Salones"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With ProfileLabel
            .Cfg01_ControlEnlace = Me.Perfil_ColoresTPV
            .cfg02_TablaLectura = "ColoresTPV"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With SecondaryLabel
            ' SecondaryLabel is Salon_Defecto's label, configured after the five Salon_Utilizable
            ' labels rather than before them.
            .Cfg01_ControlEnlace = Me.Salon_Defecto
            .cfg02_TablaLectura = "Salones"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With DefaultWaiterAssociatedLabel
            .Cfg01_ControlEnlace = Me.MaxiPantalla_Defecto
            .cfg02_TablaLectura = "MaxiPantalla_Cabecera"
            ' DefaultWaiterAssociatedLabel reads MaxiPantalla_Cabecera for MaxiPantalla_Defecto,
            ' the same table as DefaultWaiterSearchButton.
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        'DEPARTAMENTO_SUPLEMENTOS
        With GroupingLabel
            .Cfg01_ControlEnlace = Me.Depar_Defecto_Suplementos
            .cfg02_TablaLectura = "Departamentos"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        'VENTA_DIRECTA_PAGO_TARJETA
        With PriceLabel
            .Cfg01_ControlEnlace = Me.Forma_Pago_Directo_Tarjeta
            .cfg02_TablaLectura = "FormasDePago"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With SecondScreenLabel
            .Cfg01_ControlEnlace = Me.Codigo_Segunda_Pantalla
            .cfg02_TablaLectura = "SegundaPantallaCabecera"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With ProfileSecondaryLabel
            ' The read column here is Perfil, the one label in this method not keyed on Codigo or
            ' Serie. This matches Config_SuTurno's search list.
            .Cfg01_ControlEnlace = Me.Perfil_SuTurno
            .cfg02_TablaLectura = "Config_SuTurno"
            .cfg03_ColumnaLectura = "Perfil"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With AlmacenSalidaMtoButton
            ' The maintenance buttons block begins here. Each button receives only an editor and a
            ' form Type, with no table name, so which table the opened form edits comes from the
            ' form class chosen, not from these settings.
            .Cfg01_ControlEnlace = Me.Codigo_Local
            ' Codigo_Local's maintenance form is LocalesForm, alongside the Locales table its
            ' search browses.
            .Cfg02_FormMto = GetType(LocalesForm)
        End With

        With CodigoMtoButton
            .Cfg01_ControlEnlace = Me.Almacen_Salida
            ' Almacen_Salida and Almacen_Salida_Comandas_Externas both open
            ' WarehouseMaintenanceForm, as both browse Almacenes.
            .Cfg02_FormMto = GetType(WarehouseMaintenanceForm)
        End With

        With CancellationButton
            .Cfg01_ControlEnlace = Me.Almacen_Salida_Comandas_Externas
            .Cfg02_FormMto = GetType(WarehouseMaintenanceForm)
        End With

        'Motivo_Regularizacion
        With RegularizationMtoButton
            .Cfg01_ControlEnlace = Me.Motivo_Regularizacion
            .Cfg02_FormMto = GetType(TransferReasonForm)
        End With

        With ComunicacionesMtoButton
            .Cfg01_ControlEnlace = Me.Codigo_Comunicaciones
            ' The two communications editors open different forms: ComuConfigForm for
            ' Codigo_Comunicaciones and ComuConfigTermForm for Codigo_TerminalComunicaciones, in
            ' step with their separate tables.
            .Cfg02_FormMto = GetType(ComuConfigForm)
        End With

        With TerminalComuMtoButton
            .Cfg01_ControlEnlace = Me.Codigo_TerminalComunicaciones
            .Cfg02_FormMto = GetType(ComuConfigTermForm)
        End With

        With ImpresoraTicketsMtoButton
            ' The six printer maintenance buttons follow the same editor order as their searches
            ' and labels, and all open PrinterForm.
            .Cfg01_ControlEnlace = Me.ImpresoraTicketsEditor
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        With VendingSecondButton
            .Cfg01_ControlEnlace = Me.VendingSecondNumericEditor
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        With ComprobanteMtoButton
            .Cfg01_ControlEnlace = Me.ImpresoraComprobanteTicEditor
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        With BarDesignButton
            .Cfg01_ControlEnlace = Me.BarDesignSecondNumeric
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        With VendingCierreButton
            .Cfg01_ControlEnlace = Me.VendingCierreNumericEditor
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        With PrinterMtoButton
            .Cfg01_ControlEnlace = Me.BarDesignNumericEditor
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        'IMPRESORA_COMPROBANTE_TIC_APARC
        With QuantityMaintenanceButton
            .Cfg01_ControlEnlace = Me.Impresora_Comprobante_Tic_Aparc
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        'Codigo_Config_Email
        With EmailMtoButton
            .Cfg01_ControlEnlace = Me.Codigo_Config_Email
            .Cfg02_FormMto = GetType(ComuConfigPdfForm)
        End With

        'Codigo_Plantilla_Com
        With TemplateMtoButton
            .Cfg01_ControlEnlace = Me.Codigo_Plantilla_Com
            .Cfg02_FormMto = GetType(PlantillaTacForm)
        End With

        'Codigo_Plantilla_Export_Datos
        With ExportTemplateMtoButton
            .Cfg01_ControlEnlace = Me.Codigo_Plantilla_Export_Datos
            .Cfg02_FormMto = GetType(ArticleForm)
        End With

        With FormaPago1MtoButton
            ' The FormasDePago maintenance buttons follow the same 12 − n numbering as the
            ' searches and labels, and all open FormasDePagoForm. The last of them,
            ' SeventhMtoButton, serves FormaPago_ParaErrores.
            .Cfg01_ControlEnlace = Me.Forma_Pago1
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With

        With FormaPago10MtoButton
            .Cfg01_ControlEnlace = Me.Forma_Pago2
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With

        With FormaPago9MtoButton
            .Cfg01_ControlEnlace = Me.Forma_Pago3
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With

        With FormaPago8MtoButton
            .Cfg01_ControlEnlace = Me.Forma_Pago4
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With

        With FormaPago7MtoButton
            .Cfg01_ControlEnlace = Me.Forma_Pago5
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With

        With FormaPago6MtoButton
            .Cfg01_ControlEnlace = Me.Forma_Pago6
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With

        With FormaPago5MtoButton
            .Cfg01_ControlEnlace = Me.Forma_Pago7
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With

        With FormaPago4MtoButton
            .Cfg01_ControlEnlace = Me.Forma_Pago8
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With

        With FormaPago3MtoButton
            .Cfg01_ControlEnlace = Me.Forma_Pago9
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With

        With FormaPago2MtoButton
            .Cfg01_ControlEnlace = Me.Forma_Pago10
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With

        With SeventhMtoButton
            .Cfg01_ControlEnlace = Me.FormaPago_ParaErrores
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With

        With MtoButton7
            ' MtoButton7 to MtoButton4 serve the four printer editors in the order
            ' Impresora_Cajon, Impresora_Informes, Impresora_Display and
            ' Impresora_Pedidos_Almacen.
            .Cfg01_ControlEnlace = Me.Impresora_Cajon
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        With MtoButton6
            .Cfg01_ControlEnlace = Me.Impresora_Informes
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        With MtoButton5
            .Cfg01_ControlEnlace = Me.Impresora_Display
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        With MtoButton4
            .Cfg01_ControlEnlace = Me.Impresora_Pedidos_Almacen
            .Cfg02_FormMto = GetType(PrinterForm)
        End With

        With DefaultWaiterMaintenanceButton
            .Cfg01_ControlEnlace = Me.Camarero_Defecto
            .Cfg02_FormMto = GetType(OptionsForm)
        End With

        With SecondaryButton
            .Cfg01_ControlEnlace = Me.Salon_Defecto
            ' Salon_Defecto and the five Salon_Utilizable editors all open SalonesForm, and the
            ' buttons keep the reverse ordinal naming used by their searches.
            .Cfg02_FormMto = GetType(SalonesForm)
        End With

        With SalonQuinaryButton
            .Cfg01_ControlEnlace = Me.Salon_Utilizable1
            .Cfg02_FormMto = GetType(SalonesForm)
        End With

        With SalonQuaternaryButton
            .Cfg01_ControlEnlace = Me.Salon_Utilizable2
            .Cfg02_FormMto = GetType(SalonesForm)
        End With

        With SalonTertiaryButton
            .Cfg01_ControlEnlace = Me.Salon_Utilizable3
            .Cfg02_FormMto = GetType(SalonesForm)
        End With

        With SalonSecondaryButton
            .Cfg01_ControlEnlace = Me.Salon_Utilizable4
            .Cfg02_FormMto = GetType(SalonesForm)
        End With

        With SalonButton
            .Cfg01_ControlEnlace = Me.Salon_Utilizable5
            .Cfg02_FormMto = GetType(SalonesForm)
        End With

        With ProfileButton
            .Cfg01_ControlEnlace = Me.Perfil_ColoresTPV
            .Cfg02_FormMto = GetType(ColorSettingsForm)
        End With

        'DEPARTAMENTO_SUPLEMENTOS
        With GroupingMtoButton
            .Cfg01_ControlEnlace = Me.Depar_Defecto_Suplementos
            .Cfg02_FormMto = GetType(DepartmentEditorForm)
        End With

        'VENTA_DIRECTA_PAGO_TARJETA
        With PriceMtoButton
            ' Forma_Pago_Directo_Tarjeta opens the same FormasDePagoForm as the numbered
            ' payment-method editors.
            .Cfg01_ControlEnlace = Me.Forma_Pago_Directo_Tarjeta
            .Cfg02_FormMto = GetType(FormasDePagoForm)
        End With


        ' Band 0 is the top band of PriceTypeGrid. Descripcion is added only when Exists reports
        ' it missing, so the step adds the column once even when the band already has it. The
        ' column must exist before the next line indexes it by name.
        With PriceTypeGrid.DisplayLayout.Bands(0)
            If Not .Columns.Exists("Descripcion") Then
                .Columns.Add("Descripcion")
            End If
            ' VisiblePosition 3 sets where Descripcion's header sits among the band's column
            ' headers, relative to the columns at lower positions.
            .Columns("Descripcion").Header.VisiblePosition = 3
            ' Captions come from Traduc with numeric keys, so the header text follows whatever
            ' translation Traduc returns. Turno, Tipo_Precio and Hora_Feliz are indexed without an
            ' Exists check, so they are expected to be present in band 0 already.
            .Columns("Turno").Header.Caption = Traduc(3755)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Tipo_Precio").Header.Caption = Traduc(3779)
            .Columns("Hora_Feliz").Header.Caption = Traduc(3780)
        End With


    End Sub

End Class
