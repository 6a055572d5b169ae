' Sets up the grids of a payment-gateway configuration form, plus a terminal search button, its
' label and two combo boxes. Each grid's first band gets a "TipoPasarelaList" value list that maps
' numeric gateway codes to "TPV" and "Handy Android", bound to its Tipo column as a validating
' dropdown, and most bands are then filtered down to just those codes. The Android entry depends
' on one flag result, showAndroid, computed once and shared by every block. Grids with receipt
' columns also get 0/1/2 print-choice lists, and a closing 0/1 list fills two combos. Each grid's
' value lists, each Tipo filter it sets and both combos are cleared before refilling, so a second
' call rebuilds that state rather than piling onto it.
Partial Public Class PaymentGatewayConfigForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents SharedControlsTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents FirstTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SecondTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' The one grid that gets no Tipo filter and whose Tipo dropdown can end up with no items at
    ''' all.
    ''' </summary>
    Friend WithEvents AndroidOnlyGrid As CapaUtil.TellaNoGrid
    Friend WithEvents GatewayBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Configured like PaytefGrid, but with the code pair 28 and 29 instead of 6 and 7.
    ''' </summary>
    Friend WithEvents TpvAndroidGrid As CapaUtil.TellaNoGrid
    Friend WithEvents AndroidBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Must run after every grid's band 0 holds the columns fetched here by key (Tipo, Descripcion,
    ''' Activo, TipoImpresion and the two receipt columns). The grid blocks don't depend on each
    ''' other. Inside a block, though, the gateway list must be in the layout's collection before
    ''' the Tipo column looks it up by key.
    ''' </summary>
    Private Sub ConfigureGatewayGrids()
        ' The search button and the label are both tied to the Terminal control. The button works
        ' against the Terminal column of Config_VisaPaylink, while the label reads Terminales,
        ' matches on Codigo and shows Descripcion.
        SearchButton.Cfg01_ControlEnlace = Terminal
        SearchButton.Cfg02_TablaSQL = "Config_VisaPaylink"
        SearchButton.Cfg03_ColumnasSQL = "Terminal"

        AssociatedLabel.Cfg01_ControlEnlace = Terminal
        AssociatedLabel.cfg02_TablaLectura = "Terminales"
        AssociatedLabel.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' Or, not OrElse, so both flag methods are called. The result is read by every block
        ' below, so a flag change after this point has no effect until the method runs again.
        Dim showAndroid As Boolean = (FeatureFlags.IsAndroidHandheldEnabled() Or FeatureFlags.IsAndroidPosEnabled())

        ' PaytefGrid sets the pattern most blocks repeat: a TPV code and an Android code, a
        ' validating dropdown, a band filter on those codes and the two receipt lists.
        With PaytefGrid.DisplayLayout.Bands(0)

            'Valuelists
            Dim gatewayTypeList As New Infragistics.Win.ValueList With {.Key = "TipoPasarelaList"}
            With gatewayTypeList
                ' The S suffix makes each DataValue a Short literal. The filter list further down
                ' holds Integer values for the same codes.
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "TPV", .DataValue = 6S})
                If showAndroid Then
                    .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Handy Android", .DataValue = 7S})
                End If
            End With
            ' Clearing first keeps a repeated call from leaving a second list under the key
            ' TipoPasarelaList. The Tipo column then fetches the list back from the collection by
            ' that key, so the Add has to come before that lookup.
            PaytefGrid.DisplayLayout.ValueLists.Clear()
            PaytefGrid.DisplayLayout.ValueLists.Add(gatewayTypeList)
            .Columns("Tipo").ValueList = PaytefGrid.DisplayLayout.ValueLists("TipoPasarelaList")
            ' DropDownValidate limits edits to the list's items. With showAndroid False, only TPV
            ' (6) can be picked for a row.
            .Columns("Tipo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            ' The filter below goes on the band's ColumnFilters. AllRowsInBand is the mode in
            ' which those band-level filters govern every row of the band as one set.
            .Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand

            Dim typeFilter = .ColumnFilters("Tipo")
            ' Emptied first so a repeated call doesn't stack a second condition on the Tipo
            ' filter.
            typeFilter.FilterConditions.Clear()
            Dim filterValues As New List(Of Integer)
            filterValues.Add(7)
            filterValues.Add(6)
            ' A row stays visible when its Tipo equals any listed value, and the order of the list
            ' doesn't matter. For rows with Tipo 6, 7 and 8, only 8 is hidden. Both codes are
            ' listed even when showAndroid is False, so rows with code 7 stay visible while the
            ' dropdown offers only TPV.
            typeFilter.FilterConditions.Add(New Infragistics.Win.UltraWinGrid.ColumnValueFilterCondition(.Columns("Tipo"), filterValues))

            ' Three choices for the establishment receipt: 0 No imprimir, 1 Imprimir, 2 Preguntar.
            ' This list is set straight on the column and is not added to the layout's collection,
            ' unlike the customer list below.
            Dim establishmentReceiptList As New Infragistics.Win.ValueList With {.Key = "TipoImpReciboEstablecimiento"}
            With establishmentReceiptList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 0})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 1})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Preguntar", .DataValue = 2})
            End With
            .Columns("ReciboEstablecimientoTipoImp").ValueList = establishmentReceiptList
            .Columns("ReciboEstablecimientoTipoImp").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            Dim customerReceiptList As New Infragistics.Win.ValueList With {.Key = "TipoImpReciboCliente"}
            With customerReceiptList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 0})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 1})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Preguntar", .DataValue = 2})
            End With
            ' Added after the earlier Clear, so this grid's collection ends up holding
            ' TipoPasarelaList and TipoImpReciboCliente.
            PaytefGrid.DisplayLayout.ValueLists.Add(customerReceiptList)
            .Columns("ReciboClienteTipoImp").ValueList = customerReceiptList
            .Columns("ReciboClienteTipoImp").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        End With

        ' Same steps as PaytefGrid with TPV 28 and Handy Android 29. Listing 29 before 28 in the
        ' filter changes nothing about which rows pass.
        With TpvAndroidGrid.DisplayLayout.Bands(0)
            'Valuelists
            Dim gatewayTypeList As New Infragistics.Win.ValueList With {.Key = "TipoPasarelaList"}
            With gatewayTypeList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "TPV", .DataValue = 28S})
                If showAndroid Then
                    .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Handy Android", .DataValue = 29S})
                End If
            End With
            TpvAndroidGrid.DisplayLayout.ValueLists.Clear()
            TpvAndroidGrid.DisplayLayout.ValueLists.Add(gatewayTypeList)
            .Columns("Tipo").ValueList = TpvAndroidGrid.DisplayLayout.ValueLists("TipoPasarelaList")
            .Columns("Tipo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            .Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand

            Dim typeFilter = .ColumnFilters("Tipo")
            typeFilter.FilterConditions.Clear()
            Dim filterValues As New List(Of Integer)
            filterValues.Add(29)
            filterValues.Add(28)
            typeFilter.FilterConditions.Add(New Infragistics.Win.UltraWinGrid.ColumnValueFilterCondition(.Columns("Tipo"), filterValues))

            Dim establishmentReceiptList As New Infragistics.Win.ValueList With {.Key = "TipoImpReciboEstablecimiento"}
            With establishmentReceiptList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 0})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 1})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Preguntar", .DataValue = 2})
            End With
            .Columns("ReciboEstablecimientoTipoImp").ValueList = establishmentReceiptList
            .Columns("ReciboEstablecimientoTipoImp").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            Dim customerReceiptList As New Infragistics.Win.ValueList With {.Key = "TipoImpReciboCliente"}
            With customerReceiptList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 0})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 1})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Preguntar", .DataValue = 2})
            End With
            TpvAndroidGrid.DisplayLayout.ValueLists.Add(customerReceiptList)
            .Columns("ReciboClienteTipoImp").ValueList = customerReceiptList
            .Columns("ReciboClienteTipoImp").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        End With


        ' CyteviaPayGrid uses codes 8 and 9 and has no receipt columns. Its print choice sits in a
        ' TipoImpresion column with its own list.
        With CyteviaPayGrid.DisplayLayout.Bands(0)
            'Valuelists
            Dim gatewayTypeList As New Infragistics.Win.ValueList With {.Key = "TipoPasarelaList"}
            With gatewayTypeList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "TPV", .DataValue = 8S})
                If showAndroid Then
                    .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Handy Android", .DataValue = 9S})
                End If
            End With

            ' Codes start at 1 here (1 No imprimir, 2 Imprimir), so a value of 0 in TipoImpresion
            ' has no matching item.
            Dim printTypeList As New Infragistics.Win.ValueList With {.Key = "TipoImp"}
            With printTypeList 'Tipo de impresión
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 1})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 2})
            End With

            ' Both lists are registered after the Clear, and the two columns below fetch them back
            ' by key, so the keys must match exactly.
            CyteviaPayGrid.DisplayLayout.ValueLists.Clear()
            CyteviaPayGrid.DisplayLayout.ValueLists.Add(gatewayTypeList)
            CyteviaPayGrid.DisplayLayout.ValueLists.Add(printTypeList)

            .Columns("Tipo").ValueList = CyteviaPayGrid.DisplayLayout.ValueLists("TipoPasarelaList")
            ' TipoImpresion gets the list but not the DropDownValidate style. In this block only
            ' Tipo is restricted to its items.
            .Columns("TipoImpresion").ValueList = CyteviaPayGrid.DisplayLayout.ValueLists("TipoImp")
            .Columns("Tipo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            .Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand

            Dim typeFilter = .ColumnFilters("Tipo")
            typeFilter.FilterConditions.Clear()
            Dim filterValues As New List(Of Integer)
            filterValues.Add(8)
            filterValues.Add(9)
            typeFilter.FilterConditions.Add(New Infragistics.Win.UltraWinGrid.ColumnValueFilterCondition(.Columns("Tipo"), filterValues))
        End With

        ' ApplePayGrid pairs TPV 3 with Handy Android 11. These two codes are not adjacent, unlike
        ' the other pairs.
        With ApplePayGrid.DisplayLayout.Bands(0)
            'Valuelists
            Dim gatewayTypeList As New Infragistics.Win.ValueList With {.Key = "TipoPasarelaList"}
            With gatewayTypeList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "TPV", .DataValue = 3S})
                If showAndroid Then
                    .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Handy Android", .DataValue = 11S})
                End If
            End With
            ApplePayGrid.DisplayLayout.ValueLists.Clear()
            ApplePayGrid.DisplayLayout.ValueLists.Add(gatewayTypeList)
            .Columns("Tipo").ValueList = ApplePayGrid.DisplayLayout.ValueLists("TipoPasarelaList")
            .Columns("Tipo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            .Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand

            Dim typeFilter = .ColumnFilters("Tipo")
            typeFilter.FilterConditions.Clear()
            Dim filterValues As New List(Of Integer)
            filterValues.Add(3)
            filterValues.Add(11)
            typeFilter.FilterConditions.Add(New Infragistics.Win.UltraWinGrid.ColumnValueFilterCondition(.Columns("Tipo"), filterValues))
        End With
        ' ProductsGrid uses TPV 15 and Handy Android 16 and has no receipt columns.
        With ProductsGrid.DisplayLayout.Bands(0)
            'Valuelists
            Dim gatewayTypeList As New Infragistics.Win.ValueList With {.Key = "TipoPasarelaList"}
            With gatewayTypeList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "TPV", .DataValue = 15S})
                If showAndroid Then
                    .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Handy Android", .DataValue = 16S})
                End If
            End With
            ProductsGrid.DisplayLayout.ValueLists.Clear()
            ProductsGrid.DisplayLayout.ValueLists.Add(gatewayTypeList)
            .Columns("Tipo").ValueList = ProductsGrid.DisplayLayout.ValueLists("TipoPasarelaList")
            .Columns("Tipo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            .Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand

            Dim typeFilter = .ColumnFilters("Tipo")
            typeFilter.FilterConditions.Clear()
            Dim filterValues As New List(Of Integer)
            filterValues.Add(15)
            filterValues.Add(16)
            typeFilter.FilterConditions.Add(New Infragistics.Win.UltraWinGrid.ColumnValueFilterCondition(.Columns("Tipo"), filterValues))

            ' Goes through the full path, but it is the same band as the With target, so the width
            ' lands on this grid's Descripcion column.
            ProductsGrid.DisplayLayout.Bands(0).Columns("Descripcion").Width = 220
        End With

        ' RefundsGrid uses codes 22 and 23 and builds receipt lists the same way as PaytefGrid,
        ' with only the customer list added to the layout's collection.
        With RefundsGrid.DisplayLayout.Bands(0)
            'Valuelists
            Dim gatewayTypeList As New Infragistics.Win.ValueList With {.Key = "TipoPasarelaList"}
            With gatewayTypeList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "TPV", .DataValue = 22S})
                If showAndroid Then
                    .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Handy Android", .DataValue = 23S})
                End If
            End With

            RefundsGrid.DisplayLayout.ValueLists.Clear()
            RefundsGrid.DisplayLayout.ValueLists.Add(gatewayTypeList)
            .Columns("Tipo").ValueList = RefundsGrid.DisplayLayout.ValueLists("TipoPasarelaList")
            .Columns("Tipo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            .Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand

            Dim typeFilter = .ColumnFilters("Tipo")
            typeFilter.FilterConditions.Clear()
            Dim filterValues As New List(Of Integer)
            filterValues.Add(23)
            filterValues.Add(22)
            typeFilter.FilterConditions.Add(New Infragistics.Win.UltraWinGrid.ColumnValueFilterCondition(.Columns("Tipo"), filterValues))

            Dim establishmentReceiptList As New Infragistics.Win.ValueList With {.Key = "TipoImpReciboEstablecimiento"}
            With establishmentReceiptList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 0})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 1})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Preguntar", .DataValue = 2})
            End With
            .Columns("ReciboEstablecimientoTipoImp").ValueList = establishmentReceiptList
            .Columns("ReciboEstablecimientoTipoImp").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            Dim customerReceiptList As New Infragistics.Win.ValueList With {.Key = "TipoImpReciboCliente"}
            With customerReceiptList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 0})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 1})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Preguntar", .DataValue = 2})
            End With
            RefundsGrid.DisplayLayout.ValueLists.Add(customerReceiptList)
            .Columns("ReciboClienteTipoImp").ValueList = customerReceiptList
            .Columns("ReciboClienteTipoImp").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        End With

        With TransactionsGrid.DisplayLayout.Bands(0)
            Dim gatewayTypeList As New Infragistics.Win.ValueList With {.Key = "TipoPasarelaList"}
            With gatewayTypeList
                ' TPV is 20 and Android is 21.
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "TPV", .DataValue = 20S})
                If showAndroid Then
                    .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Handy Android", .DataValue = 21S})
                End If
            End With
            ' As in the other blocks, the collection is emptied before the list is added and then
            ' fetched back by key for the Tipo column.
            TransactionsGrid.DisplayLayout.ValueLists.Clear()
            TransactionsGrid.DisplayLayout.ValueLists.Add(gatewayTypeList)
            .Columns("Tipo").ValueList = TransactionsGrid.DisplayLayout.ValueLists("TipoPasarelaList")
            .Columns("Tipo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            .Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand

            Dim typeFilter = .ColumnFilters("Tipo")
            typeFilter.FilterConditions.Clear()
            Dim filterValues As New List(Of Integer)
            ' Rows of type 20 (TPV) and 21 (Android) stay visible.
            filterValues.Add(20)
            filterValues.Add(21)
            typeFilter.FilterConditions.Add(New Infragistics.Win.UltraWinGrid.ColumnValueFilterCondition(.Columns("Tipo"), filterValues))

            ' Same Descripcion width as ProductsGrid and AndroidOnlyGrid.
            .Columns("Descripcion").Width = 220
        End With

        ' DebugLogGrid's list has one fixed entry, "Prosegur Pay" with code 26, and doesn't depend
        ' on showAndroid, so its dropdown always offers exactly that one choice.
        With DebugLogGrid.DisplayLayout.Bands(0)
            'Valuelists
            Dim gatewayTypeList As New Infragistics.Win.ValueList With {.Key = "TipoPasarelaList"}
            With gatewayTypeList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Prosegur Pay", .DataValue = 26S})
            End With
            DebugLogGrid.DisplayLayout.ValueLists.Clear()
            DebugLogGrid.DisplayLayout.ValueLists.Add(gatewayTypeList)
            .Columns("Tipo").ValueList = DebugLogGrid.DisplayLayout.ValueLists("TipoPasarelaList")
            .Columns("Tipo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            .Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand

            Dim typeFilter = .ColumnFilters("Tipo")
            typeFilter.FilterConditions.Clear()
            Dim filterValues As New List(Of Integer)
            filterValues.Add(26)
            ' Only rows with Tipo 26 stay visible in this band.
            typeFilter.FilterConditions.Add(New Infragistics.Win.UltraWinGrid.ColumnValueFilterCondition(.Columns("Tipo"), filterValues))

            ' Neither receipt list here is added to the layout's collection. After the Clear
            ' above, that collection holds only TipoPasarelaList.
            Dim establishmentReceiptList As New Infragistics.Win.ValueList With {.Key = "TipoImpReciboEstablecimiento"}
            With establishmentReceiptList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 0})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 1})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Preguntar", .DataValue = 2})
            End With
            .Columns("ReciboEstablecimientoTipoImp").ValueList = establishmentReceiptList
            .Columns("ReciboEstablecimientoTipoImp").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            Dim customerReceiptList As New Infragistics.Win.ValueList With {.Key = "TipoImpReciboCliente"}
            With customerReceiptList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 0})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 1})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Preguntar", .DataValue = 2})
            End With
            .Columns("ReciboClienteTipoImp").ValueList = customerReceiptList
            .Columns("ReciboClienteTipoImp").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            'Situar al principio la columna de activo
            .Columns("Activo").Header.VisiblePosition = 0
        End With

        ' AndroidOnlyGrid has one possible code, 27, and it exists only when showAndroid is True.
        ' When it is False the list is empty, so the validating Tipo dropdown offers nothing to
        ' choose.
        With AndroidOnlyGrid.DisplayLayout.Bands(0)
            Dim gatewayTypeList As New Infragistics.Win.ValueList With {.Key = "TipoPasarelaList"}
            With gatewayTypeList
                If showAndroid Then
                    .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Handy Android", .DataValue = 27S})
                End If
            End With
            ' This block sets no RowFilterMode and no Tipo filter, so rows of every Tipo value
            ' stay visible in this grid.
            AndroidOnlyGrid.DisplayLayout.ValueLists.Clear()
            AndroidOnlyGrid.DisplayLayout.ValueLists.Add(gatewayTypeList)
            .Columns("Tipo").ValueList = AndroidOnlyGrid.DisplayLayout.ValueLists("TipoPasarelaList")
            .Columns("Tipo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            .Columns("Descripcion").Width = 220

            Dim establishmentReceiptList As New Infragistics.Win.ValueList With {.Key = "TipoImpReciboEstablecimiento"}
            With establishmentReceiptList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 0})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 1})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Preguntar", .DataValue = 2})
            End With
            .Columns("ReciboEstablecimientoTipoImp").ValueList = establishmentReceiptList
            .Columns("ReciboEstablecimientoTipoImp").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate

            Dim customerReceiptList As New Infragistics.Win.ValueList With {.Key = "TipoImpReciboCliente"}
            With customerReceiptList
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 0})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 1})
                .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Preguntar", .DataValue = 2})
            End With
            .Columns("ReciboClienteTipoImp").ValueList = customerReceiptList
            .Columns("ReciboClienteTipoImp").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
        End With

        ' This list is not attached to any grid. It only supplies the items for the two combo
        ' boxes below.
        Dim printModeList As New Infragistics.Win.ValueList With {.Key = "TipoImp"}
        With printModeList 'Tipo de impresión
            ' Codes are 0 for no print and 1 for print. They match the first two receipt codes,
            ' not the 1/2 of the CyteviaPay TipoImpresion list.
            .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "No imprimir", .DataValue = 0})
            .ValueListItems.Add(New Infragistics.Win.ValueListItem With {.DisplayText = "Imprimir", .DataValue = 1})
        End With
        ' Both combos are emptied first so a repeated call doesn't add the two items again.
        TerminalModeCombo.Items.Clear()
        PaymentTypeCombo.Items.Clear()
        ' The loop adds each ValueListItem instance to both combos, so the two combos share the
        ' same two objects, carrying DataValue 0 and 1.
        Dim itemEnumerator = printModeList.ValueListItems.GetEnumerator
        While itemEnumerator.MoveNext
            Dim item As Infragistics.Win.ValueListItem = itemEnumerator.Current
            TerminalModeCombo.Items.Add(item)
            PaymentTypeCombo.Items.Add(item)
        End While
    End Sub
End Class
