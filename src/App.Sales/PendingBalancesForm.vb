' Sets up a two-band Infragistics grid of pending balances. The header band gains display-only
' columns, is sized and ordered, and gets translated captions. In the detail band, text columns
' take the place of the numeric price, supplement, discount and total columns. The grid must
' already hold both bands and the named columns, since they are read by key. mSuple and mDto must
' be set before DefinirAlias runs, because they decide whether the supplement and discount columns
' show.
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaRecursos
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinCalcManager
Imports System.ComponentModel

Partial Public Class PendingBalancesForm
    Inherits CapaUtil.FormBaseVisualConPie

    Dim mNumComprobante As Decimal
    Dim mTarifa As Decimal
    Dim mFechaComprobante As DateTime
    Dim mImporteTotal As Decimal
    Dim DtMovimientosMesa As DataTable
    Dim indice As Integer
    Dim indiceAux As Integer
    Dim TotalCertificaciones As Decimal

    ''' <summary>
    ''' Read by DefinirAlias to show or hide the SupleAlfa and DtoAlfa detail columns.
    ''' </summary>
    Private mSuple As Boolean
    Private mDto As Boolean
    Private mHayPagos As Boolean

    Private ReadOnly mTablaLineas As CapaUtil.zTableAdapter
    Private ReadOnly mTablaPie As CapaUtil.zTableAdapter

    Dim MTPV As String
    Dim mOPMesa As Boolean
    Dim mNumeroReferencia As Decimal
    Dim mSalonBarra As Decimal
    Dim mMesaCon As Decimal
    Dim mImporteSaldo As Decimal


    ''' <summary>
    ''' Each added column is created only if it is missing, so calling this again after a rebind
    ''' reuses those columns instead of adding duplicate keys.
    ''' </summary>
    Private Sub DefinirAlias()

        Dim ugLayout As Infragistics.Win.UltraWinGrid.UltraGridBand = Saldos_CabeceraUltraGrid.DisplayLayout.Bands(0)

        ' The numeric voucher column stays in the data but is hidden, and a separate text column
        ' is shown in its place.
        ugLayout.Columns("Comprobante").Hidden = True
        If Not ugLayout.Columns.Exists("ComprobanteAlfa") Then
            ugLayout.Columns.Add("ComprobanteAlfa")
        End If
        ugLayout.Columns("ComprobanteAlfa").Hidden = False
        ugLayout.Columns("ComprobanteAlfa").Header.Caption = Traducs.Traducs.Traduc(4883)
        ugLayout.Columns("ComprobanteAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        ugLayout.Columns("Empleado").NullText = "#" & Traducs.Traducs.Traduc(11167) & "#"
        ugLayout.Columns("Salon_Barra").Header.VisiblePosition = 0
        ugLayout.Columns("Salon_Barra").Header.Caption = Traducs.Traducs.Traduc(3979)
        ugLayout.Columns("Salon_Barra").Hidden = False

        ' The HayPagos flag column is hidden, and the Pagos column shows its content as a centred
        ' image.
        ugLayout.Columns("HayPagos").Hidden = True
        If Not ugLayout.Columns.Exists("Pagos") Then
            ugLayout.Columns.Add("Pagos")
        End If
        ugLayout.Columns("Pagos").Hidden = False
        ugLayout.Columns("Pagos").CellAppearance.ImageHAlign = Infragistics.Win.HAlign.Center

        If Not ugLayout.Columns.Exists("Tiempo") Then
            ugLayout.Columns.Add("Tiempo")
        End If
        ugLayout.Columns("Tiempo").Hidden = False
        ugLayout.Columns("Tiempo").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        ' This caption is a fixed literal, unlike the other captions, which come from Traduc.
        ugLayout.Columns("Tiempo").Header.Caption = "T.Ocup."

        ' Under ResizeAllColumns (set at the end), these widths work as relative proportions
        ' rather than fixed pixel sizes.
        ugLayout.Columns("Salon_Barra").Width = 50
        ugLayout.Columns("Numero_referencia").Width = 50
        ugLayout.Columns("Comensales").Width = 50
        ugLayout.Columns("Total").Width = 75
        ugLayout.Columns("Empleado").Width = 200
        ugLayout.Columns("Hora").Width = 50
        ugLayout.Columns("Tiempo").Width = 60
        ugLayout.Columns("Terminal").Width = 50
        ugLayout.Columns("Pagos").Width = 60
        ugLayout.Columns("ComprobanteAlfa").Width = 100

        ' Positions 0 to 9 are assigned in one pass, so the final order doesn't depend on the
        ' earlier assignment to Salon_Barra or on the order columns were added.
        ugLayout.Columns("Salon_Barra").Header.VisiblePosition = 0
        ugLayout.Columns("Numero_referencia").Header.VisiblePosition = 1
        ugLayout.Columns("Comensales").Header.VisiblePosition = 2
        ugLayout.Columns("Total").Header.VisiblePosition = 3
        ugLayout.Columns("Empleado").Header.VisiblePosition = 4
        ugLayout.Columns("Hora").Header.VisiblePosition = 5
        ugLayout.Columns("Tiempo").Header.VisiblePosition = 6
        ugLayout.Columns("Terminal").Header.VisiblePosition = 7
        ugLayout.Columns("Pagos").Header.VisiblePosition = 8
        ugLayout.Columns("ComprobanteAlfa").Header.VisiblePosition = 9

        ' Band 1 is the detail band of each header row, and it is accessed by index, so it must
        ' exist or this throws.
        Dim ugLayoutDet As Infragistics.Win.UltraWinGrid.UltraGridBand = Saldos_CabeceraUltraGrid.DisplayLayout.Bands(1)

        If Not ugLayoutDet.Columns.Exists("PrecioAlfa") Then ugLayoutDet.Columns.Add("PrecioAlfa")
        If Not ugLayoutDet.Columns.Exists("SupleAlfa") Then ugLayoutDet.Columns.Add("SupleAlfa")
        If Not ugLayoutDet.Columns.Exists("DtoAlfa") Then ugLayoutDet.Columns.Add("DtoAlfa")
        If Not ugLayoutDet.Columns.Exists("TotalAlfa") Then ugLayoutDet.Columns.Add("TotalAlfa")

        ugLayoutDet.Columns("Precio").Hidden = True
        ugLayoutDet.Columns("Suplemento").Hidden = True
        ugLayoutDet.Columns("Dto").Hidden = True
        ugLayoutDet.Columns("Total").Hidden = True
        ugLayoutDet.Columns("PrecioAlfa").Hidden = False
        ' Suplement and discount only appear when the matching flag is True; with both False the
        ' detail band shows price, total and time.
        ugLayoutDet.Columns("SupleAlfa").Hidden = Not mSuple
        ugLayoutDet.Columns("DtoAlfa").Hidden = Not mDto
        ugLayoutDet.Columns("TotalAlfa").Hidden = False
        ugLayoutDet.Columns("Hora").Hidden = False

        ' Swap exchanges the two columns' positions, so each visible text column sits in the slot
        ' of the hidden numeric column it replaces.
        ugLayoutDet.Columns("PrecioAlfa").Swap(ugLayoutDet.Columns("Precio"))
        ugLayoutDet.Columns("SupleAlfa").Swap(ugLayoutDet.Columns("Suplemento"))
        ugLayoutDet.Columns("DtoAlfa").Swap(ugLayoutDet.Columns("Dto"))
        ugLayoutDet.Columns("TotalAlfa").Swap(ugLayoutDet.Columns("Total"))

        ugLayoutDet.Columns("PrecioAlfa").Header.Caption = Traducs.Traducs.Traduc(3530)
        ugLayoutDet.Columns("SupleAlfa").Header.Caption = Traducs.Traducs.Traduc(4399)
        ugLayoutDet.Columns("DtoAlfa").Header.Caption = Traducs.Traducs.Traduc(4161)
        ugLayoutDet.Columns("TotalAlfa").Header.Caption = Traducs.Traducs.Traduc(3777)
        ugLayoutDet.Columns("Hora").Header.Caption = Traducs.Traducs.Traduc(4389)


        ugLayoutDet.Columns("PrecioAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        ugLayoutDet.Columns("SupleAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        ugLayoutDet.Columns("DtoAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        ugLayoutDet.Columns("TotalAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        ' The input mask restricts the detail time column to hours and minutes.
        Saldos_CabeceraUltraGrid.DisplayLayout.Bands(1).Columns("Hora").MaskInput = "hh:mm"
        Saldos_CabeceraUltraGrid.AsignarFormatoUnidades("Unidades", 1)

        ' Runs last so the grid scales all the widths set above to fill the available width.
        Saldos_CabeceraUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

    End Sub
End Class
