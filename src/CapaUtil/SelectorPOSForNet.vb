' Lets the user choose a device of a given type by name. When none is listed, it shows a message
' and reports cancellation. Otherwise it fills a table of positions and names, shows the selection
' form, and maps the chosen position back to its name.
Imports Perifericos.PosForNet
Imports Traducs.Traducs

Public NotInheritable Class SelectorPOSForNet
    Public Shared Function SeleccionaDispositivo(ByVal Tipo As TipoDispositivo, ByRef Cancel As Boolean) As String
        Dim IndexSeleccionado As Object = Nothing
        Dim dtDispositivos As New DataTable
        Dim lstString As List(Of String) = ListarDispositivos(Tipo)
        If lstString.Count = 0 Then
            zInterCU.MessageBoxOk(Traduc(7476), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Cancel = True
            Return ""
        End If

        dtDispositivos.Columns.Add("Codigo", GetType(Integer))
        dtDispositivos.Columns.Add("Descripcion", GetType(String))
        For i = 0 To lstString.Count - 1
            Dim r As DataRow = dtDispositivos.NewRow
            ' Codigo stores the list position, so the selected value indexes straight back into
            ' lstString.
            r("Codigo") = i
            r("Descripcion") = lstString(i)
            dtDispositivos.Rows.Add(r)
        Next

        Using FormTpvSelectorCurrency As New FormTpvLecturasRestyling
            FormTpvSelectorCurrency.Seleccionar(dtDispositivos, Traduc(7478), IndexSeleccionado, Cancel)
        End Using

        If Cancel Then
            Return ""
        Else
            ' Seleccionar fills IndexSeleccionado by reference as an Object, and CInt turns it
            ' back into the position.
            Return lstString(CInt(IndexSeleccionado))
        End If
    End Function
End Class
