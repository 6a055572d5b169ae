' Sets up the cash-drawer form's two-level line grid when the form loads. The load handler calls
' ConfigureGrid, which works on the grid layout's top band and then its child band in the same
' way. For each band it adds unbound columns, hides every column, and re-shows a fixed set with
' widths, translated captions and alignment. It then swaps column positions, and finally turns on
' auto-fit so the set widths act as proportions.
Imports CapaDatos
Imports CapaDatos.DSCajaTableAdapters
Imports CapaDatos.DSFacturaTableAdapters
Imports CapaUtil
Imports CapaUtil.LibPrint
Imports FormsBasicos
Imports FormsBackOffice.Informes
Imports CapaDatos.DsCaja
Imports CapaRecursos.BotonNaranja
Imports ServidorJalsavelnda
Imports CapaDatos.DSCombinados
Imports Infragistics.Shared
Imports Traducs.Traducs
Imports System.Drawing.Printing
Imports Handys.CrLibraryHandys
Imports Handys.LibReportes
Imports Handys.ZModelosImpresion
Imports Handys.zGlobalHandys
Imports ReportUtilCRXI
Imports CapaDatos_Gestion

Partial Public Class CashDrawerForm
    Inherits FormBaseVisualConPie

    Private LineRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private SubLineRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private PreviousRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private CurrentLine As Integer
    Private WaitSplash As CapaUtil.SplashEspere
    Private TotalAmount As Decimal
    Private IsLoading As Boolean
    Private IsExpanded As Boolean
    Private IsBusy As Boolean
    Private PayLinkConfigRow As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow
    Private PrinterRow As CapaDatos.DsImpresoras.ImpresorasRow

