' Displays hospitality reservations in a read-only Infragistics grid and shows a starting date. On
' load, the first band is locked against add, delete and update, and every column is hidden and
' disabled. Fourteen chosen columns are then revealed and given a fixed order, captions, widths,
' input masks and alignment. After that, a bold Arial font is applied to all cells, the grid is
' bound to the Reservas_Hosteleria table, and miFecha is copied into the date-from label.
Imports CapaUtil
Imports CapaDatos
Imports Infragistics.Win.UltraWinGrid

Partial Public Class ReservationsQueryForm
    Inherits FormBaseVisual

#Region "Declaración de Variables"
    Private mEmpresaFutura As Integer
    ''' <summary>
    ''' Read only by the load handler, which writes it into _labelDateFrom, so it must be assigned
    ''' before the form loads; otherwise the label shows the default Date value.
    ''' </summary>
    Private miFecha As Date
    Private mxEliminarVarios As Boolean
    Private mxCambiarComanda As Boolean
    Private cfgrh_CabeceraRow As DsConfigReservas.Config_Reservas_CabeceraRow
    Private rowLin As DsReservasHosteleria.Reservas_HosteleriaRow
    Private ugrFilaActiva As UltraGridRow
    Private bEjecutadoBotonEstado As Boolean
#End Region

    ''' <summary>
    ''' Work runs in a fixed order: band permissions, blanket hiding, selective reveal, ordering,
    ''' captions, widths, masks, alignment, global font, and finally data binding and the date
    ''' label.
    ''' </summary>
    Private Sub ReservationsQueryForm_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The first band's rows get no expand/collapse indicator, so child bands are never offered
        ' from the grid.
        _gridReservations.DisplayLayout.Bands(0).Override.ExpansionIndicator = ShowExpansionIndicator.Never
        _gridReservations.DisplayLayout.Scrollbars = Scrollbars.Default
        With _gridReservations.DisplayLayout.Bands(0)
            .Override.AllowAddNew = AllowAddNew.No
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            ' Hiding and disabling every column first means any dataset column not named below
            ' stays invisible. The column names must match the table's column keys.
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Activation.Disabled
            Next
            .Columns("FechaSinHora_Reserva").Hidden = False
            .Columns("FechaHora_Reserva").Hidden = False
            .Columns("Salon").Hidden = False
            .Columns("Comensales").Hidden = False
            .Columns("Nombre_Cliente").Hidden = False
            .Columns("Telefono_Cliente").Hidden = False
            .Columns("CantidadMesasDe_2").Hidden = False
            .Columns("CantidadMesasDe_4").Hidden = False
            .Columns("CantidadMesasDe_5").Hidden = False
            .Columns("CantidadMesasDe_6").Hidden = False
            .Columns("CantidadMesasDe_8").Hidden = False
            .Columns("CantidadMesasDe_10").Hidden = False
            .Columns("Notas").Hidden = False
            .Columns("Descuento").Hidden = False

            ' Descuento is revealed last but placed at position 6, just after the phone column.
            ' The table-size counts fill positions 7 to 12, and Notas is last at 13.
            .Columns("FechaSinHora_Reserva").Header.VisiblePosition = 0
            .Columns("FechaHora_Reserva").Header.VisiblePosition = 1
            .Columns("Salon").Header.VisiblePosition = 2
            .Columns("Comensales").Header.VisiblePosition = 3
            .Columns("Nombre_Cliente").Header.VisiblePosition = 4
            .Columns("Telefono_Cliente").Header.VisiblePosition = 5
            .Columns("Descuento").Header.VisiblePosition = 6
            .Columns("CantidadMesasDe_2").Header.VisiblePosition = 7
            .Columns("CantidadMesasDe_4").Header.VisiblePosition = 8
            .Columns("CantidadMesasDe_5").Header.VisiblePosition = 9
            .Columns("CantidadMesasDe_6").Header.VisiblePosition = 10
            .Columns("CantidadMesasDe_8").Header.VisiblePosition = 11
            .Columns("CantidadMesasDe_10").Header.VisiblePosition = 12
            .Columns("Notas").Header.VisiblePosition = 13

            ' Most captions come from Traducs by numeric text ID. Pax and the M 2 to M 10
            ' table-size headings are fixed literals and are not translated.
            .Columns("FechaSinHora_Reserva").Header.Caption = Traducs.Traducs.Traduc(24)
            .Columns("FechaHora_Reserva").Header.Caption = Traducs.Traducs.Traduc(12978)
            .Columns("Salon").Header.Caption = Traducs.Traducs.Traduc(804)
            .Columns("Comensales").Header.Caption = "Pax"
            .Columns("Nombre_Cliente").Header.Caption = Traducs.Traducs.Traduc(1038)
            .Columns("Telefono_Cliente").Header.Caption = Traducs.Traducs.Traduc(210)
            .Columns("Descuento").Header.Caption = Traducs.Traducs.Traduc(11697)
            .Columns("CantidadMesasDe_2").Header.Caption = "M 2"
            .Columns("CantidadMesasDe_4").Header.Caption = "M 4"
            .Columns("CantidadMesasDe_5").Header.Caption = "M 5"
            .Columns("CantidadMesasDe_6").Header.Caption = "M 6"
            .Columns("CantidadMesasDe_8").Header.Caption = "M 8"
            .Columns("CantidadMesasDe_10").Header.Caption = "M 10"
            .Columns("Notas").Header.Caption = Traducs.Traducs.Traduc(2935)

            ' Notas and Nombre_Cliente get the widest columns, at 290 and 200, while the
            ' table-count columns are 30, except M 10, which is 40.
            .Columns("FechaSinHora_Reserva").Width = 70
            .Columns("FechaHora_Reserva").Width = 50
            .Columns("Salon").Width = 40
            .Columns("Comensales").Width = 40
            .Columns("Nombre_Cliente").Width = 200
            .Columns("Telefono_Cliente").Width = 80
            .Columns("Descuento").Width = 40
            .Columns("CantidadMesasDe_2").Width = 30
            .Columns("CantidadMesasDe_4").Width = 30
            .Columns("CantidadMesasDe_5").Width = 30
            .Columns("CantidadMesasDe_6").Width = 30
            .Columns("CantidadMesasDe_8").Width = 30
            .Columns("CantidadMesasDe_10").Width = 40
            .Columns("Notas").Width = 290

            ' {LOC} makes the mask use the current locale's date, time and decimal separators.
            .Columns("FechaSinHora_Reserva").MaskInput = "{LOC}dd/mm/yy"
            .Columns("FechaHora_Reserva").MaskInput = "{LOC}hh:mm"
            ' The Descuento mask is built at run time. If zDecimales.Porcentaje were 2, it would
            ' read {double:-2.2}, allowing a sign, two integer digits and two decimals, such as
            ' -12.50.
            .Columns("Descuento").MaskInput = "{LOC}{double:-2." & zDecimales.Porcentaje & "}"

            ' Descuento and Notas get no alignment here and keep the grid's default.
            .Columns("FechaSinHora_Reserva").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("FechaHora_Reserva").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("Salon").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("Comensales").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("Nombre_Cliente").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Telefono_Cliente").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("CantidadMesasDe_2").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("CantidadMesasDe_4").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("CantidadMesasDe_5").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("CantidadMesasDe_6").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("CantidadMesasDe_8").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("CantidadMesasDe_10").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        End With
        ' These settings are on the layout-wide Override rather than a band, so the 9-point bold
        ' Arial font applies to cells in every band.
        With _gridReservations.DisplayLayout.Override
            .CellAppearance.FontData.Name = "Arial"
            .CellAppearance.FontData.SizeInPoints = 9.0!
            .CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
        End With
        ' Binding to Reservas_Hosteleria of _dataSetReservationsMain fills the grid with that
        ' table's rows under the layout set above.
        _gridReservations.DataSource = _dataSetReservationsMain.Reservas_Hosteleria
        _labelDateFrom.Value = miFecha
    End Sub
End Class
