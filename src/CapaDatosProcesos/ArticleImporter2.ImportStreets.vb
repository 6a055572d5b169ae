' Imports a delimited text file of streets, one street per line, into the Calles table, creating
' missing zones and postal-code records on the way when the settings allow it. ImportStreets loads
' the Calles, Poblaciones and Zonas tables into memory once, then checks each line's key fields in
' a fixed order, truncates over-long text fields, resolves the zone and postal code, and finally
' creates or overwrites the street through a StreetRecord. Each zone, population or street it
' saves is also added to its in-memory table, so later lines of the same file see it as existing.
' Rejections, truncations and failed saves reach the report only when Rapport is set.
Imports System.Windows.Forms
Imports CapaDatos
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class ArticleImporter2

    ''' <summary>
    ''' Reads every setting from the single import row in Datos and passes IniciaGrabacion only to
    ''' EventLogger.WriteLog. If FicheroCalles does not exist, the method returns without reading
    ''' anything and without writing to the report.
    ''' </summary>
    Public Shared Sub ImportStreets(Datos As DsImportaciones.DTImportRow, IniciaGrabacion As Boolean)

        ' -------------------------------------------------------------------------
        ' 1 - Recojemos los datos que nos vienen a través del parámetro
        ' ------------------------------------------------------------------------
        Dim Rapport As Boolean = Datos.Rapport
        Dim FicheroRapport As String = Datos.FicheroRapport
        ' SobreCalles decides whether a line whose street code already exists overwrites that
        ' street or is only reported; CallesCPCrear and CallesZonaCrear decide whether an unknown
        ' postal code or zone is created or the line is skipped.
        Dim SobreCalles As Boolean = Datos.SobreCalles
        Dim CallesCPCrear As Boolean = Datos.CallesCPCrear
        Dim CallesZonaCrear As Boolean = Datos.CallesZonaCrear
        Dim FicheroCalles As String = Datos.FicheroCalles
        ' The raw Separador setting is mapped through ResolveSeparator, and the result is used
        ' unchanged by Split for every line.
        Dim Separador As String = ResolveSeparator(Datos.Separador)


        ' -------------------------------------------------------------------------
        ' 2 -  Si el fichero de calles existe lo leemos
        ' ------------------------------------------------------------------------

        If (My.Computer.FileSystem.FileExists(FicheroCalles)) Then


            ' -------------------------------------------------------------------------
            ' 3 - Escribimos en el diario de incidencias
            ' ------------------------------------------------------------------------
            If Rapport = True Then
                ' The report is opened only after the street file is known to exist, so every
                ' later WriteRapportLine call relies on this step having run under the same
                ' Rapport flag.
                EventLogger.WriteLog(FicheroRapport, IniciaGrabacion)
            End If

            ' -------------------------------------------------------------------------
            ' Tabla Calles
            ' ------------------------------------------------------------------------
            Dim TablaCalles As New CapaDatos.DsCalles.CallesDataTable
            ' Each table gets its own adapter, and each table is filled once before the loop. From
            ' then on the in-memory tables act as the lookup for existing codes and are kept
            ' current by adding rows after successful saves.
            Dim Adaptador_Calles As New CapaUtil.zTableAdapter
            Dim Mycalle As CapaDatos.DsCalles.CallesRow

            Dim TablaZonas As New CapaDatos.DsZonas.ZonasDataTable
            Dim Adaptador_Zona As New CapaUtil.zTableAdapter
            Dim Myzona As CapaDatos.DsZonas.ZonasRow

            ' Codigo_Calle and Codigo_Alta_Comanda are declared outside the loop and are
            ' overwritten by TryParseRenverel on every line that reaches those checks.
            Dim Codigo_Calle As Decimal
            Dim TablaPoblaciones As New CapaDatos.DsPoblaciones.PoblacionesDataTable
            Dim Adaptador_Poblaciones As New CapaUtil.zTableAdapter
            Dim MyPoblacion As CapaDatos.DsPoblaciones.PoblacionesRow

            Dim Codigo_Alta_Comanda As Decimal
            ' The same StreetRecord, PopulationRecord and ZoneRecord instances are reused for
            ' every line. Each use starts with Nuevo or Leer before its header is filled.
            Dim NewArea As New StreetRecord
            Dim NewPoblacion As New PopulationRecord
            Dim NewZona As New ZoneRecord
            Dim MsgError_Alta_Calle As String


            ' -------------------------------------------------------------------------
            ' LEEMOS TABLA DE calles
            ' ------------------------------------------------------------------------

            Adaptador_Calles.Fill(TablaCalles, "Codigo", "Calles", "", "Codigo", True, True, "")

            ' -------------------------------------------------------------------------
            ' LEEMOS TABLA CP
            ' ------------------------------------------------------------------------

            ' CODIGO POSTAL
            Adaptador_Poblaciones.Fill(TablaPoblaciones, "Codigo", "Poblaciones", "", "Codigo", True, True, "")

            ' -------------------------------------------------------------------------
            ' LEEMOS TABLA zonas
            ' ------------------------------------------------------------------------
            Adaptador_Zona.Fill(TablaZonas, "Codigo", "Zonas", "", "Codigo", True, True, "")


            ' -------------------------------------------------------------------------
            ' Abrimos el archivo de calles
            ' ------------------------------------------------------------------------
            Dim FileContents As String = ""
            ' Both branches of the handler end the method, so an unreadable file stops the whole
            ' import; Rapport only decides whether the failure is reported first.
            Try
                FileContents = My.Computer.FileSystem.ReadAllText(FicheroCalles)
            Catch ex As Exception
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(21790), FicheroCalles))
                    Exit Sub
                End If
                Exit Sub
            End Try

            ' -------------------------------------------------------------------------
            ' Dividimos el archivo en un array
            ' ------------------------------------------------------------------------
            Dim Lineas() As String = Split(FileContents.Replace(vbCrLf, vbLf), vbLf)
            Dim CampoFecha As String

            ' -------------------------------------------------------------------------
            ' Procesamos un archivo de texto
            ' ------------------------------------------------------------------------
            For n = 0 To UBound(Lineas)

                ' Keeps the window's message loop running during long imports, because the loop
                ' otherwise runs on the calling thread without yielding.
                Application.DoEvents()

                ' Trimming the whole line removes surrounding spaces only from the first and last
                ' fields; fields in the middle keep theirs.
                CampoFecha = Lineas(n).Trim()

                ' Blank or whitespace-only lines are skipped without a report entry.
                If CampoFecha = "" Then
                    Continue For
                End If

                ' --------------------------------------------------------------------
                ' Cogemos los valores separados por el "Separador" del archivo para guardarlo ahora en un array.
                ' --------------------------------------------------------------------
                Dim Campos() As String = Split(CampoFecha, Separador) ' convertimos los datos en una matriz separada, por el separador elegido
                ' Número de Columnas

                If Campos.GetUpperBound(0) < 8 Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21791), n + 1, Lineas(n)))
                    End If
                ElseIf Campos(0).Length < 1 OrElse Campos(0).Length > 6 Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21792), (n + 1), Lineas(n)))
                    End If
                ElseIf zRutinas.IsNumericoPuro(Campos(0)) = False Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21793), n + 1, Lineas(n)))
                    End If
                ElseIf zDecimales.TryParseRenverel(Campos(0), Codigo_Calle) = False Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21794), n + 1, Lineas(n)))
                    End If
                ElseIf Codigo_Calle < 1 Or Codigo_Calle > 999999 Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21795), n + 1, Lineas(n)))
                    End If
                ElseIf Campos(1).Length < 1 OrElse Campos(1).Length > 3 Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21796), n + 1, Lineas(n)))
                    End If
                ElseIf zRutinas.IsNumericoPuro(Campos(1)) = False Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21793), n + 1, Lineas(n)))
                    End If
                ElseIf zDecimales.TryParseRenverel(Campos(1), Codigo_Alta_Comanda) = False Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21797), n + 1, Lineas(n)))
                    End If
                ElseIf Codigo_Alta_Comanda < 1 Or Codigo_Alta_Comanda > 999 Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21798), n + 1, Lineas(n)))
                    End If
                Else

                    ' Text fields that are too long are cut to their column size but the line is
                    ' still imported. The report quotes the original line from Lineas(n), not the
                    ' truncated value. The limits are 40 for the street name, 5 for each of the
                    ' four number-range fields, 10 for the postal code and 40 for the town.
                    If Campos(2).Length > 40 Then
                        Campos(2) = Campos(2).Substring(0, 40)
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21799), n + 1, Lineas(n)))
                        End If
                    End If

                    If Campos(3).Length > 5 Then
                        Campos(3) = Campos(3).Substring(0, 5)
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21800), n + 1, Lineas(n)))
                        End If
                    End If

                    If Campos(4).Length > 5 Then
                        Campos(4) = Campos(4).Substring(0, 5)
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21801), n + 1, Lineas(n)))
                        End If
                    End If


                    If Campos(5).Length > 5 Then
                        Campos(5) = Campos(5).Substring(0, 5)
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21802), n + 1, Lineas(n)))
                        End If
                    End If

                    If Campos(6).Length > 5 Then
                        Campos(6) = Campos(6).Substring(0, 5)
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21803), n + 1, Lineas(n)))
                        End If
                    End If
                    If Campos(7).Length > 10 Then
                        Campos(7) = Campos(7).Substring(0, 10)
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21804), n + 1, Lineas(n)))
                        End If
                    End If
                    If Campos(8).Length > 40 Then
                        Campos(8) = Campos(8).Substring(0, 40)
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21805), n + 1, Lineas(n)))
                        End If
                    End If


                    ' ----------------------------------------------------------------------------
                    ' 1 - B.1 GESTION DE ZONA EN EN DICCIONARIO
                    ' --------------------------------------------------------------------

                    ' miramos si existe la zona
                    Myzona = TablaZonas.FindByCodigo(Codigo_Alta_Comanda)
                    If Myzona Is Nothing Then
                        If CallesZonaCrear Then
                            ' Damos de alta la zona
                            NewZona.Nuevo(Codigo_Alta_Comanda)
                            NewZona.Cabecera.Descripcion = String.Format(Traduc(21806), Codigo_Alta_Comanda.ToString)
                            NewZona.Cabecera.Tipo_Oferta = 1
                            NewZona.Cabecera.Tipo_Precio_Oferta = 0
                            NewZona.Cabecera.Dto_Oferta = 0.00D
                            NewZona.RellenaNulosCabecera()
                            ' The in-memory row is added only after Grabar succeeds, so a later
                            ' line with the same zone finds it and does not try to create it
                            ' again; a failed save skips only this line.
                            If NewZona.Grabar(False, True, True, True) Then
                                ' Damos de alta la fila nueva de zonas
                                Myzona = TablaZonas.NewZonasRow
                                Myzona.Codigo = Codigo_Alta_Comanda
                                TablaZonas.AddZonasRow(Myzona)
                            Else
                                If Rapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(21807), n + 1, Lineas(n)))
                                End If
                                Continue For
                            End If
                        Else
                            If Rapport Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(21808), n + 1, Lineas(n)))
                            End If
                            Continue For
                        End If
                    End If

                    ' -------------------------------------------------------------------
                    ' 1 - B.2 GESTION DE CP
                    ' --------------------------------------------------------------------

                    ' miramos si existe el CP
                    MyPoblacion = TablaPoblaciones.FindByCodigo(Campos(7))
                    If MyPoblacion Is Nothing Then
                        If CallesCPCrear Then
                            ' Damos de alta la cp
                            If Campos(7).Trim() = "" Then
                                ' No se crea un CP vacío
                            Else
                                NewPoblacion.Nuevo(Campos(7))
                                If Campos(8).Trim() = "" Then
                                    ' When the town column is blank, the new population gets a
                                    ' generated name built from the postal code.
                                    NewPoblacion.Cabecera.Poblacion = String.Format(Traduc(21809), Campos(7))
                                Else
                                    NewPoblacion.Cabecera.Poblacion = Campos(8).Trim
                                End If

                                NewPoblacion.RellenaNulosCabecera()
                                If NewPoblacion.Grabar(False, True, True, True) Then
                                    ' Damos de alta la fila nueva de poblaciones
                                    MyPoblacion = TablaPoblaciones.NewPoblacionesRow
                                    MyPoblacion.Codigo = Campos(7)
                                    TablaPoblaciones.AddPoblacionesRow(MyPoblacion)
                                Else
                                    If Rapport Then
                                        EventLogger.WriteRapportLine(String.Format(Traduc(21810), n + 1, Lineas(n)))
                                    End If
                                    Continue For
                                End If
                            End If
                        Else
                            If Rapport Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(21811), n + 1, Lineas(n)))
                            End If
                            Continue For
                        End If
                    End If


                    ' -------------------------------------------------------------------------
                    ' Miramos si existe la llave en la tabla
                    ' -------------------------------------------------------------------------

                    Dim Mycodigo As Decimal = Campos(0)

                    Dim HayCalle As Boolean
                    If Not TablaCalles.FindByCodigo(Mycodigo) Is Nothing Then
                        HayCalle = True
                    Else
                        HayCalle = False
                    End If

                    ' -------------------------------------------------------------------------
                    ' Calle no existe - o existe y hay permiso para sobreescribir
                    ' -------------------------------------------------------------------------
                    If HayCalle = False Or (HayCalle = True And SobreCalles = True) Then

                        If HayCalle = False Then


                            ' -------------------------------------------------------------------------
                            ' Calle no existe creamos la primera llave
                            ' -------------------------------------------------------------------------

                            ' creamos la nueva calle
                            NewArea.Nuevo(Mycodigo)

                            NewArea.Cabecera.Codigo_Zona = Codigo_Alta_Comanda
                            NewArea.Cabecera.Nombre_Calle = Campos(2)

                            NewArea.Cabecera.Num_Inicial_Par = Campos(3)
                            NewArea.Cabecera.Num_Final_Par = Campos(4)


                            NewArea.Cabecera.Num_Inicial_Impar = Campos(5)
                            NewArea.Cabecera.Num_Final_Impar = Campos(6)

                            NewArea.Cabecera.Codigo_Postal = Campos(7)
                            NewArea.Cabecera.Poblacion = Campos(8).Trim()
                            NewArea.Cabecera.Tipo_Oferta = 1
                            NewArea.Cabecera.Tipo_Precio_Oferta = 0
                            NewArea.Cabecera.Dto_Oferta = 0.00D


                            ' Rellenamos los campos nulos
                            NewArea.RellenaNulosCabecera()

                            ' Validamos los datos de la calle
                            MsgError_Alta_Calle = NewArea.ListaErroresValidacion()
                            If MsgError_Alta_Calle.Length = 0 Then

                                ' Damos de alta la fila nueva de calles
                                Mycalle = TablaCalles.NewCallesRow
                                Mycalle.Codigo = Mycodigo
                                TablaCalles.AddCallesRow(Mycalle)

                            Else
                                If Rapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(21812), n + 1, Campos(0), MsgError_Alta_Calle, Lineas(n)))
                                End If
                            End If
                        Else
                            ' ---------------------------------------------------------
                            ' 1 - Rellenamos los Datos de la calle Existente
                            ' --------------------------------------------------------
                            NewArea.Leer(Mycodigo)

                            NewArea.Cabecera.Codigo_Zona = Codigo_Alta_Comanda
                            NewArea.Cabecera.Nombre_Calle = Campos(2)
                            NewArea.Cabecera.Num_Inicial_Par = Campos(3)
                            NewArea.Cabecera.Num_Final_Par = Campos(4)
                            NewArea.Cabecera.Num_Inicial_Impar = Campos(5)
                            NewArea.Cabecera.Num_Final_Impar = Campos(6)

                            NewArea.Cabecera.Codigo_Postal = Campos(7)
                            NewArea.Cabecera.Poblacion = Campos(8).Trim()
                            NewArea.Cabecera.Tipo_Oferta = 1
                            NewArea.Cabecera.Tipo_Precio_Oferta = 0
                            NewArea.Cabecera.Dto_Oferta = 0.00D

                            ' Validamos los datos de la calle
                            MsgError_Alta_Calle = NewArea.ListaErroresValidacion()
                            If MsgError_Alta_Calle.Length > 0 Then
                                If Rapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(21812), n + 1, Campos(0), MsgError_Alta_Calle, Lineas(n)))
                                End If
                            End If

                        End If

                        ' -------------------------------------------------------------------------
                        ' 40 - Grabamos la calle, si todo está Ok
                        ' -------------------------------------------------------------------------
                        If MsgError_Alta_Calle = "" Then
                            If Not NewArea.Grabar(False, True, True, True) Then
                                If HayCalle = False Then
                                    ' For a new street, Mycalle is the row added earlier in this
                                    ' same line, and it is removed so that a later line with the
                                    ' same code is treated as new again. An updated street keeps
                                    ' its row because it was already in the table.
                                    TablaCalles.Rows.Remove(Mycalle)
                                End If
                                If Rapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(21813), (n + 1), Campos(0), Lineas(n)))
                                End If
                            End If
                        End If
                    Else
                        ' ------------------------------------------------------------------------------
                        ' 2 - Calle Existe Registramos el error en el diario
                        ' ------------------------------------------------------------------------------
                        If Rapport = True Then
                            ' Reached when the street code already exists and SobreCalles is off;
                            ' the existing street is left unchanged and only the report records
                            ' the line.
                            EventLogger.WriteRapportLine(String.Format(Traduc(21814), n + 1, Campos(0), Lineas(n)))
                        End If
                    End If


                End If
            Next
        End If

    End Sub

End Class