#Region "Inicio pantalla"

    ''' <summary>
    ''' Runs once before the form is first shown, so the grid layout is in place before the user
    ''' sees any lines.
    ''' </summary>
    Private Sub FormTpvCaja_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConfigureGrid()
    End Sub

    ''' <summary>
    ''' Relies on the grid already having bands 0 and 1 with the bound keys named below, because
    ''' every column is looked up by key.
    ''' </summary>
    Private Sub ConfigureGrid()
        With Caja_Lineas.DisplayLayout.Bands(0)
            ' These two columns are added before the hide loop so that the loop also covers them,
            ' and the later lines can refer to them by key.
            .Columns.Add.Key = "ImpEnt"
            .Columns.Add.Key = "ImpSal"
        End With
        With Caja_Lineas.DisplayLayout.Bands(0)
            ' Hides every column, bound or added, so that only the keys re-shown below stay
            ' visible; any column added to the data source later also stays hidden.
            For III As Integer = 0 To .Columns.Count - 1
                .Columns(III).Hidden = True
            Next
        End With

        With Caja_Lineas.DisplayLayout.Bands(0)
            ' Exactly eight band-0 columns become visible.
            .Columns("Turno").Hidden = False
            .Columns("FormaPago").Hidden = False
            .Columns("Desc_FormaPago").Hidden = False
            .Columns("Num_Concepto").Hidden = False
            .Columns("Concepto").Hidden = False
            .Columns("ImpEnt").Hidden = False
            .Columns("ImpSal").Hidden = False
            .Columns("Empleado").Hidden = False

            ' These widths total 652, and after auto-fit they act as ratios, not pixels. For
            ' example, Concepto ends up with roughly 280/652, about 43%, of the grid width.
            .Columns("Turno").Width = 27
            .Columns("FormaPago").Width = 30
            .Columns("Desc_FormaPago").Width = 105
            .Columns("Num_Concepto").Width = 30
            .Columns("Concepto").Width = 280
            .Columns("ImpEnt").Width = 65
            .Columns("ImpSal").Width = 65
            .Columns("Empleado").Width = 50

            ' Header captions come from Traduc lookups by numeric id, so the text follows the
            ' active translation.
            .Columns("Turno").Header.Caption = Traduc(4188)
            .Columns("FormaPago").Header.Caption = Traduc(4189)
            .Columns("Desc_FormaPago").Header.Caption = Traduc(4190)
            .Columns("Num_Concepto").Header.Caption = Traduc(4191)
            .Columns("Concepto").Header.Caption = Traduc(4192)
            .Columns("ImpEnt").Header.Caption = Traduc(4193)
            .Columns("ImpSal").Header.Caption = Traduc(4194)
            .Columns("Empleado").Header.Caption = Traduc(3531)

            .Columns("Turno").Header.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            .Columns("FormaPago").Header.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            .Columns("Desc_FormaPago").Header.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            .Columns("Num_Concepto").Header.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            .Columns("Concepto").Header.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            .Columns("ImpEnt").Header.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            .Columns("ImpSal").Header.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            .Columns("Empleado").Header.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True

            .Columns("Turno").Header.Appearance.FontData.SizeInPoints = 9
            .Columns("FormaPago").Header.Appearance.FontData.SizeInPoints = 9
            .Columns("Desc_FormaPago").Header.Appearance.FontData.SizeInPoints = 9
            .Columns("Num_Concepto").Header.Appearance.FontData.SizeInPoints = 9
            .Columns("Concepto").Header.Appearance.FontData.SizeInPoints = 9
            .Columns("ImpEnt").Header.Appearance.FontData.SizeInPoints = 9
            .Columns("ImpSal").Header.Appearance.FontData.SizeInPoints = 9
            .Columns("Empleado").Header.Appearance.FontData.SizeInPoints = 9

            .Columns("Turno").Header.Appearance.FontData.Name = "Arial"
            .Columns("FormaPago").Header.Appearance.FontData.Name = "Arial"
            .Columns("Desc_FormaPago").Header.Appearance.FontData.Name = "Arial"
            .Columns("Num_Concepto").Header.Appearance.FontData.Name = "Arial"
            .Columns("Concepto").Header.Appearance.FontData.Name = "Arial"
            .Columns("ImpEnt").Header.Appearance.FontData.Name = "Arial"
            .Columns("ImpSal").Header.Appearance.FontData.Name = "Arial"
            .Columns("Empleado").Header.Appearance.FontData.Name = "Arial"

            ' Right-aligning the two amount columns keeps their digits lined up by place value.
            .Columns("ImpEnt").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("ImpSal").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        End With

        ' The order of the two swaps matters, because the second swap uses Empleado's position
        ' after the first. For example, if Empleado is at position 3, ImpEnt at 9 and ImpSal at
        ' 10, then after the first swap ImpEnt is at 3 and Empleado at 9. After the second swap
        ' ImpSal is at 9 and Empleado at 10.
        Caja_Lineas.DisplayLayout.Bands(0).Columns("ImpEnt").Swap(Caja_Lineas.DisplayLayout.Bands(0).Columns("Empleado"))
        Caja_Lineas.DisplayLayout.Bands(0).Columns("ImpSal").Swap(Caja_Lineas.DisplayLayout.Bands(0).Columns("Empleado"))

        ' The child band gets its own two unbound columns. This uses the same add-then-hide order
        ' as band 0, so these columns are covered by the hide loop that follows.
        With Caja_Lineas.DisplayLayout.Bands(1)
            .Columns.Add.Key = "Nom_Cli"
            .Columns.Add.Key = "ImporteSub"
        End With
        With Caja_Lineas.DisplayLayout.Bands(1)
            For III As Integer = 0 To .Columns.Count - 1
                .Columns(III).Hidden = True
            Next
        End With

        With Caja_Lineas.DisplayLayout.Bands(1)
            ' Exactly five band-1 columns become visible, and their widths total 900 before
            ' auto-fit scales them.
            .Columns("Num_Documento").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Cod_Cliente").Hidden = False
            .Columns("Nom_Cli").Hidden = False
            .Columns("ImporteSub").Hidden = False

            .Columns("Num_Documento").Width = 100
            .Columns("Descripcion").Width = 350
            .Columns("Cod_Cliente").Width = 100
            .Columns("Nom_Cli").Width = 250
            .Columns("ImporteSub").Width = 100

            .Columns("Num_Documento").Header.Caption = Traduc(4195)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Cod_Cliente").Header.Caption = Traduc(4041)
            .Columns("Nom_Cli").Header.Caption = Traduc(4043)
            .Columns("ImporteSub").Header.Caption = Traduc(3370)

            .Columns("ImporteSub").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Cod_Cliente").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        End With

        ' As in band 0, the second swap sees ImporteSub where the first swap left it. If Nom_Cli
        ' is at 6 and ImporteSub at 7, then after both swaps ImporteSub is at 7, Nom_Cli at 6 and
        ' Cod_Cliente at 7's former slot; the exact result depends on that order.
        Caja_Lineas.DisplayLayout.Bands(1).Columns("Nom_Cli").Swap(Caja_Lineas.DisplayLayout.Bands(1).Columns("ImporteSub"))
        Caja_Lineas.DisplayLayout.Bands(1).Columns("Cod_Cliente").Swap(Caja_Lineas.DisplayLayout.Bands(1).Columns("ImporteSub"))
        ' This is set last so that every band is scaled to fit the grid's width and no horizontal
        ' scrollbar is needed. The widths set above then only fix each column's share.
        Caja_Lineas.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

#End Region

End Class
