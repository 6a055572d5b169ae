' Sets up a maintenance form that assigns printers and print designs to salons, stored as header
' records with grid lines. The framework raises configuration events: ActivarTabla binds the
' dataset and both binding sources, ConfigurarControles lays out the grid, and OrdenControles
' registers the focus order and input rules. A button handler fills a design cell from a selection
' dialog, and a ListChanged handler refreshes the lines when a record is first created.
Imports CapaDatosCocina
Imports CapaRecursos
Imports CapaUtil
Imports Traducs.Traducs

Public Class FormImpresorasPorSalones
    ''' <summary>
    ''' Its only use here is to supply the maintenance reference, through a cast to zMantenimiento.
    ''' </summary>
    Dim ImpreSalones As New ClsImpresorasPorSalones

    Private Sub FormImpresorasPorSalones_cfg_ActivarTabla(c As zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.TituloForm = Traduc(16000)
        c.ID_Ayuda = 1000
        c.EditarDirectamente = "1"
        c.Ref_Mto = CType(ImpreSalones, zMantenimiento).Referencia
        c.Ref_DataSet = DsImpresorasPorSalones
        ' The header source is added first, then the lines source that follows the header through
        ' the dataset relation.
        c.AddBs(BsImpresorasPorSalones)
        c.AddBs(FKImpresorasPorSalonesLineasImpresorasPorSalonesBindingSource)
        PermitirSiguienteCodigo = False
    End Sub

    Private Sub BsImpresorasPorSalones_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles BsImpresorasPorSalones.ListChanged
        ' Under Mono the header row of a new record, added to the empty table, changes no current
        ' item, so the lines' source reads its relation only once the header's source is reset.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso BsImpresorasPorSalones.Count = 1 Then BsImpresorasPorSalones.ResetBindings(False)
    End Sub


    ''' <summary>
    ''' The button identifier, the row and Cancel are ignored, so any action button opens the design
    ''' dialog. Valor is ByRef: the dialog's choice is trimmed and written back only when the dialog
    ''' is not cancelled. If it is cancelled, the cell keeps its old value.
    ''' </summary>
    Private Sub FormImpresorasPorSalones_cfg_BotonDeAccionPulsado(Identificador As String, ByRef Valor As Object, Dr As DataRow, ByRef Cancel As Boolean) Handles Me.cfg_BotonDeAccionPulsado
        Dim Disenyo As String = ""
        Dim Cancel2 As Boolean
        ' The dialog starts from an empty design, so no design is preselected.
        Using f As New FormSeleccionDisenyos
            f.Seleccionar(Disenyo, Cancel2, "")
            If Cancel2 = False Then
                Valor = Disenyo.Trim
            End If
        End Using
    End Sub

    Private Sub FormImpresorasPorSalones_cfg_ConfigurarControles() Handles Me.cfg_ConfigurarControles
        With Grid.DisplayLayout.Bands(0)
            ' Every column is hidden first, so only the four columns shown below appear; Codigo,
            ' Linea and any other column stay hidden.
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next

            .Columns("Salon").Hidden = False
            .Columns("Impresora").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Disenyo").Hidden = False

            .Columns("Salon").Width = 40
            .Columns("Impresora").Width = 60
            .Columns("Descripcion").Width = 250
            .Columns("Disenyo").Width = 150

            .Columns("Salon").Header.Caption = Traduc(804)
            .Columns("Impresora").Header.Caption = Traduc(13485)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Disenyo").Header.Caption = "Diseño"

            ' Fixed positions keep Salon, Impresora, Descripcion, Disenyo in that order, whatever
            ' the column order in the dataset.
            .Columns("Salon").Header.VisiblePosition = 0
            .Columns("Impresora").Header.VisiblePosition = 1
            .Columns("Descripcion").Header.VisiblePosition = 2
            .Columns("Disenyo").Header.VisiblePosition = 3
        End With
    End Sub

    Private Sub FormImpresorasPorSalones_cfg_OrdenControles(f As zClsFoco) Handles Me.cfg_OrdenControles

        ' This rule gives the Impresora column a search button. It looks up the typed value in
        ' Impresoras by Codigo and copies the matching Nombre into the row's Descripcion column.
        Dim ResICom As New zClsRestriccion(zModTipos.TipoRes.auto_contador_IDCentro)
        ResICom.ColumnaBotonBusqueda = True
        ResICom.SQL_Tabla = "Impresoras"
        ResICom.SQL_Columnas = "Codigo,Nombre"
        ResICom.GridInfo_Tabla = "Impresoras"
        ResICom.GridInfo_Buscar = "Codigo"
        ResICom.GridInfo_Mostrar = "Nombre"
        ResICom.GridInfo_ColumnaDestino = "Descripcion"

        ' The registration order sets the focus order: the Codigo box first, then the grid and its
        ' columns from left to right.
        f.Add(Codigo, TipoRes.txt_numerico, Nothing, Nothing)
        f.AddGrid(Grid, TipoRes.Grid, Nothing)
        f.AddGridR(Grid, "Codigo", TipoRes.Sin_restriccion, Nothing, Nothing)
        f.AddGridR(Grid, "Linea", TipoRes.Sin_restriccion, Nothing, Nothing)
        f.AddGridR(Grid, "Salon", TipoRes.Grid_Entero, Nothing, Nothing)
        f.AddGridR(Grid, "Impresora", TipoRes.txt_numerico, Nothing, ResICom)
        f.AddGridR(Grid, "Descripcion", TipoRes.TodoSQLSinAcentos, Nothing, Nothing)
        f.AddGridR(Grid, "Disenyo", TipoRes.Disenyo_Impresion_Grid, Nothing, Nothing)

    End Sub
End Class
