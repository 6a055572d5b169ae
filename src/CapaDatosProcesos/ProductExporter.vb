' Writes DataTable rows to text files: supplier delivery lines, department, subdepartment and
' group records, and articles. Each of the three private functions takes the same path. It
' defaults the separator, checks the target directory and the table, opens path\archivo for
' overwrite in code page 1252, then walks the rows and, within each row, the columns in table
' order, picking fields by column Caption. They share no state. Each returns an empty string on
' success or on a skipped export, and a message string when the directory is missing or the file
' cannot be opened; errors raised while writing rows propagate after the file is closed.
Imports CapaDatos
Imports CapaUtil

Public Class ProductExporter

    Public Event MessageReported As MessageHandler
    Public Delegate Sub MessageHandler(msg As String)

    ''' <summary>
    ''' Writes one delimited line per supplier delivery row, holding only the columns whose Caption
    ''' is in the list below. Fields appear in the table's column order, not in the order of the If
    ''' blocks, and each field is followed by the separator, including the last one. Returns "" on
    ''' success, on an empty table, or when there is no table and soloEstructura is False.
    ''' </summary>
    Private Function fexportarDescargasProveedores(ByVal reTable As DataTable,
                                                   ByVal path As String,
                                                   ByVal archivo As String,
                                                   ByVal SepCampos As String,
                                                   ByVal soloEstructura As Boolean,
                                                   ByVal exportarBDP As Boolean) As String

        'CONVERTIDO PARA TPV

        Dim iCod_IVA As Decimal
        Dim iPorc_Recargo As Decimal
        Dim iPVP As Decimal
        Dim pvp As String
        Dim iDto As Decimal
        Dim iDto1 As Decimal
        Dim iDto2 As Decimal
        Dim iDto3 As Decimal
        Dim iDto4 As Decimal
        Dim iDto5 As Decimal
        Dim writer As IO.StreamWriter
        Dim dr As DataRow
        Dim i As Integer
        Dim reCadena As String
        Dim control As Boolean

        ' An empty separator becomes a single space, so fields are never written back to back.
        If SepCampos = "" Then SepCampos = " "
        ' The directory is checked before the table or file is touched, and the problem is
        ' reported as a return value rather than an exception.
        If Not My.Computer.FileSystem.DirectoryExists(path) Then
            fexportarDescargasProveedores = "Directorio Inexistente"
            Exit Function
        End If
        ' A table with no rows exits before the file is opened, so any existing file is left
        ' untouched. A missing table exits only when soloEstructura is False. With soloEstructura
        ' True it goes on and creates an empty file.
        If reTable IsNot Nothing Then
            If reTable.Rows.Count <= 0 Then
                fexportarDescargasProveedores = ""
                Exit Function
            End If
        ElseIf soloEstructura = False Then
            fexportarDescargasProveedores = ""
            Exit Function
        End If

        reCadena = ""
        Try
            ' False means overwrite: an existing file of that name is truncated. An open failure
            ' (bad name, no access, file in use) returns the exception message instead of
            ' throwing.
            writer = New IO.StreamWriter(path & "\" & archivo, False, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            fexportarDescargasProveedores = ex.Message
            Exit Function
        End Try

        'Cabecera (no la exportaremos) -----------------------------
        'path;Cod_Prove;Nom_Prove;Cod_Albaran_FA;
        'Fecha;Dto_Linea;Concepto_Linea;
        'Importe_PPC;Escanejado;Editado;
        'Num_Codigo2;Descripcion2;Precio_Costo1;Dto_Linea2;
        'Cod_IVA_PPC;Cod_Merca;Cantidad;Equiv_Cant_Grande2;
        '----------------------------------------------------------

        Try
        ' With soloEstructura True the file has already been created or truncated, so the result
        ' is an empty file.
        If soloEstructura = False Then
            'Linea de facturación:
            control = False

            ' Select() with no filter returns the table's current rows.
            For Each dr In reTable.Select
                'Linea de facturación :

                iDto = dr("Dto2")
                iDto1 = dr("Dto3_1")
                iDto2 = dr("Dto3_2")
                iDto3 = dr("Dto3_3")
                iDto4 = dr("Dto3_4")
                iDto5 = dr("Dto3_5")
                ' Matching is by Caption, which equals the ColumnName unless a caption was set. A
                ' column whose Caption is not listed is skipped, and a row with no listed columns
                ' produces an empty line.
                For i = 0 To reTable.Columns.Count - 1
                    'path;
                    If reTable.Columns(i).Caption = "path" Then
                        ' CStr raises InvalidCastException on a DBNull cell, so a null in any
                        ' exported column stops the export at that row.
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If

                    'Cod_Prove;
                    If reTable.Columns(i).Caption = "Cod_Prove" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If

                    'Nom_Prove;
                    If reTable.Columns(i).Caption = "Nombre_Pro" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If

                    'Cod_Albaran_FA;
                    If reTable.Columns(i).Caption = "Albaran_Prov" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Dto_Linea;
                    If reTable.Columns(i).Caption = "Dto2" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Dto3_1
                    If reTable.Columns(i).Caption = "Dto3_1" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Dto3_2
                    If reTable.Columns(i).Caption = "Dto3_2" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Dto3_3
                    If reTable.Columns(i).Caption = "Dto3_3" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Dto3_4
                    If reTable.Columns(i).Caption = "Dto3_4" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Dto3_5
                    If reTable.Columns(i).Caption = "Dto3_5" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Fecha
                    If reTable.Columns(i).Caption = "Fecha" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Concepto_Linea;
                    If reTable.Columns(i).Caption = "Concepto" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Importe_PPC;
                    If reTable.Columns(i).Caption = "Importe" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Escanejado;
                    If reTable.Columns(i).Caption = "Escanejado" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Editado;
                    If reTable.Columns(i).Caption = "Editado" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If

                    'Num_Codigo2;
                    If reTable.Columns(i).Caption = "Num_Codigo2" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Descripcio2;
                    If reTable.Columns(i).Caption = "Descripcio2" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Precio_Costo1;
                    If reTable.Columns(i).Caption = "Precio_Costo1" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Dto_Linea2;
                    If reTable.Columns(i).Caption = "Dto_Linea2" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Cod_IVA_PPC;
                    If reTable.Columns(i).Caption = "Cod_IVA_PPC" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Cod_Merca;
                    If reTable.Columns(i).Caption = "Cod_Merca" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Cantidad:
                    If reTable.Columns(i).Caption = "Cantidad" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Equiv_Cant_Pequeña;Equiv_Cant_Grande
                    If reTable.Columns(i).Caption = "Equiv_Cant_Pequena" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If

                Next
                ' The line ends with the separator; this function does not trim it. For example,
                ' with separator ";" and columns Cod_Prove=7 and Fecha=X, the line is "7;X;".
                writer.WriteLine(reCadena)
                ' The buffer is cleared after each row so the next line starts empty.
                reCadena = ""
            Next
        End If


        Finally
            ' Close runs even when a row throws, flushing the lines written so far. There is no
            ' Catch, so the exception still reaches the caller instead of becoming a returned
            ' message.
            writer.Close()
        End Try
        writer = Nothing
        ' Reached only when every row was written; the empty string signals success to the caller.
        fexportarDescargasProveedores = ""
    End Function

    ''' <summary>
    ''' Writes department, subdepartment and group records as delimited lines, one per row. It keeps
    ''' only the columns whose Caption is in the list below, in table column order, each followed by
    ''' the separator. Guards, return values and file handling are the same as in the supplier
    ''' export.
    ''' </summary>
    Private Function fexportarDeptos(ByVal reTable As DataTable,
                                     ByVal path As String,
                                     ByVal archivo As String,
                                     ByVal SepCampos As String,
                                     ByVal soloEstructura As Boolean,
                                     ByVal exportarBDP As Boolean) As String

        'Campos departamento: 
        ';Codigo;Cod_super1;Cod_SuperX;Descripcion;

        'Campos subdepto: ;Cod_Depto;Cod_SubDepto;Descripcio;Cod_Grupo;Cod_SuperX;
        'Campos Grupo: Cod_SubDepto;Cod_Grupo;Cod_SuperX;Descripcion;IVA_Compra;IVA_Venta
        Dim reCadena As String
        Dim writer As IO.StreamWriter
        Dim dr As DataRow
        Dim i As Integer
        Dim control As Boolean


        ' An empty separator is replaced by a space, as in the other exports.
        If SepCampos = "" Then SepCampos = " "
        If Not My.Computer.FileSystem.DirectoryExists(path) Then
            fexportarDeptos = "Directorio Inexistente"
            Exit Function
        End If
        ' An empty table returns before the file is opened. A missing table with soloEstructura
        ' True creates an empty file.
        If reTable IsNot Nothing Then
            If reTable.Rows.Count <= 0 Then
                fexportarDeptos = ""
                Exit Function
            End If
        ElseIf soloEstructura = False Then
            fexportarDeptos = ""
            Exit Function
        End If

        reCadena = ""
        Try
            ' Opened for overwrite in code page 1252; an open error comes back as the returned
            ' message.
            writer = New IO.StreamWriter(path & "\" & archivo, False, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            fexportarDeptos = ex.Message
            Exit Function
        End Try


        Try
        ' soloEstructura True leaves the freshly created file empty.
        If soloEstructura = False Then
            control = False

            ' One output line per current row of the table.
            For Each dr In reTable.Select

                'Departamento
                For i = 0 To reTable.Columns.Count - 1
                    ' The Cod_Depto, Cod_SubDepto and Cod_Grupo checks are independent, so a row
                    ' from a table holding all three writes all three in column order. A DBNull in
                    ' any listed column makes CStr throw.
                    If reTable.Columns(i).Caption = "Cod_Depto" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Cod_SubDepto
                    If reTable.Columns(i).Caption = "Cod_SubDepto" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Descripcio
                    If reTable.Columns(i).Caption = "Descripcio" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Cod_Grupo
                    If reTable.Columns(i).Caption = "Cod_Grupo" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'IVA_Compra
                    If reTable.Columns(i).Caption = "IVA_Compra" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'IVA_Venta
                    If reTable.Columns(i).Caption = "IVA_Venta" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                    'Cod_SuperX
                    If reTable.Columns(i).Caption = "Cod_SuperX" Then
                        reCadena = reCadena & CStr(dr(i)) & SepCampos
                        control = True
                    End If
                Next
                ' Written with its trailing separator still attached. If no listed column exists,
                ' the line is empty.
                writer.WriteLine(reCadena)
                reCadena = ""
            Next
        End If


        Finally
            ' Closing in Finally keeps the file handle from staying open when a row fails; the
            ' error then propagates to the caller.
            writer.Close()
        End Try
        writer = Nothing
        fexportarDeptos = ""
    End Function

    ''' <summary>
    ''' Writes articles in one of two layouts chosen by exportarBDP. The delimited layout writes
    ''' every column except Dto1 to Dto5, with tax codes turned into rates and prices discounted.
    ''' The BDP layout writes only known columns at fixed widths with a dot as the decimal mark.
    ''' Guards, file opening and return values match the other exports.
    ''' </summary>
    Private Function fexportarArticulos(ByVal reTable As DataTable,
                                  ByVal path As String,
                                  ByVal archivo As String,
                                  ByVal SepCampos As String,
                                  ByVal soloEstructura As Boolean,
                                  ByVal exportarBDP As Boolean) As String

        Dim iCod_IVA As Decimal
        Dim iPorc_Recargo As Decimal
        Dim iPVP As Decimal
        Dim pvp As String
        Dim iDto As Decimal
        Dim iDto1 As Decimal
        Dim iDto2 As Decimal
        Dim iDto3 As Decimal
        Dim iDto4 As Decimal
        Dim iDto5 As Decimal

        Dim writer As IO.StreamWriter
        Dim reCadena As String
        Dim dr As DataRow
        Dim i As Integer
        Dim control As Boolean

        ' An empty separator becomes a space, which also affects the final trim in the delimited
        ' layout.
        If SepCampos = "" Then SepCampos = " "
        If Not My.Computer.FileSystem.DirectoryExists(path) Then
            fexportarArticulos = "Directorio Inexistente"
            Exit Function
        End If
        ' An empty table returns "" without touching any file. A missing table exits only when
        ' soloEstructura is False.
        If reTable IsNot Nothing Then
            If reTable.Rows.Count <= 0 Then
                fexportarArticulos = ""
                Exit Function
            End If
        ElseIf soloEstructura = False Then
            fexportarArticulos = ""
            Exit Function
        End If

        reCadena = ""
        Try
            ' Any existing file is overwritten, using code page 1252; open errors are returned as
            ' the message text.
            writer = New IO.StreamWriter(path & "\" & archivo, False, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            fexportarArticulos = ex.Message
            Exit Function
        End Try

        Try
        ' exportarBDP False selects the delimited layout that keeps all non-discount columns; True
        ' selects the fixed-width layout.
        If exportarBDP = False Then
            'Exportarlo todo
            If soloEstructura = False Then
                control = False

                ' Each row is read in two passes. The first collects the discounts, so a price
                ' column that comes before its Dto column in the table still gets its discount.
                For Each dr In reTable.Select
                    ' Resetting to zero keeps a table without some Dto column from reusing the
                    ' previous row's discount; an absent column means no discount.
                    iDto1 = 0
                    iDto2 = 0
                    iDto3 = 0
                    iDto4 = 0
                    iDto5 = 0
                    For i = 0 To reTable.Columns.Count - 1
                        If reTable.Columns(i).Caption = "Dto1" Then
                            ' Assigning to a Decimal raises on a DBNull or non-numeric cell, so
                            ' discount columns must be filled when present.
                            iDto1 = dr(i)
                        End If
                        If reTable.Columns(i).Caption = "Dto2" Then
                            iDto2 = dr(i)
                        End If
                        If reTable.Columns(i).Caption = "Dto3" Then
                            iDto3 = dr(i)
                        End If
                        If reTable.Columns(i).Caption = "Dto4" Then
                            iDto4 = dr(i)
                        End If
                        If reTable.Columns(i).Caption = "Dto5" Then
                            iDto5 = dr(i)
                        End If
                    Next

                    ' Second pass: control marks columns already handled. Anything left unmarked
                    ' is written as plain text at the bottom of the loop.
                    For i = 0 To reTable.Columns.Count - 1
                        ' Reset per column so that only the current column's checks decide whether
                        ' the default write happens.
                        control = False
                        If reTable.Columns(i).Caption = "Cod_IVA_Compra" Then
                            ' Only the code's tax rate goes to the file. iPorc_Recargo is not
                            ' written.
                            Call TaxCalculator.ObtenerPorcentajes(dr(i), iCod_IVA, iPorc_Recargo)
                            reCadena = reCadena & iCod_IVA.ToString & SepCampos
                            control = True
                        End If

                        ' The sale tax code is replaced in the same way as the purchase code, with
                        ' whatever rate iCod_IVA holds after the call.
                        If reTable.Columns(i).Caption = "Codigo_IVA_Venta" Then
                            Call TaxCalculator.ObtenerPorcentajes(dr(i), iCod_IVA, iPorc_Recargo)
                            reCadena = reCadena & iCod_IVA.ToString & SepCampos
                            control = True
                        End If

                        If reTable.Columns(i).Caption = "Es_Inventariable" Then
                            ' The cell is converted to Boolean and written as S or N. A DBNull
                            ' here raises an exception.
                            If dr(i) Then
                                reCadena = reCadena & "S" & SepCampos
                            Else
                                reCadena = reCadena & "N" & SepCampos
                            End If
                            control = True
                        End If

                        ' Price 1 is reduced by discount 1 only when that discount is positive.
                        ' For example, PVP1 = 20 and Dto1 = 15 gives 20 * (1 - 0.15) = 17. A zero
                        ' or negative discount leaves 20.
                        If reTable.Columns(i).Caption = "PVP1" Then
                            iPVP = dr(i)
                            If iDto1 > 0 Then iPVP = iPVP * (1 - (iDto1 / 100))
                            ' Formatting is delegated to zDecimales.bDec with 5 as its second
                            ' argument; the result is written as returned, with no comma-to-dot
                            ' change in this layout.
                            pvp = zDecimales.bDec(iPVP, 5)
                            reCadena = reCadena & pvp & SepCampos
                            control = True
                        End If

                        ' PVP2 to PVP5 repeat the PVP1 rule, each paired with the discount of the
                        ' same number.
                        If reTable.Columns(i).Caption = "PVP2" Then
                            iPVP = dr(i)
                            If iDto2 > 0 Then iPVP = iPVP * (1 - (iDto2 / 100))
                            pvp = zDecimales.bDec(iPVP, 5)
                            reCadena = reCadena & pvp & SepCampos
                            control = True
                        End If

                        If reTable.Columns(i).Caption = "PVP3" Then
                            iPVP = dr(i)
                            If iDto3 > 0 Then iPVP = iPVP * (1 - (iDto3 / 100))
                            pvp = zDecimales.bDec(iPVP, 5)
                            reCadena = reCadena & pvp & SepCampos
                            control = True
                        End If

                        If reTable.Columns(i).Caption = "PVP4" Then
                            iPVP = dr(i)
                            If iDto4 > 0 Then iPVP = iPVP * (1 - (iDto4 / 100))
                            pvp = zDecimales.bDec(iPVP, 5)
                            reCadena = reCadena & pvp & SepCampos
                            control = True
                        End If

                        If reTable.Columns(i).Caption = "PVP5" Then
                            iPVP = dr(i)
                            If iDto5 > 0 Then iPVP = iPVP * (1 - (iDto5 / 100))
                            pvp = zDecimales.bDec(iPVP, 5)
                            reCadena = reCadena & pvp & SepCampos
                            control = True
                        End If

                        ' The discount columns are marked handled without writing anything. They
                        ' reach the file only through the reduced prices, not as fields of their
                        ' own.
                        If reTable.Columns(i).Caption = "Dto1" Then
                            control = True
                        End If

                        If reTable.Columns(i).Caption = "Dto2" Then
                            control = True
                        End If

                        If reTable.Columns(i).Caption = "Dto3" Then
                            control = True
                        End If

                        If reTable.Columns(i).Caption = "Dto4" Then
                            control = True
                        End If

                        If reTable.Columns(i).Caption = "Dto5" Then
                            control = True
                        End If

                        ' Every column not handled above is written with ToString, which turns a
                        ' DBNull into an empty field instead of throwing.
                        If control = False Then
                            reCadena = reCadena & dr(i).ToString & SepCampos
                        End If
                    Next
                    ' Cleared again after the row. Together with the reset at the start of the
                    ' next row, no discount carries from one article to the next.
                    iDto = 0
                    iDto1 = 0
                    iDto2 = 0
                    iDto3 = 0
                    iDto4 = 0
                    iDto5 = 0

                    ' TrimEnd removes trailing separator characters repeatedly. With a
                    ' one-character separator, a row ending in empty fields loses all of their
                    ' separators, and a last value ending in that character is shortened too.
                    reCadena = reCadena.TrimEnd(SepCampos)
                    writer.WriteLine(reCadena)
                    reCadena = ""

                Next
            End If
        Else

            'Exportar el BDP
            If soloEstructura = False Then
                control = False

                ' BDP layout: the same two-pass discount reading, but only the listed columns are
                ' written. Any other column is dropped, since there is no fallback write here.
                For Each dr In reTable.Select
                    ' Reset per row for the same reason as in the delimited layout.
                    iDto1 = 0
                    iDto2 = 0
                    iDto3 = 0
                    iDto4 = 0
                    iDto5 = 0
                    For i = 0 To reTable.Columns.Count - 1
                        If reTable.Columns(i).Caption = "Dto1" Then
                            iDto1 = dr(i)
                        End If
                        If reTable.Columns(i).Caption = "Dto2" Then
                            iDto2 = dr(i)
                        End If
                        If reTable.Columns(i).Caption = "Dto3" Then
                            iDto3 = dr(i)
                        End If
                        If reTable.Columns(i).Caption = "Dto4" Then
                            iDto4 = dr(i)
                        End If
                        If reTable.Columns(i).Caption = "Dto5" Then
                            iDto5 = dr(i)
                        End If
                    Next

                    For i = 0 To reTable.Columns.Count - 1
                        'Codigo CODIGO 13
                        If reTable.Columns(i).Caption = "Codigo" Then
                            ' The code is trimmed and zero-filled to 13 characters. For example,
                            ' "12345" becomes "0000000012345". PadLeft never truncates, so a code
                            ' longer than 13 keeps its full length and widens the line.
                            pvp = CStr(dr(i)).Trim
                            pvp = pvp.PadLeft(13, "0")
                            reCadena = reCadena & pvp & SepCampos
                        End If
                        'Descripcion 40
                        If reTable.Columns(i).Caption = "Descripcion" Then
                            pvp = CStr(dr(i)).Trim
                            ' PadRight guarantees at least 40 characters, so Substring cannot go
                            ' out of range. Shorter text is space-filled and longer text is cut to
                            ' exactly 40.
                            pvp = pvp.PadRight(40, " ").Substring(0, 40)
                            reCadena = reCadena & pvp & SepCampos
                        End If
                        'PMC: 10
                        If reTable.Columns(i).Caption = "PMC" Then
                            ' PMC is formatted by bDec with 3, right-aligned in 10 characters,
                            ' then any comma becomes a dot. Replace does not change the length, so
                            ' the width stays 10 unless bDec returns more than 10 characters.
                            iPVP = dr(i)
                            pvp = zDecimales.bDec(iPVP, 3)
                            pvp = pvp.PadLeft(10, " ")
                            pvp = pvp.Replace(",", ".")
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        'UPC: 10
                        If reTable.Columns(i).Caption = "UPC" Then
                            ' UPC uses the same width-10, three-decimal, dot-separated format as
                            ' PMC.
                            iPVP = dr(i)
                            pvp = zDecimales.bDec(iPVP, 3)
                            pvp = pvp.PadLeft(10, " ")
                            pvp = pvp.Replace(",", ".")
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        If reTable.Columns(i).Caption = "Cod_IVA_Compra" Then
                            ' The purchase tax code becomes its rate, formatted by bDec with 2 and
                            ' right-aligned in a field of 5. For example, if bDec gives "21,00",
                            ' the field is "21.00".
                            Call TaxCalculator.ObtenerPorcentajes(dr(i), iCod_IVA, iPorc_Recargo)
                            pvp = zDecimales.bDec(iCod_IVA, 2)
                            pvp = pvp.PadLeft(5, " ")
                            pvp = pvp.Replace(",", ".")
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        If reTable.Columns(i).Caption = "Es_Inventariable" Then
                            ' Written as a single S or N with no padding, matching the delimited
                            ' layout.
                            If dr(i) Then
                                reCadena = reCadena & "S" & SepCampos
                            Else
                                reCadena = reCadena & "N" & SepCampos
                            End If
                        End If

                        If reTable.Columns(i).Caption = "Cod_Depto_Venta" Then
                            pvp = CStr(dr(i)).Trim
                            ' The sale department is zero-filled to 3 characters. For example, "7"
                            ' becomes "007".
                            pvp = pvp.PadLeft(3, "0")
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        If reTable.Columns(i).Caption = "Descripcion_Abreviada" Then
                            pvp = CStr(dr(i)).Trim
                            ' The short description is fixed at 10 characters: padded with spaces
                            ' or cut.
                            pvp = pvp.PadRight(10, " ").Substring(0, 10)
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        If reTable.Columns(i).Caption = "Descripcion_Ticket" Then
                            pvp = CStr(dr(i)).Trim
                            ' Ticket and display descriptions are both fixed at 30 characters.
                            pvp = pvp.PadRight(30, " ").Substring(0, 30)
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        If reTable.Columns(i).Caption = "Descripcion_Display" Then
                            pvp = CStr(dr(i)).Trim
                            pvp = pvp.PadRight(30, " ").Substring(0, 30)
                            reCadena = reCadena & pvp & SepCampos
                        End If


                        If reTable.Columns(i).Caption = "Descripcion_Graf_Lin_1" Then
                            ' Each of the two graphic description lines is fixed at 7 characters.
                            pvp = CStr(dr(i)).Trim
                            pvp = pvp.PadRight(7, " ").Substring(0, 7)
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        If reTable.Columns(i).Caption = "Descripcion_Graf_Lin_2" Then
                            pvp = CStr(dr(i)).Trim
                            pvp = pvp.PadRight(7, " ").Substring(0, 7)
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        If reTable.Columns(i).Caption = "PVP1" Then
                            ' Discount as in the delimited layout, but formatted by bDec with 2,
                            ' padded to width 10 and given a dot. For example, PVP1 = 12.5 with
                            ' Dto1 = 10 gives 11.25; if bDec returns "11,25", the field is "
                            ' 11.25".
                            iPVP = dr(i)
                            If iDto1 > 0 Then iPVP = iPVP * (1 - (iDto1 / 100))
                            pvp = zDecimales.bDec(iPVP, 2)
                            pvp = pvp.PadLeft(10, " ")
                            pvp = pvp.Replace(",", ".")
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        ' PVP2 to PVP5 follow the same rule with their matching discount.
                        If reTable.Columns(i).Caption = "PVP2" Then
                            iPVP = dr(i)
                            If iDto2 > 0 Then iPVP = iPVP * (1 - (iDto2 / 100))
                            pvp = zDecimales.bDec(iPVP, 2)
                            pvp = pvp.PadLeft(10, " ")
                            pvp = pvp.Replace(",", ".")
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        If reTable.Columns(i).Caption = "PVP3" Then
                            iPVP = dr(i)
                            If iDto3 > 0 Then iPVP = iPVP * (1 - (iDto3 / 100))
                            pvp = zDecimales.bDec(iPVP, 2)
                            pvp = pvp.PadLeft(10, " ")
                            pvp = pvp.Replace(",", ".")
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        If reTable.Columns(i).Caption = "PVP4" Then
                            iPVP = dr(i)
                            If iDto4 > 0 Then iPVP = iPVP * (1 - (iDto4 / 100))
                            pvp = zDecimales.bDec(iPVP, 2)
                            pvp = pvp.PadLeft(10, " ")
                            pvp = pvp.Replace(",", ".")
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        If reTable.Columns(i).Caption = "PVP5" Then
                            iPVP = dr(i)
                            If iDto5 > 0 Then iPVP = iPVP * (1 - (iDto5 / 100))
                            pvp = zDecimales.bDec(iPVP, 2)
                            pvp = pvp.PadLeft(10, " ")
                            pvp = pvp.Replace(",", ".")
                            reCadena = reCadena & pvp & SepCampos
                        End If

                        If reTable.Columns(i).Caption = "Codigo_IVA_Venta" Then
                            ' The sale tax code is written in the same five-character rate format
                            ' as the purchase code.
                            Call TaxCalculator.ObtenerPorcentajes(dr(i), iCod_IVA, iPorc_Recargo)
                            pvp = zDecimales.bDec(iCod_IVA, 2)
                            pvp = pvp.PadLeft(5, " ")
                            pvp = pvp.Replace(",", ".")
                            reCadena = reCadena & pvp & SepCampos
                        End If

                    Next
                    ' Discounts are cleared after each BDP row as well.
                    iDto = 0
                    iDto1 = 0
                    iDto2 = 0
                    iDto3 = 0
                    iDto4 = 0
                    iDto5 = 0

                    ' Only the final separator is removed, so the last fixed-width field keeps
                    ' its padding.
                    If reCadena.EndsWith(SepCampos, System.StringComparison.Ordinal) Then reCadena = reCadena.Substring(0, reCadena.Length - SepCampos.Length)
                    ' Each row ends in one WriteLine. The fixed widths make the field positions
                    ' line up only when every row's table has the same column order.
                    writer.WriteLine(reCadena)
                    reCadena = ""
                Next
            End If
        End If

        Finally
            ' Closing in Finally flushes what was written even if a row throws. The exception is
            ' not caught and reaches the caller.
            writer.Close()
        End Try
        writer = Nothing
        ' Only a fully written export reaches this line and returns the empty success value.
        fexportarArticulos = ""
    End Function

End Class
