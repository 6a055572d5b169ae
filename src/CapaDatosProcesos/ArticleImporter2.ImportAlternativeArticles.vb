' Imports alternative codes for existing articles from the delimited text file named in the import
' row, adding each valid line as a new alternative row of its article. The file is read whole with
' code page 1252 and split on CRLF. Each line is split on the resolved separator into article
' code, alternative code, supplier code, units and type. The checks run in order, and the first
' that fails writes a translated message with the 1-based line number and raw text to the report,
' when reporting is on, and skips the line. Each passing line is saved by its own Grabar call.
Imports CapaDatos

Partial Public Class ArticleImporter2

    Public Shared Sub ImportAlternativeArticles(ByVal BWDTImp As DsImportaciones.DTImportRow, ByVal oObjetivosEliminar As Boolean)
        Dim pRapportaje As Boolean = BWDTImp.Rapport
        Dim pFicheroRapport As String = BWDTImp.FicheroRapport
        Dim pFicheroAlternativos As String = BWDTImp.FicheroAlternativos
        Dim pSeparador As String = ResolveSeparator(BWDTImp.Separador)

        ' A missing file ends the import silently, before any report is opened.
        If My.Computer.FileSystem.FileExists(pFicheroAlternativos) = False Then Exit Sub

        ' Every later report write is guarded by the same flag, so with reporting off rejected
        ' lines leave no trace.
        If pRapportaje = True Then EventLogger.WriteLog(pFicheroRapport, oObjetivosEliminar)

        ' Used only to test whether a numeric alternative code already exists as an article code.
        Dim oBkiArt As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
        ' Differs from the first object only in its third and fifth flags; new alternatives go
        ' into its Lin(5) table and are saved through it.
        Dim oBkiAlter As New ArticuloMantenimiento(False, False, True, False, True, False, False, False, False, False, False)
        Dim dtAlternativo As New DsArticulos.Articulos_AlternativosDataTable
        Dim oAdp As New CapaUtil.zTableAdapter
        Dim sr As String
        Try
            ' Any read failure reports the file name and abandons the whole import.
            sr = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(pFicheroAlternativos, 1252)
        Catch ex As Exception
            If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7669), pFicheroAlternativos))
            Exit Sub
        End Try
        ' Lines ending in a bare LF are not separated and reach the field checks as one line.
        Dim lines() As String = Split(sr, vbCrLf)
        Dim Linea As String
        Dim BwdL() As String
        Dim i As Integer
        For i = 0 To lines.GetUpperBound(0)
            Application.DoEvents()
            Linea = lines(i).Trim
            If Linea = "" Then Continue For
            BwdL = Split(Linea, pSeparador)
            ' An upper bound below 4 means fewer than five fields; any extra fields are ignored.
            If BwdL.GetUpperBound(0) < 4 Then
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7670), i + 1, lines(i)))
                Continue For
            End If
            ' The article code must be 1 to 13 characters and purely numeric.
            If BwdL(0).Length < 1 OrElse BwdL(0).Length > 13 Then
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7671), i + 1, lines(i)))
                Continue For
            End If
            If CapaUtil.zRutinas.IsNumericoPuro(BwdL(0)) = False Then
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7672), i + 1, lines(i)))
                Continue For
            End If
            ' An over-long alternative is cut to 20 characters and reported, but the line is still
            ' imported; it is then uppercased for both comparison and storage.
            If BwdL(1).Length > 20 Then
                BwdL(1) = BwdL(1).Substring(0, 20)
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7673), i + 1, lines(i)))
            End If
            BwdL(1) = BwdL(1).ToUpper
            Dim nCodProveedor As Decimal
            If CapaUtil.zDecimales.TryParseRenverel(BwdL(2), nCodProveedor) = False Then
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7674), i + 1, lines(i)))
                Continue For
            End If
            ' The supplier must be a whole number from 0 to 999999999, so 12.5 or -3 are rejected.
            If nCodProveedor <> Int(nCodProveedor) Then
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7678), i + 1, lines(i)))
                Continue For
            End If
            If nCodProveedor < 0 Or nCodProveedor > 999999999 Then
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7680), i + 1, lines(i)))
                Continue For
            End If
            Dim nUnidades As Decimal
            If CapaUtil.zDecimales.TryParseRenverel(BwdL(3), nUnidades) = False Then
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7681), i + 1, lines(i)))
                Continue For
            End If
            nUnidades = CapaUtil.zDecimales.FUdsAlmacen(nUnidades)
            ' The type must be exactly the text "1", "2" or "3"; "01" fails.
            If BwdL(4) <> "1" And BwdL(4) <> "2" And BwdL(4) <> "3" Then
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7682), i + 1, lines(i)))
                Continue For
            End If
            ' Rejects a type 1 line with supplier 0 whose 13-digit alternative is the article's
            ' own code.
            If BwdL(1).Length = 13 AndAlso CapaUtil.zRutinas.IsNumericoPuro(BwdL(1)) = True AndAlso BwdL(4) = "1" AndAlso nCodProveedor = 0 AndAlso BwdL(1) = BwdL(0) Then
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7683), i + 1, lines(i)))
                Continue For
            End If
            ' Type 2 or 3 alternatives may never equal the article's own code, whatever the
            ' supplier.
            If (BwdL(4) = "2" Or BwdL(4) = "3") AndAlso CapaUtil.zRutinas.IsNumericoPuro(BwdL(1)) = True AndAlso BwdL(0).Length <= 13 AndAlso BwdL(1) = BwdL(0) Then
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7685), i + 1, lines(i)))
                Continue For
            End If
            ' Except for type 1 with a positive supplier, a numeric alternative of up to 13 digits
            ' must not already be an article code.
            If Not (nCodProveedor > 0 And BwdL(4) = "1") Then
                If CapaUtil.zRutinas.IsNumericoPuro(BwdL(1)) = True AndAlso BwdL(1).Length <= 13 Then
                    Dim nCodAlt As Decimal
                    CapaUtil.zDecimales.TryParseRenverel(BwdL(1), nCodAlt)
                    If oBkiArt.Leer(nCodAlt) = True Then
                        If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7687), i + 1, lines(i)))
                        Continue For
                    End If
                End If
            End If
            If BwdL(4) = "2" Or BwdL(4) = "3" Then
                ' For types 2 and 3 the alternative may not belong to any other article at all;
                ' single quotes are doubled for the SQL literal.
                Dim Condi As String = "Codigo_Alternativo = '" & BwdL(1).Replace("'", "''") & "' AND Codigo <> '" & BwdL(0) & "'"
                oAdp.Fill(dtAlternativo, "Codigo,Linea", "Articulos_Alternativos", Condi, "", True, True, "")
                If dtAlternativo.Rows.Count > 0 Then
                    If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7688), i + 1, lines(i)))
                    Continue For
                End If
            End If
            ' For every type, the same alternative with the same supplier on another article is
            ' rejected; the supplier is written as an invariant integer.
            Dim Condicion As String = "Codigo_Alternativo = '" & BwdL(1).Replace("'", "''") & "' AND Codigo_Proveedor = " & CLng(nCodProveedor).ToString(System.Globalization.CultureInfo.InvariantCulture) & " AND Codigo <> '" & BwdL(0) & "'"
            oAdp.Fill(dtAlternativo, "Codigo,Linea", "Articulos_Alternativos", Condicion, "", True, True, "")
            If dtAlternativo.Rows.Count > 0 Then
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7691), i + 1, lines(i)))
                Continue For
            End If
            Dim CodArt As Decimal
            CapaUtil.zDecimales.TryParseRenverel(BwdL(0), CodArt)
            If oBkiAlter.Leer(CodArt) = True Then
                Dim NuevAlter As DsArticulos.Articulos_AlternativosRow
                NuevAlter = oBkiAlter.Lin(5).NewRow
                NuevAlter.Codigo = CodArt
                ' The new line number is the article's highest existing Linea plus one, e.g. 41
                ' gives 42; above 99999 the line is rejected.
                Dim NuevaLinea As Decimal = oBkiAlter.Lineas_MaximoValorEntero(5, "Linea") + 1
                If NuevaLinea > 99999 Then
                    If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7692), i + 1, lines(i)))
                    Continue For
                End If
                NuevAlter.Linea = NuevaLinea
                NuevAlter.Codigo_Alternativo = BwdL(1)
                NuevAlter.Codigo_Proveedor = nCodProveedor
                NuevAlter.Unidades = nUnidades
                NuevAlter.Tipo = CInt(BwdL(4))
                oBkiAlter.Lin(5).Rows.Add(NuevAlter)
                ' On a failed save the report also carries the validation error list.
                If oBkiAlter.Grabar(False, True, True, True) = False Then
                    If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7694), i + 1, lines(i), oBkiAlter.ListaErroresValidacion()))
                    Continue For
                End If
            Else
                ' Alternatives whose article code cannot be read are reported and skipped.
                If pRapportaje = True Then EventLogger.WriteRapportLine(String.Format(Traducs.Traducs.Traduc(7696), i + 1, lines(i)))
                Continue For
            End If
        Next

    End Sub

End Class
