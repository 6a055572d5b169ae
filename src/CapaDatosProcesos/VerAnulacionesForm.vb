' Sets up the display of the cancelled-lines grid on a form that builds on
' CapaUtil.FormBaseVisualConPie. ConfigurarGrid makes the grid read-only and shows its root band.
' It adds a TipoAnulacion column if the band lacks one, hides every column, then shows a fixed set
' of fourteen with translated captions, widths, order and input masks. The form also declares
' fields for a principal and an auxiliary selected row, their unit counts and a document number,
' which the grid setup does not read.
Imports System.ServiceModel
Imports CapaRecursos.BotonNaranja
Imports CrystalDecisions.CrystalReports.Engine
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid

Public Class VerAnulacionesForm
    Inherits CapaUtil.FormBaseVisualConPie
    Private LineaAnuladaPrincipalSeleccionada As UltraGridRow
    Private LineaAnuladaAuxiliarSeleccionada As UltraGridRow
    Private UnidadesAnuladasSeleccionadasPrincipal As Decimal
    Private UnidadesAnuladasSeleccionadasAuxiliar As Decimal
    Private NumDoc As String

    ''' <summary>
    ''' Touches only layout, not data, and expects band 0 to already hold the bound columns named
    ''' below.
    ''' </summary>
    Private Sub ConfigurarGrid()
        With Me.GridLineas.DisplayLayout.Override
            ' CheckOnExpand shows the expand indicator but checks for child rows only when a row
            ' is expanded.
            .ExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
            ' Adding, deleting and updating are all turned off, so the grid is for viewing only.
            .AllowAddNew = AllowAddNew.No
            .AllowDelete = DefaultableBoolean.False
            .AllowUpdate = DefaultableBoolean.False
            .HeaderAppearance.FontData.SizeInPoints = 8.0
            .HeaderAppearance.FontData.Name = "Arial"
        End With

        'Desplegamos el grid de anulaciones
        With Me.GridLineas.DisplayLayout.Bands(0)
            ' Band 0 is the root band, and the columns set up below belong to it.
            .Hidden = False
            'Agregamos la columna de nuevo
            If Not .Columns.Exists("TipoAnulacion") Then
                .Columns.Add("TipoAnulacion")
            End If
            ' Hiding every column first also hides any extra columns from the data source, so only
            ' the whitelist unhidden below stays visible.
            For s As Int32 = 0 To .Columns.Count - 1
                .Columns(s).Hidden = True
            Next
            .Columns("Fecha").Hidden = False
            .Columns("Hora_Anulacion").Hidden = False
            .Columns("Turno").Hidden = False
            .Columns("Empleado_Linea").Hidden = False
            .Columns("Hora_Linea").Hidden = False
            .Columns("Empleado_Anulacion").Hidden = False
            .Columns("PLU").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Hidden = False
            .Columns("Total_Linea").Hidden = False
            .Columns("TipoAnulacion").Hidden = False
            .Columns("Enviada_Imp_Aux").Hidden = False
            .Columns("Comprobante_Emitido").Hidden = False
            .Columns("Motivo").Hidden = False

            ' Most captions come from Traduc by numeric ID, while Turno and TipoAnulacion use
            ' short fixed captions to fit their narrow columns.
            .Columns("Fecha").Header.Caption = Traducs.Traducs.Traduc(24)
            .Columns("Hora_Anulacion").Header.Caption = Traducs.Traducs.Traduc(22573)
            .Columns("Turno").Header.Caption = "T."
            .Columns("Empleado_Linea").Header.Caption = Traducs.Traducs.Traduc(22574)
            .Columns("Hora_Linea").Header.Caption = Traducs.Traducs.Traduc(22575)
            .Columns("Empleado_Anulacion").Header.Caption = Traducs.Traducs.Traduc(22576)
            .Columns("PLU").Header.Caption = Traducs.Traducs.Traduc(407)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(2663)
            .Columns("Total_Linea").Header.Caption = Traducs.Traducs.Traduc(1072)
            .Columns("TipoAnulacion").Header.Caption = "TL"
            .Columns("Enviada_Imp_Aux").Header.Caption = Traducs.Traducs.Traduc(8517)
            .Columns("Comprobante_Emitido").Header.Caption = Traducs.Traducs.Traduc(2872)
            .Columns("Motivo").Header.Caption = Traducs.Traducs.Traduc(621)

            ' Widths are in pixels, and Motivo gets the most room at 300.
            .Columns("Fecha").Width = 70
            .Columns("Hora_Anulacion").Width = 60
            .Columns("Turno").Width = 30
            .Columns("Empleado_Linea").Width = 60
            .Columns("Hora_Linea").Width = 100
            .Columns("Empleado_Anulacion").Width = 60
            .Columns("PLU").Width = 90
            .Columns("Descripcion").Width = 150
            .Columns("Unidades").Width = 50
            .Columns("Total_Linea").Width = 60
            .Columns("TipoAnulacion").Width = 30
            .Columns("Enviada_Imp_Aux").Width = 50
            .Columns("Comprobante_Emitido").Width = 50
            .Columns("Motivo").Width = 300

            ' Positions 0 to 13 fix the left-to-right order, whatever order the columns have in
            ' the data source.
            .Columns("Fecha").Header.VisiblePosition = 0
            .Columns("Hora_Anulacion").Header.VisiblePosition = 1
            .Columns("Turno").Header.VisiblePosition = 2
            .Columns("Empleado_Linea").Header.VisiblePosition = 3
            .Columns("Hora_Linea").Header.VisiblePosition = 4
            .Columns("Empleado_Anulacion").Header.VisiblePosition = 5
            .Columns("PLU").Header.VisiblePosition = 6
            .Columns("Descripcion").Header.VisiblePosition = 7
            .Columns("Unidades").Header.VisiblePosition = 8
            .Columns("Total_Linea").Header.VisiblePosition = 9
            .Columns("TipoAnulacion").Header.VisiblePosition = 10
            .Columns("Enviada_Imp_Aux").Header.VisiblePosition = 11
            .Columns("Comprobante_Emitido").Header.VisiblePosition = 12
            .Columns("Motivo").Header.VisiblePosition = 13

            ' {LOC} applies the current culture's separators. Hora_Anulacion shows only the time,
            ' while Hora_Linea also shows the date.
            .Columns("Hora_Anulacion").MaskInput = "{LOC}hh:mm"
            .Columns("Hora_Linea").MaskInput = "{LOC}dd/mm/yy hh:mm"
            ' The mask is built at run time, so if Uds were 2 it would become
            ' "{LOC}{double:-10.2}": an optional minus sign, up to 10 integer digits and 2
            ' decimals.
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Total_Linea").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Precio & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right
            ' Right-aligning the quantity and amount columns lines up their decimal places.
            .Columns("Total_Linea").CellAppearance.TextHAlign = HAlign.Right
        End With

    End Sub
End Class
