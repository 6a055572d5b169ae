''' <summary>
''' The repeated-salon check of the terminal and group validators: LimpiarSalonesRepetidos starts
''' a new list, SalonRepetido adds one salon to it (0 is an empty slot and is skipped), and
''' vgHayRepetidosEnListaSalones tells whether some salon was given twice since the last start.
''' </summary>
Friend Module SalonesRepetidos

    Friend vgHayRepetidosEnListaSalones As Boolean
    Private ReadOnly SalonesVistos As New List(Of Decimal)

    Friend Sub LimpiarSalonesRepetidos()
        SalonesVistos.Clear()
        vgHayRepetidosEnListaSalones = False
    End Sub

    Friend Sub SalonRepetido(ByVal Salon As Decimal)
        If Salon = 0 Then Return
        If SalonesVistos.Contains(Salon) Then
            vgHayRepetidosEnListaSalones = True
        Else
            SalonesVistos.Add(Salon)
        End If
    End Sub

End Module
