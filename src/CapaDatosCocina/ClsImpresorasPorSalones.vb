' Keeps the mapping of salons to printers as a header row plus one lines table, built on the
' zMantenimiento base. The constructor binds both tables, and the base hands the current rows to C
' and L1 through the typed-link overrides. The validation overrides then check each line's printer
' and design fields and reject any salon that repeats across the lines.
Imports CapaUtil

Public Class ClsImpresorasPorSalones
    Inherits zMantenimiento

    Public C As DsImpresorasPorSalones.ImpresorasPorSalonesRow
    Public L1 As DsImpresorasPorSalones.ImpresorasPorSalones_LineasRow
    Sub New()
        MyBase.New(0)

    '-----------------------------
        'Enlace con tablas vinculadas (Si hubiera que hacerlas y calcularlas)

        MyBase.EnlaceCabecera(New DsImpresorasPorSalones.ImpresorasPorSalonesDataTable)

        ' Table number 1 is the number every override below tests for, so the line checks apply
        ' only to this table.
        MyBase.EnlaceLineas(1, New DsImpresorasPorSalones.ImpresorasPorSalones_LineasDataTable, 0)

    End Sub

    Protected Overrides sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        C = dr
    End Sub
    Protected Overrides Sub EnlaceTipadoLineas(nTabla As Integer, ByRef dr As DataRow)
        If nTabla = 1 Then
            L1 = dr
        End If
    End Sub

    Protected Overrides Sub ValidarCampoLineas(nTabla As Integer, ByRef dc As DataColumn, ByRef dr As DataRow, ByRef ValorPropuesto As Object, ByRef cadError As String)

        If nTabla = 1 Then
            If dc.ColumnName = "Impresora" Then
                Dim elCod As New ClsImpresoras
                ' The code is read from the value already on L1, not from ValorPropuesto. When the
                ' printer exists, its name is copied into Descripcion so the line shows it.
                If Not elCod.Leer(L1.Impresora) Then
                    cadError = "CÓDIGO INEXISTENTE"
                Else
                    L1.Descripcion = elCod.C.Nombre
                End If
            End If

            If dc.ColumnName = "Disenyo" Then
                If L1.Disenyo = "" Then
                    cadError = "DISEÑO INCORRECTO"
                    Exit Sub
                End If

                ' The name is upper-cased first, so the prefix is compared without regard to case.
                ' It must start with MONMAT or MONDRV, followed by at most five letters, digits,
                ' hyphens or underscores.
                If System.Text.RegularExpressions.Regex.IsMatch(L1.Disenyo.ToUpper, "^(MONMAT|MONDRV)[a-zA-Z0-9\-_]{0,5}.DIS$") = False Then
                    cadError = "Nombre de Diseño no válido".ToUpper
                    Exit Sub
                End If
            End If
        End If


    End Sub
    Protected Overrides Sub ValidarTablaLineas(nTabla As Integer)
        If nTabla = 1 Then
            Dim dictio As New Dictionary(Of Integer, Decimal)
            Dim linea As DsImpresorasPorSalones.ImpresorasPorSalones_LineasRow
            Dim iDuplicados As Integer = 0
            ' Each salon is stored as a dictionary value under a running counter key, and
            ' ContainsValue does the duplicate test. For salons 3, 5, 3, the third line raises the
            ' error.
            For Each linea In Lin(1).Select
                If PuedoValidar(linea, "SALÓN REPETIDO", "Salon") Then
                    If Not dictio.ContainsValue(linea.Salon) Then
                        dictio.Add(iDuplicados, linea.Salon)
                        iDuplicados += 1
                    Else
                        ActivaError("")
                    End If
                End If
            Next
        End If
    End Sub
End Class
