' Applies bulk changes to tariff price columns from a checked list of tariffs. When the accept
' button is pressed, the handler reads the source price, the copy mode and the variation settings
' from the form's controls. For each checked entry it looks up a column key and passes it to one
' of two TariffColumnUpdater instances: the article one normally, or the family one when
' isFamilyMode is set. An entry's text becomes a key through its position in a name array, and
' that position is used as a key into priceKeys, so priceKeys and the name arrays must be filled
' in matching order before the button is used. A wait splash is shown while the updates run and is
' hidden in a Finally block before the form closes.
Partial Public Class MassPriceForm

#Region " Declaraciones "

    Dim selectedIndices As System.Windows.Forms.CheckedListBox.CheckedIndexCollection
    ''' <summary>
    ''' Looked up with Integer keys of two kinds: the PriceSelector value, and a checked entry's
    ''' position in a name array. Both kinds must therefore share one numbering. A missing key
    ''' returns Nothing, and calling ToString on Nothing throws.
    ''' </summary>
    Dim priceKeys As Hashtable
    Dim isFamilyMode As Boolean 'Si es verdadero recorre las tarifas de familias y subfamilias que son llevadas en la tabla como familia a nivel de Id
    Private keyboardForm As CapaUtil.zFormTeclado
    ''' <summary>
    ''' Display texts of the tariffs, one array per flag group. namesSur is searched when IsSur is
    ''' on, namesCha for IsCha or IsCar, and namesFs for IsFsc or IsFsb.
    ''' </summary>
    Dim namesSur() As String
    Dim namesFs() As String
    Dim namesCha() As String
    ' The tariff columns of the articles and of the families, changed in bulk.
    Private articleTariffs As New TariffColumnUpdater("Articulos", "Codigo")
    Private familyTariffs As New TariffColumnUpdater("Familias", "Codigo")


#End Region

#Region " Validar Datos "

    ''' <summary>
    ''' Performs every write through articleTariffs or familyTariffs and closes the form afterwards.
    ''' An exception from any lookup or update propagates out of the handler after the splash is
    ''' hidden, so writes made before the failure remain and the form stays open.
    ''' </summary>
    Private Sub AcceptButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim splash As New CapaUtil.SplashEspere
        splash.zMostrar(Traducs.Traducs.Traduc(3639))
        Try

        Dim priceType, variationMode As Integer
        Dim variation As Decimal
        Dim rounding As Decimal

        priceType = PriceSelector.Value

        ' Option 0 takes the value from PercentInput and option 1 from AmountInput. Any other
        ' option leaves variation at zero, but variationMode is still passed on unchanged.
        variationMode = PercentAmountOption.Value()
        If variationMode = 0 Then variation = PercentInput.ValueDecimal
        If variationMode = 1 Then variation = AmountInput.ValueDecimal

        rounding = RoundingInput.ValueDecimal '(redondeo a multiplo de)
        Dim checkedIndices As System.Windows.Forms.CheckedListBox.CheckedIndexCollection
        ' The loops count with CheckedIndices but read CheckedItems at the same position, so both
        ' collections must describe the same checked entries.
        checkedIndices = PriceList.CheckedIndices

        Dim itemText As String

        If Not (isFamilyMode) Then

            ' Mode 0 passes only source and target keys, mode 1 passes only the target with the
            ' variation settings, and mode 2 passes source, target and variation. Any other value
            ' writes nothing, yet the form still closes.
            Select Case CInt(CopyModeOption.Value)

                Case 0  'COPIAR
                    GroupPriceSelector.Text = Traducs.Traducs.Traduc(3630)
                    GroupPrices.Text = Traducs.Traducs.Traduc(3631) 'Precios
                    ' Below 96 the selector value itself is the priceKeys key. The values 97 and
                    ' 99 use the fixed column names "UPC" and "PMC". The values 96, 98 and
                    ' anything above 99 write nothing in article mode.
                    If priceType < 96 Then

                        For i As Integer = 0 To checkedIndices.Count - 1
                            itemText = PriceList.CheckedItems.Item(i)

                            ' Example: with priceType 3 and a checked text found at position 5 of
                            ' namesSur, the call receives priceKeys(3) as the source and
                            ' priceKeys(5) as the target. A text absent from the array gives
                            ' position -1, and the lookup then fails unless -1 is a key.
                            If FeatureFlags.IsSur() Then articleTariffs.zoAct_ValCampo_Basica(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesSur, itemText)).ToString)

                            ' These flag checks are independent Ifs rather than ElseIf. If several
                            ' groups are on, one entry is written once per matching array, and if
                            ' none are on, the loop writes nothing.
                            If FeatureFlags.IsCha() OrElse FeatureFlags.IsCar() Then articleTariffs.zoAct_ValCampo_Basica(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesCha, itemText)).ToString)

                            If FeatureFlags.IsFsc() OrElse FeatureFlags.IsFsb() Then articleTariffs.zoAct_ValCampo_Basica(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesFs, itemText)).ToString)

                        Next
                    End If

                    ' The fixed name "UPC" replaces the priceKeys lookup for the source, while the
                    ' target is still resolved from the checked text.
                    If priceType = 97 Then
                        For i As Integer = 0 To checkedIndices.Count - 1
                            itemText = PriceList.CheckedItems.Item(i)

                            If FeatureFlags.IsSur() Then articleTariffs.zoAct_ValCampo_Basica("UPC", priceKeys.Item(Array.IndexOf(namesSur, itemText)).ToString)

                            If FeatureFlags.IsCha() OrElse FeatureFlags.IsCar() Then articleTariffs.zoAct_ValCampo_Basica("UPC", priceKeys.Item(Array.IndexOf(namesCha, itemText)).ToString)

                            If FeatureFlags.IsFsc() OrElse FeatureFlags.IsFsb() Then articleTariffs.zoAct_ValCampo_Basica("UPC", priceKeys.Item(Array.IndexOf(namesFs, itemText)).ToString)

                        Next
                    End If

                    If priceType = 99 Then
                        For i As Integer = 0 To checkedIndices.Count - 1
                            itemText = PriceList.CheckedItems.Item(i)

                            If FeatureFlags.IsSur() Then articleTariffs.zoAct_ValCampo_Basica("PMC", priceKeys.Item(Array.IndexOf(namesSur, itemText)).ToString)

                            If FeatureFlags.IsCha() OrElse FeatureFlags.IsCar() Then articleTariffs.zoAct_ValCampo_Basica("PMC", priceKeys.Item(Array.IndexOf(namesCha, itemText)).ToString)

                            If FeatureFlags.IsFsc() OrElse FeatureFlags.IsFsb() Then articleTariffs.zoAct_ValCampo_Basica("PMC", priceKeys.Item(Array.IndexOf(namesFs, itemText)).ToString)

                        Next
                    End If
                ' priceType is not read in this mode. Each checked column is changed in place with
                ' the variation, rounding and the IncDecOption value read when each call is made.
                Case 1  'CAMBIAR EN TODOS
                    For i As Integer = 0 To checkedIndices.Count - 1
                        itemText = PriceList.CheckedItems.Item(i)

                        If FeatureFlags.IsSur() Then articleTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(Array.IndexOf(namesSur, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                        If FeatureFlags.IsCha() OrElse FeatureFlags.IsCar() Then articleTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(Array.IndexOf(namesCha, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                        If FeatureFlags.IsFsc() OrElse FeatureFlags.IsFsb() Then articleTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(Array.IndexOf(namesFs, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                    Next
                Case 2 'COPIAR Y CAMBIAR
                    ' Uses the same source rules as mode 0: below 96 the source comes from
                    ' priceKeys, and 97 and 99 map to "UPC" and "PMC". The six-argument overload
                    ' receives the source key ahead of the target.
                    If priceType < 96 Then
                        For i As Integer = 0 To checkedIndices.Count - 1
                            itemText = PriceList.CheckedItems.Item(i)

                            If FeatureFlags.IsSur() Then articleTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesSur, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                            If FeatureFlags.IsCha() OrElse FeatureFlags.IsCar() Then articleTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesCha, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                            If FeatureFlags.IsFsc() OrElse FeatureFlags.IsFsb() Then articleTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesFs, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                        Next
                    End If

                    If priceType = 97 Then
                        For i As Integer = 0 To checkedIndices.Count - 1
                            itemText = PriceList.CheckedItems.Item(i)

                            If FeatureFlags.IsSur() Then articleTariffs.zoAct_ValCampo_Variacion("UPC", priceKeys.Item(Array.IndexOf(namesSur, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                            If FeatureFlags.IsCha() OrElse FeatureFlags.IsCar() Then articleTariffs.zoAct_ValCampo_Variacion("UPC", priceKeys.Item(Array.IndexOf(namesCha, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                            If FeatureFlags.IsFsc() OrElse FeatureFlags.IsFsb() Then articleTariffs.zoAct_ValCampo_Variacion("UPC", priceKeys.Item(Array.IndexOf(namesFs, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                        Next
                    End If
                    ' The value 98 has no branch here either, so choosing it in mode 2 leaves the
                    ' article columns untouched.
                    If priceType = 99 Then
                        For i As Integer = 0 To checkedIndices.Count - 1
                            itemText = PriceList.CheckedItems.Item(i)

                            If FeatureFlags.IsSur() Then articleTariffs.zoAct_ValCampo_Variacion("PMC", priceKeys.Item(Array.IndexOf(namesSur, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                            If FeatureFlags.IsCha() OrElse FeatureFlags.IsCar() Then articleTariffs.zoAct_ValCampo_Variacion("PMC", priceKeys.Item(Array.IndexOf(namesCha, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                            If FeatureFlags.IsFsc() OrElse FeatureFlags.IsFsb() Then articleTariffs.zoAct_ValCampo_Variacion("PMC", priceKeys.Item(Array.IndexOf(namesFs, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                        Next
                    End If

                ' Mode values outside 0 to 2 fall here, and the handler continues to close the
                ' form.
                Case Else
            End Select


        Else 'Es verdadero, están presentes las tarifas de familias

            ' Family mode has no 96 threshold. priceType is always used directly as a priceKeys
            ' key, so 97 and 99 go through the table instead of the literal "UPC" and "PMC" names.
            ' There is no Case Else, so other mode values write nothing.
            Select Case CInt(Me.CopyModeOption.Value)
                Case 0  'COPIAR
                    ' Same label texts as article mode 0. They are set just before the form
                    ' closes.
                    GroupPriceSelector.Text = Traducs.Traducs.Traduc(3630)
                    GroupPrices.Text = Traducs.Traducs.Traduc(3631) 'Precios
                    For i As Integer = 0 To checkedIndices.Count - 1
                        itemText = PriceList.CheckedItems.Item(i)

                        ' familyTariffs receives the same source and target key pair that
                        ' articleTariffs would receive in article mode 0. The choice of name array
                        ' follows the same flag rules.
                        If FeatureFlags.IsSur() Then familyTariffs.zoAct_ValCampo_Basica(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesSur, itemText)).ToString)

                        If FeatureFlags.IsCha() OrElse FeatureFlags.IsCar() Then familyTariffs.zoAct_ValCampo_Basica(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesCha, itemText)).ToString)

                        If FeatureFlags.IsFsc() OrElse FeatureFlags.IsFsb() Then familyTariffs.zoAct_ValCampo_Basica(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesFs, itemText)).ToString)

                    Next
                Case 1  'CAMBIAR EN TODOS
                    For i As Integer = 0 To checkedIndices.Count - 1
                        itemText = PriceList.CheckedItems.Item(i)

                        ' The target column of each family row is varied in place, with the same
                        ' variationMode, variation and rounding values used in article mode.
                        If FeatureFlags.IsSur() Then familyTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(Array.IndexOf(namesSur, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                        If FeatureFlags.IsCha() OrElse FeatureFlags.IsCar() Then familyTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(Array.IndexOf(namesCha, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                        If FeatureFlags.IsFsc() OrElse FeatureFlags.IsFsb() Then familyTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(Array.IndexOf(namesFs, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                    Next
                Case 2 'COPIAR Y CAMBIAR
                    For i As Integer = 0 To checkedIndices.Count - 1
                        itemText = PriceList.CheckedItems.Item(i)

                        ' Copy-and-change for families uses priceKeys(priceType) as the source for
                        ' every priceType value, including 97 and 99.
                        If FeatureFlags.IsSur() Then familyTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesSur, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                        If FeatureFlags.IsCha() OrElse FeatureFlags.IsCar() Then familyTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesCha, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                        If FeatureFlags.IsFsc() OrElse FeatureFlags.IsFsb() Then familyTariffs.zoAct_ValCampo_Variacion(priceKeys.Item(priceType).ToString, priceKeys.Item(Array.IndexOf(namesFs, itemText)).ToString, variationMode, variation, rounding, IncDecOption.Value())

                    Next

            End Select


        End If
        Finally
            ' Runs on both success and failure, so the wait splash never stays visible after an
            ' exception.
            splash.zOcultar()
        End Try
        ' Reached only when no exception occurred, because a thrown exception leaves the handler
        ' after the Finally block runs.
        Me.Close()
    End Sub

#End Region


End Class
