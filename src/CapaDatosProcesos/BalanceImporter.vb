''' <summary>
''' LECTURA FICHERO DE LA BALANZA
''' </summary>
Partial Public Class BalanceImporter

    'PROPIEDADES DEL FICHERO DE LA BALANZA
    Public TotalUnits As Decimal
    Public TotalAmount As Decimal
    Private scaleFolder As String
    Private scaleName As String
    Public HasHeader As Boolean
    Public TotalDiscount As Decimal
    Public TotalTax As Decimal
    ''' <summary>
    ''' Width of the article code at the start of each old-format line. It stays 0 when either digit
    ''' bound is missing, and ImportBalance then uses 5.
    ''' </summary>
    Private codeLength As Decimal
    Private isProcessed As Boolean
    Private errorsFound As Boolean
    ''' <summary>
    ''' Chooses which layout ImportBalance parses. A file with any other value gives no rows, so the
    ''' import returns False.
    ''' </summary>
    Private scaleModel As ScaleHeaderValidator.TipoFicheroBalanza

    ''' <summary>
    ''' A reader of the sales files of the scale configured in Configuracion: the folder they are
    ''' left in (Fichero_Ruta), their layout (Fichero_Tipo_Balanza) and the width of the article code
    ''' (from Digito_Inicial_Articulo to Digito_Final_Articulos).
    ''' </summary>
    Public Sub New(ByVal Configuracion As CapaDatos.DsConfigBalanzas.Config_BalanzasRow)
        ' A missing folder becomes "". EscribirDocumento then refuses to write.
        scaleFolder = If(Configuracion.IsNull("Fichero_Ruta"), "", Configuracion.Fichero_Ruta)
        scaleModel = CType(If(Configuracion.IsNull("Fichero_Tipo_Balanza"), 0, Configuracion.Fichero_Tipo_Balanza), ScaleHeaderValidator.TipoFicheroBalanza)
        If Not Configuracion.IsNull("Digito_Inicial_Articulo") AndAlso Not Configuracion.IsNull("Digito_Final_Articulos") Then
            ' Both bounds count, so digits 2 to 6 give a width of 5.
            codeLength = Configuracion.Digito_Final_Articulos - Configuracion.Digito_Inicial_Articulo + 1
        End If
    End Sub

    Public ReadOnly Property IsLoaded() As Boolean
        Get
            Return HasHeader
        End Get
    End Property
    ''' <summary>
    ''' Set only by a failed write in EscribirDocumento. Nothing in this class clears it again.
    ''' </summary>
    Public ReadOnly Property HasErrors() As Boolean
        Get
            Return errorsFound
        End Get
    End Property


    ''' <summary>
    ''' Fills tabla with one row per accepted sale line of &lt;folder&gt;\&lt;name&gt;.txt. Returns
    ''' True only when at least one row was added, and False on a read error, an unknown layout or a
    ''' file where no line passes.
    ''' </summary>
    Public Function ImportBalance(ByVal nombre_fichero As String, ByRef tabla As DataTable) As Boolean

        Dim Num As Integer = 0
        'CARGA DEL FICHERO DE LA BALANZA INDICADO POR PARAMETRO
        Dim texto_fichero As String
        Try

            ' Any exception while reading, such as a missing file, returns False before tabla is
            ' replaced, so the caller's table is left as it was.
            texto_fichero = CapaUtil.zClsAplicacion.FileSystemVB6.ReadAllTextVB6(scaleFolder + "\" + nombre_fichero + ".txt", 1252)
        Catch ex As Exception
            Return False
        End Try

        'CAMPOS FICHERO BALANZA
        tabla = New DataTable("Balanza")
        ' Both layouts fill these same columns. Hora carries only the time of day on a fixed date.
        tabla.Columns.Add(New DataColumn("Id", GetType(Decimal)))
        tabla.Columns.Add(New DataColumn("Codigo", GetType(Decimal)))
        tabla.Columns.Add(New DataColumn("Unidades", GetType(Decimal)))
        tabla.Columns.Add(New DataColumn("Precio", GetType(Decimal)))
        tabla.Columns.Add(New DataColumn("Importe", GetType(Decimal)))
        tabla.Columns.Add(New DataColumn("Hora", GetType(DateTime)))
        tabla.Columns.Add(New DataColumn("Empleado", GetType(Decimal)))
        tabla.Columns.Add(New DataColumn("Porcen_Dto", GetType(Decimal)))
        tabla.Columns.Add(New DataColumn("Impor_Dto", GetType(Decimal)))

        Dim codigo As Decimal
        Dim unidades As Decimal
        Dim precio As Decimal
        Dim importe As Decimal
        Dim empleado As Decimal
        Dim porcen_dto As Decimal
        Dim impor_dto As Decimal
        Dim hora As DateTime
        Dim horas As Integer
        Dim minutos As Integer
        Dim dr As DataRow

        'FICHERO BALANZAS VIEJAS
        If scaleModel = ScaleHeaderValidator.TipoFicheroBalanza.Scale Then
            Dim long_codigo As Integer
            Dim long_linea As Integer
            Dim long_linea_extra As Integer
            Dim pos_unidades As Integer
            Dim pos_precio As Integer
            Dim pos_importe As Integer
            Dim pos_hora As Integer
            Dim pos_empleado As Integer
            Dim con_decimales As Boolean
            Dim ultimo_digito As Decimal

            ' Lines are split on CR LF only. A file with bare LF endings stays one long line whose
            ' length matches no layout, so nothing is read from it.
            Dim arr_texto() As String = Split(texto_fichero, vbNewLine)
            If arr_texto.Length <= 0 Then
                Return False
            End If
            For Each linea As String In arr_texto

                'CAMPOS. EL CODIGO COMIENZA EN POSICION 0
                long_codigo = CInt(codeLength)
                If long_codigo <= 0 Then long_codigo = 5

                ' With the default width 5 a line has 43 characters, or 44 with the decimals flag.
                ' The code is at 0-4, units at 5-10, price at 11-15, amount at 16-21, time HHMM at
                ' 28-31 and employee at 32-36; characters 22-27 are not read.
                long_linea = long_codigo + 38
                long_linea_extra = long_linea + 1


                pos_unidades = long_codigo
                pos_precio = pos_unidades + 6

                pos_importe = pos_precio + 5

                pos_hora = long_codigo + 23

                pos_empleado = pos_hora + 4


                ' Lines of any other length, blank ones included, are skipped without error.
                If (linea.Length = long_linea) OrElse (linea.Length = long_linea_extra) Then

                    con_decimales = True

                    ' The extra last character says whether weights carry decimals. A 0 leaves
                    ' units as written; any other character, digit or not, divides them by 1000.
                    ' Lines without the extra character always divide.
                    If linea.Length = long_linea_extra Then

                        If Not Decimal.TryParse(linea.Substring(linea.Length - 1, 1), ultimo_digito) Then
                            con_decimales = True
                        Else
                            If ultimo_digito = 0 Then
                                con_decimales = False
                            Else
                                con_decimales = True
                            End If
                        End If

                    End If

                    'CODIGO DE ARTICULO NUMERICO
                    If Decimal.TryParse(linea.Substring(0, long_codigo), codigo) Then
                        'PESO: 3 DECIMALES
                        If Decimal.TryParse(linea.Substring(pos_unidades, 6), unidades) Then

                            ' With decimals, units 001250 become 1.25.
                            If con_decimales = True Then unidades = unidades / 1000

                            'SOLO COJEMOS LOS QUE PESEN ALGO, LOS OTROS SON ERRONEOS
                            If unidades <> 0 Then

                                ' Price and amount are in cents, so 00399 gives 3.99. An
                                ' unreadable field becomes 0 but the line is kept.
                                If Decimal.TryParse(linea.Substring(pos_precio, 5), precio) Then precio = precio / 100 Else precio = 0
                                If Decimal.TryParse(linea.Substring(pos_importe, 6), importe) Then importe = importe / 100 Else importe = 0

                                'HORA
                                If Not Integer.TryParse(linea.Substring(pos_hora, 2), horas) OrElse horas > 23 Then horas = 0
                                If Not Integer.TryParse(linea.Substring(pos_hora + 2, 2), minutos) OrElse minutos > 59 Then minutos = 0
                                hora = New DateTime(1900, 1, 1, horas, minutos, 0)

                                'EMPLEADO
                                If Not Decimal.TryParse(linea.Substring(pos_empleado, 5), empleado) Then empleado = 0

                                ' A negative price marks a return: price -3.99 with 1.25 units is
                                ' stored as 3.99 and -1.25. The amount keeps the sign it was read
                                ' with.
                                If precio < 0 Then
                                    unidades = unidades * -1
                                    precio = precio * -1
                                End If

                                ' Only accepted lines are counted, so Ids run 1, 2, 3 with no gaps
                                ' for skipped lines.
                                Num = Num + 1

                                dr = tabla.NewRow
                                dr("Id") = Num
                                dr("Codigo") = codigo
                                dr("Unidades") = unidades
                                dr("Precio") = precio
                                dr("Importe") = importe
                                dr("Hora") = hora
                                dr("Empleado") = empleado
                                dr("Porcen_Dto") = 0D
                                dr("Impor_Dto") = 0D
                                tabla.Rows.Add(dr)
                            End If
                        End If 'UNIDADES OK

                    End If 'CODIGO NUMERICO

                End If 'FIN FICHEROS BALANZAS

            Next
        End If

        'CARGA FICHERO BALANZAS NUEVAS
        If scaleModel = ScaleHeaderValidator.TipoFicheroBalanza.Scale2 Then

            Dim campos As String()
            Dim arr_texto() As String = Split(texto_fichero, vbNewLine)
            If arr_texto.Length <= 0 Then
                Return False
            End If
            For Each linea As String In arr_texto

                If linea.Trim() <> "" Then

                    ' New layout with fields separated by |. Field 0 is the code, 2 units, 3 price
                    ' with VAT, 4 discount percent, 5 discount amount and 6 employee; fields 1 and
                    ' 7 are not read. All values are taken as written, with no scaling.
                    campos = Split(linea, "|")


                    ' An upper bound below 7 means fewer than eight fields, and the line is
                    ' skipped.
                    If campos.GetUpperBound(0) < 7 Then
                        Continue For
                    End If


                    If Not Decimal.TryParse(campos(0), codigo) Then
                        Continue For
                    End If


                    'UNIDADES
                    If Not Decimal.TryParse(campos(2), unidades) Then unidades = 0

                    ' Unreadable units and zero units both drop the line, so it takes no Id.
                    If unidades = 0 Then
                        Continue For
                    End If


                    'PRECIO+IVA
                    If Not Decimal.TryParse(campos(3), precio) Then precio = 0

                    'DESCUENTO
                    If Not Decimal.TryParse(campos(4), porcen_dto) Then porcen_dto = 0
                    'IMPORTE DEL DESCUENTO
                    If Not Decimal.TryParse(campos(5), impor_dto) Then impor_dto = 0


                    ' This layout carries no amount to read, so Importe is always 0.
                    importe = 0


                    'HORA
                    hora = DateTime.Now
                    ' The time is the moment of import, not a value from the file.
                    minutos = hora.Minute
                    horas = hora.Hour
                    hora = New DateTime(1900, 1, 1, horas, minutos, 0)

                    'EMPLEADO
                    If Not Decimal.TryParse(campos(6), empleado) Then
                        empleado = 0
                    End If

                    Num = Num + 1

                    dr = tabla.NewRow
                    dr("Id") = Num
                    dr("Codigo") = codigo
                    dr("Unidades") = unidades
                    dr("Precio") = precio
                    dr("Importe") = importe
                    dr("Hora") = hora
                    dr("Empleado") = empleado
                    dr("Porcen_Dto") = porcen_dto
                    dr("Impor_Dto") = impor_dto
                    tabla.Rows.Add(dr)

                End If

            Next

        End If

        ' Also reached when neither layout branch ran, and then the result is False.
        If tabla.Rows.Count <= 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Prefix of the code a ticket or delivery note sent to the scale carries (CadenaBalanza:
    ''' prefix, number and terminal); credit notes carry TotalTax instead.
    ''' </summary>
    Public Prefijo As Decimal

    ''' <summary>
    ''' Sends a sale to the scale (a scale-sending terminal's tickets become the scale's delivery
    ''' notes): its lines go to a file named by its code in the scale's folder. False when it
    ''' cannot be written.
    ''' </summary>
    Public Function Enviar(ByVal documento As DocumentoVenta) As Boolean
        ' Uses Prefijo as it stands at the moment of the call.
        Return EscribirDocumento(documento, Prefijo)
    End Function

    ''' <summary>
    ''' Sends a credit note to the scale, as Enviar does a sale, under the credit notes' prefix.
    ''' </summary>
    Public Function EnviarAbono(ByVal documento As DocumentoVenta) As Boolean
        ' TotalTax is used as the code prefix for credit notes.
        Return EscribirDocumento(documento, TotalTax)
    End Function

    ''' <summary>
    ''' One line per article line of the document: PLU;units;price;amount.
    ''' </summary>
    Private Function EscribirDocumento(ByVal documento As DocumentoVenta, ByVal prefijoCodigo As Decimal) As Boolean
        ' Without a document or a configured folder nothing is written, and neither flag changes.
        If documento Is Nothing OrElse String.IsNullOrEmpty(scaleFolder) Then Return False
        ' Prefix, number and terminal, each of the last two padded to six digits, then a final 0.
        ' For example prefix 21, number 345 and terminal 2 give 210003450000020.
        Dim codigo As String = prefijoCodigo.ToString() & documento.Cabecera.Numero.ToString().PadLeft(6, "0"c) & documento.Cabecera.Terminal.ToString().PadLeft(6, "0"c) & "0"
        Dim texto As New System.Text.StringBuilder
        ' Every row of the document's table 1 is written, in the order Select returns them.
        For Each linea As CapaDatos.DsDocumentos.Documentos_LineasRow In documento.Lin(1).Select()
            ' Invariant culture writes a decimal point whatever the machine's settings, so 1.5
            ' units stays 1.5.
            texto.AppendLine(String.Join(";", linea.PLU.ToString(Globalization.CultureInfo.InvariantCulture), linea.Unidades.ToString(Globalization.CultureInfo.InvariantCulture),
                                         linea.Precio.ToString(Globalization.CultureInfo.InvariantCulture), linea.Total_Linea.ToString(Globalization.CultureInfo.InvariantCulture)))
        Next
        Try
            ' Creates the folder when it is missing, and does nothing when it already exists.
            IO.Directory.CreateDirectory(scaleFolder)
            ' A file with the same code is overwritten. The text is written in Windows-1252.
            IO.File.WriteAllText(IO.Path.Combine(scaleFolder, codigo & ".txt"), texto.ToString(), System.Text.Encoding.GetEncoding(1252))
            ' Set only after the file is fully written.
            isProcessed = True
            Return True
        Catch ex As Exception
            ' Any failure to create the folder or write the file lands here and is reported
            ' through HasErrors.
            errorsFound = True
            Return False
        End Try
    End Function

End Class
