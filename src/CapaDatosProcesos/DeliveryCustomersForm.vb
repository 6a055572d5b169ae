' Prepares the customer grid for display in card view, using the layout and column set the grid
' already has. AsignarTituloColumnas first hides every column and then reveals those whose header
' caption matches an entry in _Columnas. It scales fonts and card width by the ClsAutoScale
' proportions, replaces raw field captions with Traduc texts, fixes the column order, and attaches
' dropdown lists for document type and country of residence. _Columnas must be filled, and the
' band's columns must exist, before the method runs.
Imports Infragistics
Imports CapaUtil
Imports CapaDatos
Imports Traducs.Traducs

Partial Public Class DeliveryCustomersForm


    Private fila As Object
    Private _Cargo As Boolean = False

    ''' <summary>
    ''' Captions of the columns to show; AsignarTituloColumnas compares each against the grid's
    ''' untranslated header captions after trimming both sides.
    ''' </summary>
    Private _Columnas As String()
    Private _ConsultaInicial As String
    Private VocesFoco As zClsFoco


#Region "Inicializaciones"

    ''' <summary>
    ''' Runs every step against band 0 in a fixed order: visibility, fonts, card view, captions,
    ''' positions, value lists, then activation and appearance.
    ''' </summary>
    Private Sub AsignarTituloColumnas()
        ' Paired with ResumeLayout at the end so the many layout changes below are applied
        ' together rather than one by one.
        CustomerGrid.SuspendLayout()
        Dim i As Integer, ii As Integer

        '01/03/2023: Primero las oculto todas para evitar que si va llegando de uno en uno el orden sea incorrecto.
        For ii = 0 To CustomerGrid.DisplayLayout.Bands(0).Columns.Count - 1
            CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Hidden = True
        Next

        ' Each column is checked against every name in _Columnas, so a column whose caption
        ' matches no entry stays hidden from the first loop. A repeated name just reveals the same
        ' column again.
        For ii = 0 To CustomerGrid.DisplayLayout.Bands(0).Columns.Count - 1
            For i = 0 To _Columnas.GetUpperBound(0)
                If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption.Trim = _Columnas(i).Trim Then
                    CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Hidden = False
                    CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Appearance.FontData.Name = "Arial"
                    ' The 9-point header size follows the screen proportion, e.g. 9 × 1.5 = 13.5,
                    ' which CInt rounds to even, giving 14; 9 × 1.25 = 11.25 gives 11.
                    CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Appearance.FontData.SizeInPoints = CInt(9 * ClsAutoScale.ProporcionHeight)
                End If
            Next
        Next

        'Tamaño fuente de las celdas
        CustomerGrid.DisplayLayout.Override.CellAppearance.FontData.SizeInPoints = CInt(11 * ClsAutoScale.ProporcionHeight)

        '09/05/2025: Pone el grid en vista de card
        CustomerGrid.DisplayLayout.Bands(0).CardSettings.Width = CInt(430 * ClsAutoScale.ProporcionWidth)
        ' The card width scales the same way, e.g. 430 × 2 = 860.
        CustomerGrid.DisplayLayout.Bands(0).CardView = True

        ' Must come after the visibility loop, because that loop matches the raw field captions
        ' and these lines overwrite them with Traduc text. Here the comparison is exact, without
        ' Trim, and a caption not listed keeps its raw name.
        For ii = 0 To CustomerGrid.DisplayLayout.Bands(0).Columns.Count - 1
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Codigo" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(3428)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Nombre" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(7)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Codigo_Calle" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(10822)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Direccion" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(3993)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Numero" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(5032)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Codigo_Postal" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(9185)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Poblacion" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(3996)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Tel_Fijo" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(9188)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Tel_Movil" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(9189)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "CodigoPaisResidencia_Cliente" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(18798)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "TipoDocumento_Cliente" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(2299)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Nif" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(11315)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Notas" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(4877)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Codigo_Calle_Envio" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(11381)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Direccion_Envio" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(10933)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Numero_Envio" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(10935)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Codigo_Postal_Envio" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(11384)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Poblacion_Envio" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(10938)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Tel_Fijo_Envio" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(10971)
            If CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = "Tel_Movil_Envio" Then CustomerGrid.DisplayLayout.Bands(0).Columns(ii).Header.Caption = Traduc(10973)
        Next

        ' Positions are set through column keys rather than captions, so they still resolve after
        ' translation; the listed columns get visible positions 0 to 19 in this order.
        CustomerGrid.DisplayLayout.Bands(0).Columns("Codigo").Header.VisiblePosition = 0
        CustomerGrid.DisplayLayout.Bands(0).Columns("Nombre").Header.VisiblePosition = 1
        CustomerGrid.DisplayLayout.Bands(0).Columns("Codigo_Calle").Header.VisiblePosition = 2
        CustomerGrid.DisplayLayout.Bands(0).Columns("Direccion").Header.VisiblePosition = 3
        CustomerGrid.DisplayLayout.Bands(0).Columns("Numero").Header.VisiblePosition = 4
        CustomerGrid.DisplayLayout.Bands(0).Columns("Codigo_Postal").Header.VisiblePosition = 5
        CustomerGrid.DisplayLayout.Bands(0).Columns("Poblacion").Header.VisiblePosition = 6
        CustomerGrid.DisplayLayout.Bands(0).Columns("Tel_Fijo").Header.VisiblePosition = 7
        CustomerGrid.DisplayLayout.Bands(0).Columns("Tel_Movil").Header.VisiblePosition = 8
        CustomerGrid.DisplayLayout.Bands(0).Columns("CodigoPaisResidencia_Cliente").Header.VisiblePosition = 9
        CustomerGrid.DisplayLayout.Bands(0).Columns("TipoDocumento_Cliente").Header.VisiblePosition = 10
        CustomerGrid.DisplayLayout.Bands(0).Columns("Nif").Header.VisiblePosition = 11
        CustomerGrid.DisplayLayout.Bands(0).Columns("Notas").Header.VisiblePosition = 12
        CustomerGrid.DisplayLayout.Bands(0).Columns("Codigo_Calle_Envio").Header.VisiblePosition = 13
        CustomerGrid.DisplayLayout.Bands(0).Columns("Direccion_Envio").Header.VisiblePosition = 14
        CustomerGrid.DisplayLayout.Bands(0).Columns("Numero_Envio").Header.VisiblePosition = 15
        CustomerGrid.DisplayLayout.Bands(0).Columns("Codigo_Postal_Envio").Header.VisiblePosition = 16
        CustomerGrid.DisplayLayout.Bands(0).Columns("Poblacion_Envio").Header.VisiblePosition = 17
        CustomerGrid.DisplayLayout.Bands(0).Columns("Tel_Fijo_Envio").Header.VisiblePosition = 18
        CustomerGrid.DisplayLayout.Bands(0).Columns("Tel_Movil_Envio").Header.VisiblePosition = 19

        With CustomerGrid.DisplayLayout
            'Monto el combo de Tipo de documento
            .ValueLists.Add("Lista1")
            ' The cell stores the numeric key (1 to 6) and the list maps it to the label shown.
            .ValueLists("Lista1").ValueListItems.Add(1, "N.I.F.")
            .ValueLists("Lista1").ValueListItems.Add(2, "ID Unión Europea")
            .ValueLists("Lista1").ValueListItems.Add(3, "Pasaporte")
            .ValueLists("Lista1").ValueListItems.Add(4, "ID en País de Residencia")
            .ValueLists("Lista1").ValueListItems.Add(5, "Certificado Residencia")
            .ValueLists("Lista1").ValueListItems.Add(6, "Otro Documento")
            ' DisplayText makes the grid show the label instead of the stored number.
            .ValueLists("Lista1").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayText
            ' The list is bound only when the column exists; DropDownList lets the user pick from
            ' the list but not type free text.
            If .Bands(0).Columns.Exists("TipoDocumento_Cliente") Then
                .Bands(0).Columns("TipoDocumento_Cliente").ValueList = .ValueLists("Lista1")
                .Bands(0).Columns("TipoDocumento_Cliente").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
            End If
        End With

        With CustomerGrid.DisplayLayout
            .ValueLists.Add("Lista2")
            ' Key 0 with a blank label gives a selectable empty choice for a customer with no
            ' country of residence.
            .ValueLists("Lista2").ValueListItems.Add(0, " ")
            Dim p As (Integer, String)
            ' Each pair supplies the country code as the stored value and the name as the label,
            ' added in the order the list returns them.
            For Each p In ControlFiscal.Paises.ListaPaisesOrdenadaPorNombre
                .ValueLists("Lista2").ValueListItems.Add(p.Item1, p.Item2)
            Next
            .ValueLists("Lista2").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayText
            If .Bands(0).Columns.Exists("CodigoPaisResidencia_Cliente") Then
                .Bands(0).Columns("CodigoPaisResidencia_Cliente").ValueList = .ValueLists("Lista2")
                .Bands(0).Columns("CodigoPaisResidencia_Cliente").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
            End If
        End With

        ' Columns(0) is the first column in the collection, not necessarily the one at visible
        ' position 0; disabling it makes its cells unselectable and uneditable.
        Me.CustomerGrid.DisplayLayout.Bands(0).Columns(0).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled

        ' A white active row keeps the highlight on the active cell alone, shown in LemonChiffon
        ' with black text.
        Me.CustomerGrid.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.White
        Me.CustomerGrid.DisplayLayout.Override.ActiveCellAppearance.BackColor = Color.LemonChiffon
        Me.CustomerGrid.DisplayLayout.Override.ActiveCellAppearance.ForeColor = Color.Black

        ' Only the first row's height is set, and the guard skips it when the grid has no rows.
        If Me.CustomerGrid.Rows.Count > 0 Then
            Me.CustomerGrid.Rows(0).Height = CInt(25 * ClsAutoScale.ProporcionHeight)
        End If

        ' Blocks adding and deleting rows from the grid; editing existing cells is left to the
        ' grid's other settings.
        Me.CustomerGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.CustomerGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False

        Me.CustomerGrid.ResumeLayout()
    End Sub

#End Region


End Class
