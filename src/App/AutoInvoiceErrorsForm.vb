' Sets up the error grid on this form as a read-only list of auto-invoice error rows. It first
' hides every column of the grid's first band, then shows nineteen named columns, setting each
' one's width, Spanish caption and display order. Two value lists are then attached so that coded
' document-type and country IDs show as readable text in dropdown-style cells. The grid must
' already be bound before this runs, because band 0 must hold every column looked up by name.
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatosProcesos
Imports ServidorJalsavelnda
Imports ControlFiscal

Public Class AutoInvoiceErrorsForm

    Dim tablaErrores As DsConfig_Autofactura.Consola_ErroresAutoFacturaDataTable
    Dim adaptadora As zTableAdapter


    ''' <summary>
    ''' Formats band 0 of Grid in place and returns nothing. Every column lookup by name expects the
    ''' bound table to have that column.
    ''' </summary>
    Private Sub MEGrid()
        With Grid.DisplayLayout.Bands(0)

            ' Rows cannot be added, moved, deleted or edited, so the grid is view-only. Clicking
            ' any cell selects the whole row rather than entering a cell.
            .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
            .Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect

            ' These colours are set on the layout-wide override, not the band override, so they
            ' apply to the active row in every band.
            Grid.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.SteelBlue
            Grid.DisplayLayout.Override.ActiveRowAppearance.ForeColor = System.Drawing.Color.WhiteSmoke

            With Grid.DisplayLayout.Bands(0)

                Dim i As Integer
                ' Hiding every column first means any column of the bound table that is not named
                ' below stays hidden.
                For i = 0 To .Columns.Count - 1

                    .Columns(i).Hidden = True

                Next

                .Columns("ID").Hidden = False
                .Columns("Terminal").Hidden = False
                .Columns("Serie").Hidden = False
                .Columns("Numero").Hidden = False
                .Columns("Codigo_Cliente").Hidden = False
                .Columns("NombreApellido_RazonFiscal").Hidden = False
                .Columns("Direccion").Hidden = False
                .Columns("CodigoPostal").Hidden = False
                .Columns("Poblacion").Hidden = False
                .Columns("ID_Pais").Hidden = False
                .Columns("ID_TipoDocumento").Hidden = False
                .Columns("NIF").Hidden = False
                .Columns("Email").Hidden = False
                .Columns("Nombre_Fiscal_Largo").Hidden = False
                .Columns("FechaOperacion").Hidden = False
                .Columns("HoraOperacion").Hidden = False
                .Columns("DescripcionError").Hidden = False
                .Columns("SerieSustitutiva").Hidden = False
                .Columns("NumeroSustitutiva").Hidden = False

                ' Widths are set per column; the error description gets the most room (500)
                ' because it holds free text.
                .Columns("ID").Width = 70
                .Columns("Terminal").Width = 60
                .Columns("Serie").Width = 80
                .Columns("Numero").Width = 70
                .Columns("Codigo_Cliente").Width = 60
                .Columns("NombreApellido_RazonFiscal").Width = 200
                .Columns("Direccion").Width = 200
                .Columns("CodigoPostal").Width = 80
                .Columns("Poblacion").Width = 100
                .Columns("ID_Pais").Width = 100
                .Columns("ID_TipoDocumento").Width = 100
                .Columns("NIF").Width = 80
                .Columns("Email").Width = 200
                .Columns("Nombre_Fiscal_Largo").Width = 300
                .Columns("FechaOperacion").Width = 70
                .Columns("HoraOperacion").Width = 60
                .Columns("DescripcionError").Width = 500
                .Columns("SerieSustitutiva").Width = 80
                .Columns("NumeroSustitutiva").Width = 70

                .Columns("ID").Header.Caption = "ID"
                .Columns("Terminal").Header.Caption = "Terminal"
                .Columns("Serie").Header.Caption = "Serie"
                .Columns("Numero").Header.Caption = "Número"
                .Columns("Codigo_Cliente").Header.Caption = "Cliente"
                .Columns("NombreApellido_RazonFiscal").Header.Caption = "Nombre Fiscal"
                .Columns("Direccion").Header.Caption = "Dirección"
                .Columns("CodigoPostal").Header.Caption = "C.P."
                .Columns("Poblacion").Header.Caption = "Población"
                .Columns("ID_Pais").Header.Caption = "País"
                .Columns("ID_TipoDocumento").Header.Caption = "Tipo Doc."
                .Columns("NIF").Header.Caption = "NIF"
                .Columns("Email").Header.Caption = "Email"
                .Columns("Nombre_Fiscal_Largo").Header.Caption = "Nombre Fiscal Ampliado"
                .Columns("FechaOperacion").Header.Caption = "Fecha Oper."
                .Columns("HoraOperacion").Header.Caption = "Hora Oper."
                .Columns("DescripcionError").Header.Caption = "Error"
                .Columns("SerieSustitutiva").Header.Caption = "Serie Sus."
                .Columns("NumeroSustitutiva").Header.Caption = "Número Sus."

                ' Positions 0 to 8 put the identifying and error fields first: ID, terminal,
                ' series, number, date, time, error, then the substitute series and number.
                ' Positions 9 to 18 hold the customer fiscal data. The sequence runs with no gaps.
                .Columns("ID").Header.VisiblePosition = 0
                .Columns("Terminal").Header.VisiblePosition = 1
                .Columns("Serie").Header.VisiblePosition = 2
                .Columns("Numero").Header.VisiblePosition = 3
                .Columns("FechaOperacion").Header.VisiblePosition = 4
                .Columns("HoraOperacion").Header.VisiblePosition = 5
                .Columns("DescripcionError").Header.VisiblePosition = 6
                .Columns("SerieSustitutiva").Header.VisiblePosition = 7
                .Columns("NumeroSustitutiva").Header.VisiblePosition = 8
                .Columns("Codigo_Cliente").Header.VisiblePosition = 9
                .Columns("NombreApellido_RazonFiscal").Header.VisiblePosition = 10
                .Columns("Direccion").Header.VisiblePosition = 11
                .Columns("CodigoPostal").Header.VisiblePosition = 12
                .Columns("Poblacion").Header.VisiblePosition = 13
                .Columns("ID_Pais").Header.VisiblePosition = 14
                .Columns("ID_TipoDocumento").Header.VisiblePosition = 15
                .Columns("NIF").Header.VisiblePosition = 16
                .Columns("Email").Header.VisiblePosition = 17
                .Columns("Nombre_Fiscal_Largo").Header.VisiblePosition = 18

                ' Text typed into the series cell is converted to upper case by the cell editor.
                .Columns("Serie").CharacterCasing = CharacterCasing.Upper

                ' The {LOC} token takes the time separator from the current locale, so the hour
                ' shows as two-digit hours and minutes.
                .Columns("HoraOperacion").MaskInput = "{LOC}hh:mm"

            End With

            With Grid.DisplayLayout
                ' "Lista1" maps the stored document-type codes 1 to 6 to their names; the column
                ' keeps the integer code and shows the matching name.
                .ValueLists.Add("Lista1")
                .ValueLists("Lista1").ValueListItems.Add(1, "N.I.F.")
                .ValueLists("Lista1").ValueListItems.Add(2, "ID Unión Europea")
                .ValueLists("Lista1").ValueListItems.Add(3, "Pasaporte")
                .ValueLists("Lista1").ValueListItems.Add(4, "ID en País de Residencia")
                .ValueLists("Lista1").ValueListItems.Add(5, "Certificado Residencia")
                .ValueLists("Lista1").ValueListItems.Add(6, "Otro Documento")
                .ValueLists("Lista1").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayText

                ' The value list is only attached when the column exists in band 0.
                If .Bands(0).Columns.Exists("ID_TipoDocumento") Then
                    .Bands(0).Columns("ID_TipoDocumento").ValueList = .ValueLists("Lista1")
                    ' The DropDownList style restricts the cell to the list's entries instead of
                    ' free text.
                    .Bands(0).Columns("ID_TipoDocumento").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                End If
            End With

            With Grid.DisplayLayout
                .ValueLists.Add("Lista2")
                ' Entry 0 displays as a blank, so a row whose country ID is 0 shows an empty cell
                ' rather than the raw number.
                .ValueLists("Lista2").ValueListItems.Add(0, " ")
                ' Each country tuple supplies the stored ID as Item1 and the display name as
                ' Item2. Entries appear in the dropdown in the order the list returns them, which
                ' follows the country name.
                For Each pais In Paises.ListaPaisesOrdenadaPorNombre
                    .ValueLists("Lista2").ValueListItems.Add(pais.Item1, pais.Item2)
                Next
                .ValueLists("Lista2").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayText

                ' Mirrors the document-type setup: the country list is bound, and the dropdown
                ' style is set, only when the ID_Pais column exists.
                If .Bands(0).Columns.Exists("ID_Pais") Then
                    .Bands(0).Columns("ID_Pais").ValueList = .ValueLists("Lista2")
                    .Bands(0).Columns("ID_Pais").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                End If
            End With

        End With
    End Sub

End Class
