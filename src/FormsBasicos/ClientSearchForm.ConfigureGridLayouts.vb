' Loads the two client tables and makes sure an appointment table exists, then, unless the
' screen's visibility type is Presupuestos, sets up three read-only grids: two client lists and an
' appointment list. Each grid's first band goes through the same steps. Every column is first
' hidden and disabled, then a few named columns are shown and given a position, a translated
' caption, an alignment and a width. Each grid is bound to its table only after its layout is set.
' In the Presupuestos case the data is still loaded, but the grids are neither configured nor
' bound.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil
Imports CapaDatos
Imports Traducs

Partial Public Class ClientSearchForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Declaraciones "

#End Region

    Private Delegate Sub TextAction(ByVal text As String)
    Private Delegate Sub SimpleAction()
    Private Delegate Sub DecimalAction(ByVal value As Decimal)
    Private Delegate Sub MessageIconAction(ByVal message As String, ByVal icon As MessageBoxIcon)

    ''' <summary>
    ''' Has the signature of an EventArgs handler. LoadGridData runs first on every path, so the
    ''' tables are filled even when the layout block below is skipped.
    ''' </summary>
    Private Sub ConfigureGridLayouts(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadGridData()

        ' Everything that configures or binds the grids sits inside this test, so a Presupuestos
        ' screen leaves all three grids with their existing layout and data source.
        If _visibilityType <> ComponentesVisuales.TipoVisibilidadControl.Presupuestos Then

            'CONFIGURACIÓN DEL LAYOUT DEL GRID DE CLIENTES DE GESTIÓN ************************************************************
            Me.ClientGrid1.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal

            ' Only band 0 is touched. Together, the three overrides below stop users from adding,
            ' deleting or editing rows in the management client grid.
            With Me.ClientGrid1.DisplayLayout.Bands(0)
                .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

                Dim c As Integer

                ' Hiding and disabling every column first means any column not named below stays
                ' invisible. A column added to the table must be unhidden here explicitly before
                ' it appears.
                For c = 0 To .Columns.Count - 1
                    .Columns(c).Hidden = True
                    .Columns(c).CellActivation = Activation.Disabled
                Next

                'COSAS QUE SE VEN *************************************************
                .Columns("Codigo").Hidden = False
                .Columns("Nombre_Fiscal").Hidden = False
                .Columns("Tel_Movil").Hidden = False

                ' Sets the left-to-right order of the three visible columns. Hidden columns keep
                ' whatever position they had.
                .Columns("Codigo").Header.VisiblePosition = 0
                .Columns("Nombre_Fiscal").Header.VisiblePosition = 1
                .Columns("Tel_Movil").Header.VisiblePosition = 2

                ' The captions come from Traduc by numeric text id. ClientGrid2 uses the same
                ' three ids, so both client grids show identical headers.
                .Columns("Codigo").Header.Caption = Traduc(2413)
                .Columns("Nombre_Fiscal").Header.Caption = Traduc(7)
                .Columns("Tel_Movil").Header.Caption = Traduc(1079)

                .Columns("Codigo").CellAppearance.TextHAlign = HAlign.Right
                .Columns("Nombre_Fiscal").CellAppearance.TextHAlign = HAlign.Left
                .Columns("Tel_Movil").CellAppearance.TextHAlign = HAlign.Right

                'cabeceras centradas
                .Columns("Codigo").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center
                ' The name header copies its cell alignment, so it ends up left-aligned while the
                ' code and phone headers are centred.
                .Columns("Nombre_Fiscal").Header.Appearance.TextHAlign = .Columns("Nombre_Fiscal").CellAppearance.TextHAlign
                .Columns("Tel_Movil").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center

                ' The three visible widths total 50 + 238 + 80 = 368. ClientGrid2 repeats these
                ' widths so the two lists line up.
                .Columns("Codigo").Width = 50
                .Columns("Nombre_Fiscal").Width = 238
                .Columns("Tel_Movil").Width = 80
            End With

            'CONFIGURACIÓN DEL LAYOUT DEL GRID DE CLIENTES DEL BACKOFFICE ************************************************************
            Me.ClientGrid2.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal

            ' Mirrors the ClientGrid1 setup, but this table's name column is Nombre rather than
            ' Nombre_Fiscal. That is the same column LoadGridData passes when filling
            ' Tpv_ClientesSD.
            With Me.ClientGrid2.DisplayLayout.Bands(0)
                .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

                Dim c As Integer

                For c = 0 To .Columns.Count - 1
                    .Columns(c).Hidden = True
                    .Columns(c).CellActivation = Activation.Disabled
                Next

                'COSAS QUE SE VEN *************************************************
                .Columns("Codigo").Hidden = False
                .Columns("Nombre").Hidden = False
                .Columns("Tel_Movil").Hidden = False

                .Columns("Codigo").Header.VisiblePosition = 0
                .Columns("Nombre").Header.VisiblePosition = 1
                .Columns("Tel_Movil").Header.VisiblePosition = 2

                .Columns("Codigo").Header.Caption = Traduc(2413)
                .Columns("Tel_Movil").Header.Caption = Traduc(1079)
                .Columns("Nombre").Header.Caption = Traduc(7)


                .Columns("Codigo").CellAppearance.TextHAlign = HAlign.Right
                .Columns("Nombre").CellAppearance.TextHAlign = HAlign.Left
                .Columns("Tel_Movil").CellAppearance.TextHAlign = HAlign.Right

                'cabeceras centradas
                .Columns("Codigo").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center
                .Columns("Nombre").Header.Appearance.TextHAlign = .Columns("Nombre").CellAppearance.TextHAlign
                .Columns("Tel_Movil").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center

                .Columns("Codigo").Width = 50
                .Columns("Nombre").Width = 238
                .Columns("Tel_Movil").Width = 80

            End With


            'CONFIGURACIÓN DEL LAYOUT DEL GRID DE CITAS DEL CLIENTE ************************************************************
            Me.ResultsGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical

            ' Unlike the two client grids, which scroll horizontally, the appointment grid scrolls
            ' vertically. It gets the same read-only overrides.
            With Me.ResultsGrid.DisplayLayout.Bands(0)
                .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

                For c As Integer = 0 To .Columns.Count - 1
                    .Columns(c).Hidden = True
                    .Columns(c).CellActivation = Activation.Disabled
                Next

                'COSAS QUE SE VEN *************************************************

                .Columns("ClienteNombre").Hidden = False
                .Columns("Tel_Movil").Hidden = False
                .Columns("Fecha").Hidden = False
                .Columns("HoraInicialDescripcion").Hidden = False
                .Columns("ServicioEmpleadoDescripcion").Hidden = False
                .Columns("PlanningDescripcion").Hidden = False

                .Columns("ClienteNombre").Header.VisiblePosition = 0
                .Columns("Tel_Movil").Header.VisiblePosition = 1
                .Columns("Fecha").Header.VisiblePosition = 2
                .Columns("HoraInicialDescripcion").Header.VisiblePosition = 3
                .Columns("ServicioEmpleadoDescripcion").Header.VisiblePosition = 4
                .Columns("PlanningDescripcion").Header.VisiblePosition = 5

                ' The phone caption reuses id 1079 from the client grids. The other five ids are
                ' used only by this grid.
                .Columns("ClienteNombre").Header.Caption = Traduc(1038)
                .Columns("Tel_Movil").Header.Caption = Traduc(1079)
                .Columns("Fecha").Header.Caption = Traduc(15508)
                .Columns("HoraInicialDescripcion").Header.Caption = Traduc(15674)
                .Columns("ServicioEmpleadoDescripcion").Header.Caption = Traduc(15675)
                .Columns("PlanningDescripcion").Header.Caption = Traduc(15676)


                .Columns("ClienteNombre").CellAppearance.TextHAlign = HAlign.Left
                .Columns("Tel_Movil").CellAppearance.TextHAlign = HAlign.Right
                .Columns("Fecha").CellAppearance.TextHAlign = HAlign.Center
                .Columns("HoraInicialDescripcion").CellAppearance.TextHAlign = HAlign.Left
                .Columns("ServicioEmpleadoDescripcion").CellAppearance.TextHAlign = HAlign.Left
                .Columns("PlanningDescripcion").CellAppearance.TextHAlign = HAlign.Left


                ' Only the client name header follows its left-aligned cells. The other five
                ' headers are centred, whatever alignment their cells use.
                .Columns("ClienteNombre").Header.Appearance.TextHAlign = .Columns("ClienteNombre").CellAppearance.TextHAlign
                .Columns("Tel_Movil").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center
                .Columns("Fecha").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center
                .Columns("HoraInicialDescripcion").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center
                .Columns("ServicioEmpleadoDescripcion").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center
                .Columns("PlanningDescripcion").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center

                ' The visible widths total 168 + 70 + 70 + 60 + 80 + 80 = 528.
                .Columns("ClienteNombre").Width = 168
                .Columns("Tel_Movil").Width = 70
                .Columns("Fecha").Width = 70
                .Columns("HoraInicialDescripcion").Width = 60
                .Columns("ServicioEmpleadoDescripcion").Width = 80
                .Columns("PlanningDescripcion").Width = 80

            End With

            ' Binding happens after the layout steps above. ResultsGrid is bound to
            ' _appointmentTable, which LoadGridData has guaranteed is not Nothing.
            Me.ClientGrid1.DataSource = Me.ClientsDataSet.Clientes
            Me.ClientGrid2.DataSource = Me.ClientsSdoDataSet.Tpv_ClientesSD
            Me.ResultsGrid.DataSource = Me._appointmentTable

        End If

    End Sub

    ''' <summary>
    ''' Reads what the grids list: every management client and every home-delivery client. The
    ''' appointment grid shows the appointment rows the screen was given (none until then).
    ''' </summary>
    Private Sub LoadGridData()
        ' The Using block disposes the adapter once both fills finish. Each call passes the target
        ' table, that table's name as text, and a name column of that table (Nombre_Fiscal or
        ' Nombre).
        Using Ta As New zTableAdapter
            Ta.Fill(Me.ClientsDataSet.Clientes, "*", "Clientes", "", "Nombre_Fiscal", True)
            Ta.Fill(Me.ClientsSdoDataSet.Tpv_ClientesSD, "*", "Tpv_ClientesSD", "", "Nombre", True)
        End Using
        ' A new table is created only when none exists, so appointment rows given to the screen
        ' earlier survive a reload. The new table starts empty, so the appointment grid shows no
        ' rows.
        If _appointmentTable Is Nothing Then _appointmentTable = New CapaDatos.DsPlanning.PlanningCitasDataTable
    End Sub

End Class
