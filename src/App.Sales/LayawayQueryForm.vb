' Shows the layaway orders booked in a date range, with their lines. On load the header and lines
' grids are made read-only, and all their columns are hidden except a chosen few, which are
' ordered, captioned, aligned and sized. The grids are then bound to the two dataset tables, the
' requested range is shown, and LoadOrders fills both tables with parameterised queries. The
' action buttons start disabled and the amount labels start blank. vFechaIniSolicitada and
' vFechaFinSolicitada must hold the wanted range before Load runs, because the date labels and
' both queries read them.
Imports CapaDatos.Tpv
Imports CapaDatos.TPV_DatosTpv
Imports CapaUtil
Imports CapaDatos
Imports CapaDatos.Utilidades
Imports FormsBasicos
Imports FormsBackOffice
Imports CapaDatos.Utilidades.Parametros
Imports CapaDatos.Tpv.Dat

Partial Public Class LayawayQueryForm

    ' ----------------------------------------------
    ' Atributos
    ' ----------------------------------------------

    ' Atributos para el enlace de datos -------------------------------------------------------------------
    ' Rellenados por teclado o desde el seleccionador de fechas para definir los puntos de entrada a la BBDD
    Private vFechaIniSolicitada, vFechaFinSolicitada As Date
    Private SelTodosSinAEntregar, SelTodosEntregados As Boolean
    Private hayAlgunaEliminacion As Boolean
    Private ParamTerminal As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow
    Private ImpresoraJalsaVelnda As CapaDatos.DsImpresoras.ImpresorasRow
    Private ImpresoraListados As CapaDatos.DsImpresoras.ImpresorasRow
    Private vListaNumerosEncargos As List(Of Integer)
    Private vNvoCliente As Boolean

    ''' <summary>
    ''' Sets up the grid layouts before binding and loading data, so the first rows appear already
    ''' formatted, and leaves the selection-dependent controls inactive.
    ''' </summary>
    Private Sub LayawayQueryForm_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.HeaderGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        With Me.HeaderGrid.DisplayLayout.Bands(0)
            .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            ' "PC" is added as an unbound column when the band does not already have it. It is
            ' added before the hide loop, so it goes through the same hide-then-show pass as the
            ' bound columns.
            If Not .Columns.Exists("PC") Then
                .Columns.Add("PC")
            End If
            Dim i As Integer
            ' Every column is hidden and made non-editable first, and only the four wanted columns
            ' are shown again. Any other column in the table schema therefore stays out of view.
            For i = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next
            .Columns("Tipo").Hidden = False
            .Columns("Fecha_Encargo").Hidden = False
            .Columns("Nombre_Cliente").Hidden = False
            .Columns("PC").Hidden = False
            ' Left-to-right order is order date, customer name, type, PC.
            .Columns("Fecha_Encargo").Header.VisiblePosition = 0
            .Columns("Nombre_Cliente").Header.VisiblePosition = 1
            .Columns("Tipo").Header.VisiblePosition = 2
            .Columns("PC").Header.VisiblePosition = 3
            .Columns("Fecha_Encargo").Header.Caption = Traducs.Traducs.Traduc(3369)
            .Columns("Nombre_Cliente").Header.Caption = Traducs.Traducs.Traduc(4041)
            .Columns("Tipo").Header.Caption = "T"
            .Columns("PC").Header.Caption = Traducs.Traducs.Traduc(4766)
            ' {LOC} takes the date separator from the current culture, and yy shows a two-digit
            ' year.
            .Columns("Fecha_Encargo").MaskInput = "{LOC}dd/mm/yy"
            .Columns("Fecha_Encargo").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("Nombre_Cliente").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Tipo").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("PC").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            ' Each header takes its alignment from its cell alignment, so a caption sits over its
            ' content.
            .Columns("Fecha_Encargo").Header.Appearance.TextHAlign = .Columns("Fecha_Encargo").CellAppearance.TextHAlign
            .Columns("Nombre_Cliente").Header.Appearance.TextHAlign = .Columns("Nombre_Cliente").CellAppearance.TextHAlign
            .Columns("Tipo").Header.Appearance.TextHAlign = .Columns("Tipo").CellAppearance.TextHAlign
            .Columns("PC").Header.Appearance.TextHAlign = .Columns("PC").CellAppearance.TextHAlign
            ' The widths add up to 55 + 222 + 20 + 27 = 324. The header grid has no scrollbars, so
            ' these columns must fit within the grid's width.
            .Columns("Fecha_Encargo").Width = 55
            .Columns("Nombre_Cliente").Width = 222
            .Columns("Tipo").Width = 20
            .Columns("PC").Width = 27
        End With

        ' The lines grid needs a horizontal scrollbar, because its visible widths add up to 50 +
        ' 218 + 55 + 3 × 240 = 1043.
        Me.LinesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        With Me.LinesGrid.DisplayLayout.Bands(0)
            .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            ' Uses the same hide-all-then-show pattern as the header grid. Precio gets no caption
            ' here, so it keeps its existing header text.
            For j As Integer = 0 To .Columns.Count - 1
                .Columns(j).Hidden = True
                .Columns(j).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Comentario1").Hidden = False
            .Columns("Comentario2").Hidden = False
            .Columns("Comentario3").Hidden = False
            .Columns("Unidades").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Precio").Header.VisiblePosition = 2
            .Columns("Comentario1").Header.VisiblePosition = 3
            .Columns("Comentario2").Header.VisiblePosition = 4
            .Columns("Comentario3").Header.VisiblePosition = 5
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3794)
            .Columns("Comentario1").Header.Caption = Traducs.Traducs.Traduc(3705) & " 1"
            .Columns("Comentario2").Header.Caption = Traducs.Traducs.Traduc(3705) & " 2"
            .Columns("Comentario3").Header.Caption = Traducs.Traducs.Traduc(3705) & " 3"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Comentario1").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Comentario2").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Comentario3").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Comentario1").Header.Appearance.TextHAlign = .Columns("Comentario1").CellAppearance.TextHAlign
            .Columns("Comentario2").Header.Appearance.TextHAlign = .Columns("Comentario2").CellAppearance.TextHAlign
            .Columns("Comentario3").Header.Appearance.TextHAlign = .Columns("Comentario3").CellAppearance.TextHAlign
            .Columns("Unidades").Width = 50
            .Columns("Descripcion").Width = 218
            .Columns("Precio").Width = 55
            .Columns("Comentario1").Width = 240
            .Columns("Comentario2").Width = 240
            .Columns("Comentario3").Width = 240
        End With
        Me.LinesGrid.AsignarFormatoUnidades("Unidades", 0)
        Me.LinesGrid.AsignarFormatoPrecio("Precio", 0)

        ' The grids are bound to the same tables that LoadOrders refills, so a reload shows up in
        ' the grids without rebinding.
        Me.HeaderGrid.DataSource = Me.LayawayDataSet.LibretaEncargos_Cabecera
        Me.LinesGrid.DataSource = Me.LayawayDataSet.LibretaEncargos_Lineas

        ' The labels show the range that the queries are about to use.
        Me.StartDateLabel.Value = Me.vFechaIniSolicitada
        Me.EndDateLabel.Value = Me.vFechaFinSolicitada
        LoadOrders()

        ' All four buttons start disabled, and nothing in this method enables them.
        Me.DeleteOrderButton.Enabled = False
        Me.PrintReceiptButton.Enabled = False
        Me.SelectButton.Enabled = False
        Me.RequestFromCentralButton.Enabled = False

        ' The total, amount and paid labels start empty, with zero values.
        Me.TotalLabel.Text = ""
        Me.AmountTitleLabel.Text = ""
        Me.AmountLabel.Value = Decimal.Zero
        Me.AmountLabel.VerCeros = False
        Me.PaidTitleLabel.Text = ""
        Me.PaidAmountLabel.Value = Decimal.Zero
        Me.PaidAmountLabel.VerCeros = False
    End Sub

    ''' <summary>
    ''' Loads the orders booked between the requested dates, and their lines.
    ''' </summary>
    Private Sub LoadOrders()
        ' .Date drops the time of day, so both bounds are midnight. BETWEEN is inclusive. If
        ' Fecha_Encargo stores times, an order at 15:30 on the end day is greater than the upper
        ' bound and is left out.
        Dim Desde As New System.Data.SqlClient.SqlParameter("@Desde", Me.vFechaIniSolicitada.Date)
        Dim Hasta As New System.Data.SqlClient.SqlParameter("@Hasta", Me.vFechaFinSolicitada.Date)
        ' The lines are cleared here so that lines from an earlier range do not stay in the table.
        ' The header fill is called with different flags.
        Me.LayawayDataSet.LibretaEncargos_Lineas.Clear()
        Using Adaptador As New CapaUtil.zTableAdapter
            ' The header fill comes first, so the header rows are in the table before their lines
            ' are loaded.
            Adaptador.FillRawconParametros(Me.LayawayDataSet.LibretaEncargos_Cabecera, "SELECT * FROM LibretaEncargos_Cabecera WHERE Fecha_Encargo BETWEEN @Desde AND @Hasta", False, True, New List(Of System.Data.SqlClient.SqlParameter) From {Desde, Hasta})
            ' The lines are filtered by joining to the headers under the same date condition. As a
            ' result, only lines whose header falls in the range just loaded are fetched.
            Adaptador.FillRawconParametros(Me.LayawayDataSet.LibretaEncargos_Lineas, "SELECT L.* FROM LibretaEncargos_Lineas L INNER JOIN LibretaEncargos_Cabecera C ON C.Numero = L.Numero WHERE C.Fecha_Encargo BETWEEN @Desde AND @Hasta", False, False, New List(Of System.Data.SqlClient.SqlParameter) From {Desde, Hasta})
        End Using
    End Sub

End Class
