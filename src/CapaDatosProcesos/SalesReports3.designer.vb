Imports CapaUtil

Partial Public Class SalesReports3
    Partial Public Class ListingDataLoader
        Inherits ParameterListing

        Protected Overrides Sub ImprimirListado(ByVal Vt As CapaUtil.zClsListado.VarTrabajo, ByVal Config As PrintSettings, ByVal Imp As CapaUtil.zClsImpresionGeneral)

            Dim Linea As String
            Dim FechaAnterior As Date
            Dim Cadena As String
            Dim RowGrout As DsInformesPuente.DtDocCabe1Row
            Dim IvaRow As DsInformes.IvaRow
            Dim FpRow As DsInformes.FpRow
            Dim Resultado As String
            Dim FormaPago As String
            Dim Accion As String
            Dim innodocs As String
            Dim Ptotal As Decimal
            Dim PtotalIva As Decimal
            Dim Ptotaltotal As Decimal
            Dim Numero As Integer = 0
            Dim HayQueNumerar As Boolean = False
            Dim StrNumter As String = ""

            If ParametroSQL("HayQueNumerar") Then
                HayQueNumerar = True
            End If
            Vt.Ancho = Convert.ToInt32(Config.Impresora.Ancho_Caracteres)
            If Vt.Ancho < 56 Then
                Vt.Ancho = 56
            End If
            Vt.Ralla = New String("-", Vt.Ancho)
            'Imprimimos nombre de la empresa y dirección
            If CStr(Parametro("ParamNombreEmp")) <> "" Then

                Resultado = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Resultado)
                Resultado = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Resultado)
                Resultado = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Resultado)
                Resultado = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Resultado)
                Imp.EscribirTexto(" ")

            End If

            Dim Terminaln As Integer = -1
            Dim TerminalAnterior As Decimal = -1
            Dim Terminales() As Decimal = Nothing
            For Each RowGrout In DtDocumentos
                If RowGrout.Terminal <> TerminalAnterior Then
                    TerminalAnterior = RowGrout.Terminal
                    Terminaln += 1
                    If Terminaln = 0 Then
                        ReDim Terminales(0)
                    Else
                        ReDim Preserve Terminales(Terminaln)
                    End If
                    Terminales(Terminaln) = TerminalAnterior
                End If
            Next
            Dim Totaldtoimporte As Decimal
            Dim Totaldtoporcentaje As Decimal
            Dim Totaldtoporciva As Decimal
            For iteTerMin As Integer = 0 To Terminaln
                Totaldtoimporte = 0
                Totaldtoporcentaje = 0
                Totaldtoporciva = 0
                FechaAnterior = Nothing
                Imp.EscribirTexto(DirectCast(Me, CapaUtil.zClsListado).TituloListado)
                Imp.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CStr(CDate(Parametro("FechaInicial"))))
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CStr(CDate(Parametro("FechaFinal"))))
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)

                Imp.EscribirTexto(Traducs.Traducs.Traduc(4270) & CStr(Terminales(iteTerMin)))
                StrNumter = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Terminales(iteTerMin))
                Imp.EscribirTexto(StrNumter)


                If MostrarHoraImpresion Then
                    Imp.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)
                End If


                If HayQueNumerar = True Then
                    Numero = TerminalMaintenanceValidator.ObtenerNumeroListado(Terminales(iteTerMin))
                    Imp.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(Numero))
                End If

                Imp.EscribirTexto(Vt.Ralla)
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5032) & "                " & Traducs.Traducs.Traduc(4068) & "   " & NombreImpuesto & "     " & Traducs.Traducs.Traduc(3777) & " R " & Traducs.Traducs.Traduc(4189))
                Imp.EscribirTexto(Vt.Ralla)
                For Each RowGrout In DtDocumentos
                    If RowGrout.Terminal = Terminales(iteTerMin) Then
                        If RowGrout.Fecha <> FechaAnterior Then
                            Imp.EscribirTexto(Traducs.Traducs.Traduc(6068) & CStr(RowGrout.Fecha))
                            FechaAnterior = RowGrout.Fecha
                        End If
                        Ptotal = RowGrout.Base1 + RowGrout.Base2 + RowGrout.Base3 + RowGrout.Base4 + RowGrout.Base5
                        PtotalIva = RowGrout.Importe_IVA1 + RowGrout.Importe_IVA2 + RowGrout.Importe_IVA3 + RowGrout.Importe_IVA4 + RowGrout.Importe_IVA5
                        Ptotaltotal = Ptotal + PtotalIva
                        Cadena = zFormatStr.sString(RowGrout.Numero_Documento, 18, zFormatStr.TipoAlineado.Izquierda)
                        Linea = zFormatStr.sDecimal(Ptotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 7, zFormatStr.TipoAlineado.Derecha)
                        Accion = zFormatStr.sDecimal(PtotalIva, zFormatStr.TipoDecimales.Basico, 2, True, False, 6, zFormatStr.TipoAlineado.Derecha)
                        innodocs = zFormatStr.sDecimal(Ptotaltotal, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                        Resultado = zFormatStr.sDecimal(RowGrout.Num_Impresiones, zFormatStr.TipoDecimales.Basico, 0, True, False, 1, zFormatStr.TipoAlineado.Derecha)
                        FormaPago = zFormatStr.sDecimal(RowGrout.Primera_FormaPago, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Derecha)
                        Imp.EscribirTexto(Cadena & " " & Linea & " " & Accion & " " & innodocs & " " & Resultado & " " & FormaPago)
                        Totaldtoimporte = Totaldtoimporte + Ptotal
                        Totaldtoporciva = Totaldtoporciva + PtotalIva
                        Totaldtoporcentaje = Totaldtoporcentaje + Ptotaltotal
                    End If
                Next
                Imp.EscribirTexto(Vt.Ralla)

                Cadena = zFormatStr.sDecimal(Totaldtoimporte, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Accion = zFormatStr.sDecimal(Totaldtoporciva, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                innodocs = zFormatStr.sDecimal(Totaldtoporcentaje, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Imp.EscribirTexto(Traducs.Traducs.Traduc(3777) & Cadena & " " & Accion & " " & innodocs)

                Imp.EscribirTexto(Vt.Ralla)

                Cadena = zFormatStr.sString(Traducs.Traducs.Traduc(6121) & NombreImpuesto, Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Cadena)
                Imp.EscribirTexto(" ")
                Imp.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traducs.Traducs.Traduc(4068) & "      " & Traducs.Traducs.Traduc(6122) & " " & NombreImpuesto)

                For Each IvaRow In DtResumenIva
                    If IvaRow.Terminal = Terminales(iteTerMin) Then
                        Cadena = zFormatStr.sDecimal(IvaRow.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
                        Accion = zFormatStr.sDecimal(IvaRow.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        innodocs = zFormatStr.sDecimal(IvaRow.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        Imp.EscribirTexto(Cadena & "    " & Accion & "     " & innodocs)
                    End If
                Next

                Imp.EscribirTexto(Vt.Ralla)

                Cadena = zFormatStr.sString(Traducs.Traducs.Traduc(6125), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
                Imp.EscribirTexto(Cadena)
                Imp.EscribirTexto(" ")
                Imp.EscribirTexto(Traducs.Traducs.Traduc(5251) & "           " & Traducs.Traducs.Traduc(6126) & "    " & Traducs.Traducs.Traduc(3370))
                Dim Accion2 As Decimal
                Dim Importe2 As Decimal
                Accion2 = 0
                Importe2 = 0
                For Each FpRow In DtResumenFp
                    If FpRow.Terminal = Terminales(iteTerMin) Then
                        Cadena = zFormatStr.sDecimal(FpRow.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, 2, zFormatStr.TipoAlineado.Izquierda)
                        Accion = zFormatStr.sString(FpRow.Cadena1, 20, zFormatStr.TipoAlineado.Izquierda)
                        If FpRow.NumericoInt1 = 0 Then
                            innodocs = "    "
                        Else
                            innodocs = zFormatStr.sDecimal(FpRow.NumericoInt1, zFormatStr.TipoDecimales.Basico, 0, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                        End If
                        Resultado = zFormatStr.sDecimal(FpRow.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                        Imp.EscribirTexto(Cadena & " " & Accion & " " & innodocs & " " & Resultado)
                        Accion2 = Accion2 + FpRow.NumericoInt1
                        Importe2 = Importe2 + FpRow.Numerico2
                    End If
                Next
                Imp.EscribirTexto(" ")

                If Accion2 = 0 Then
                    Cadena = "    "
                Else
                    Cadena = zFormatStr.sDecimal(Accion2, zFormatStr.TipoDecimales.Basico, 0, True, False, 4, zFormatStr.TipoAlineado.Derecha)
                End If
                Accion = zFormatStr.sDecimal(Importe2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
                Imp.EscribirTexto(Traducs.Traducs.Traduc(3777) & Space(17) & " " & Cadena & " " & Accion)
                Imp.EscribirTexto(Vt.Ralla)
                Imp.EscribirTexto(" ")
            Next
            Cadena = zFormatStr.sString(Traducs.Traducs.Traduc(5900), Vt.Ancho, zFormatStr.TipoAlineado.Centro)
            Imp.EscribirTexto(Cadena)

        End Sub

    End Class
    Partial Public Class DepartmentListingWriter
        Inherits ParameterListing
        Private DeparPlus As New DsInformes.DeparPlusDataTable

        Protected Overrides Sub GenerarDatos()

            Dim IvaIncluido As Boolean
            If ParametroSQL("IvaIncluido") Then
                IvaIncluido = True
            Else
                IvaIncluido = False
            End If


            Dim Dt As New DsInformes.DtDepartamentosDataTable
            Dim Row As DsInformes.DtDepartamentosRow
            Dim ConFiltro As Boolean = CBool(ParametroSQL("ConFiltro"))
            Dim Departamentos() As Decimal = Nothing
            Dim NomDepartamentos() As String = Nothing

            Dim CondicionADD As String = ""

            If Me.ParametroSQL("OpcionListar") = "'T'" Then
                If Me.ParametroSQL("Turno") = "'T'" Then
                    CondicionADD = "Documentos_Lineas.Tipo <> 4 " &
                                   "AND Documentos_Lineas.Terminal >= " & Me.ParametroSQL("TerminalInicial") &
                                   " AND Documentos_Lineas.Terminal <= " & Me.ParametroSQL("TerminalFinal") &
                                   " AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") &
                                   " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Personal = 'False'"
                Else
                    CondicionADD = "Documentos_Lineas.Tipo <> 4 " &
                                   "AND Documentos_Lineas.Terminal >= " & Me.ParametroSQL("TerminalInicial") &
                                   " AND Documentos_Lineas.Terminal <= " & Me.ParametroSQL("TerminalFinal") &
                                   " AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") &
                                   " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal") &
                                   " AND Documentos_Lineas.Personal = 'False' AND Documentos_Lineas.Turno = " & Me.ParametroSQL("Turno")
                End If
            End If

            If Me.ParametroSQL("OpcionListar") = "'L'" Then
                Dim FiltroSQLterminales As String
                FiltroSQLterminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "Documentos_Lineas.")


                If FiltroSQLterminales.Trim = "()" Then
                    FiltroSQLterminales = " (Documentos_Lineas.Terminal = 0) "
                End If
                If Me.ParametroSQL("Turno") = "'T'" Then
                    CondicionADD = "Documentos_Lineas.Tipo <> 4 " &
                                   "AND" & FiltroSQLterminales &
                                   "AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") &
                                   " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Personal = 'False'"
                Else
                    CondicionADD = "Documentos_Lineas.Tipo <> 4 " &
                                  "AND" & FiltroSQLterminales &
                                  "AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") &
                                   " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal") &
                                   " AND Documentos_Lineas.Personal = 'False' AND Documentos_Lineas.Turno = " & Me.ParametroSQL("Turno")
                End If
            End If


            If Me.ParametroSQL("OpcionListar") = "'G'" Then
                Dim FiltroSQLTerminales As String
                FiltroSQLTerminales = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(Me.ParametroDec("TerminalInicial"), Me.ParametroDec("TerminalFinal"), "Documentos_Lineas.")

                If FiltroSQLTerminales.Trim = "()" Then
                    FiltroSQLTerminales = " (Documentos_Lineas.Terminal = 0) "
                End If
                If Me.ParametroSQL("Turno") = "'T'" Then
                    CondicionADD = "Documentos_Lineas.Tipo <> 4 " &
                                   "AND" & FiltroSQLTerminales &
                                   "AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") &
                                   " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal") & " AND Documentos_Lineas.Personal = 'False'"
                Else
                    CondicionADD = "Documentos_Lineas.Tipo <> 4 " &
                                  "AND" & FiltroSQLTerminales &
                                  "AND Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") &
                                   " AND Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal") &
                                   " AND Documentos_Lineas.Personal = 'False' AND Documentos_Lineas.Turno = " & Me.ParametroSQL("Turno")
                End If
            End If

            If ConFiltro Then
                If Me.ParametroInt("TipoSeleccion") = 1 Then
                    CondicionADD = CondicionADD & " AND (Documentos_Cabecera.Salon = 0)" & " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If Me.ParametroInt("TipoSeleccion") = 2 Then
                    CondicionADD = CondicionADD & " AND (Documentos_Cabecera.Salon >= " & Me.ParametroSQL("FiltroSalonInicial") &
                                     " AND Documentos_Cabecera.Salon <=" & Me.ParametroSQL("FiltroSalonFinal") & ")" &
                                     " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If Me.ParametroInt("TipoSeleccion") = 3 Then
                    CondicionADD = CondicionADD & " AND (Documentos_Cabecera.Salon = 0)" & " AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If


            Dim CamposQuery As String = ""
            Dim LeftJoin As String = ""
            CamposQuery = "Documentos_Lineas.Departamento, Documentos_Lineas.Departamento_Aux_Combinado, " &
                          "SUM(Documentos_Lineas.Unidades)AS Unidades, SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, " &
                          "SUM(Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea, " &
                          "Documentos_Lineas.IVA_Incluido, " &
                          "SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, " &
                          "SUM(Documentos_Lineas.Total_Base_Comb_Real_Linea) AS Total_Base_Comb_Real_Linea, " &
                          "SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto, " &
                          "SUM(Documentos_Lineas.Total_Aux_Comb_Real_Linea) AS Total_Aux_Comb_Real_Linea, " &
                          "Departamentos_1.Descripcion AS Nom_Depar, Departamentos.Descripcion AS Nom_Depar_Aux"


            If ConFiltro Then
                'Modificamos el left join para poder hacer filtros 
                LeftJoin = "dbo.Documentos_Cabecera INNER JOIN dbo.Documentos_Lineas ON " & vbCrLf &
                           "                                                    dbo.Documentos_Cabecera.Serie = dbo.Documentos_Lineas.Serie AND dbo.Documentos_Cabecera.Numero = dbo.Documentos_Lineas.Numero" & vbCrLf &
                           "                                                LEFT OUTER JOIN dbo.Departamentos ON " & vbCrLf &
                           "                                                    dbo.Documentos_Lineas.Departamento_Aux_Combinado = dbo.Departamentos.Codigo " & vbCrLf &
                           "                                                LEFT OUTER JOIN  dbo.Departamentos AS Departamentos_1 ON " & vbCrLf &
                           "                                                    dbo.Documentos_Lineas.Departamento = Departamentos_1.Codigo"
            Else
                'Left Join para que salgan departamentos con cero venta.
                LeftJoin = "Departamentos RIGHT OUTER JOIN Documentos_Lineas ON Departamentos.Codigo = Documentos_Lineas.Departamento_Aux_Combinado LEFT OUTER JOIN Departamentos AS Departamentos_1 ON Documentos_Lineas.Departamento = Departamentos_1.Codigo"
            End If
            Dim GroupBy As String = "Documentos_Lineas.Departamento, Documentos_Lineas.IVA_Incluido,Departamentos_1.Descripcion, Departamentos.Descripcion, Documentos_Lineas.Departamento_Aux_Combinado"

            DirectCast(Me, CapaUtil.zClsListado).Ta.FillMasivo(Dt, CamposQuery, LeftJoin, CondicionADD, "Departamento", False, True, GroupBy)

            Dim n As Integer = -1
            Dim clave As Decimal = -1
            'Primero sacamos departamento general y departamentos auxiliares por separado
            For Each Row In Dt
                If Row.Departamento <> clave Then
                    clave = Row.Departamento
                    n = n + 1
                    If n = 0 Then
                        ReDim Departamentos(0)
                        ReDim NomDepartamentos(0)
                    Else
                        ReDim Preserve Departamentos(n), NomDepartamentos(n)
                    End If
                    Departamentos(n) = clave
                    If Not Row.IsDepartamentoNull Then
                        NomDepartamentos(n) = Row.Nom_Depar
                    Else
                        NomDepartamentos(n) = ""
                    End If
                End If
            Next
            'Ahora sacamos todos los departamentos auxiliares que forman parte de la agrupacion.
            clave = -1
            Dim existe As Boolean = False
            For Each Row In Dt
                If Row.Departamento_Aux_Combinado > 0 Then
                    For i As Integer = 0 To n
                        existe = False
                        If Departamentos(i) = Row.Departamento_Aux_Combinado Then
                            existe = True
                            Exit For
                        End If
                    Next
                    If Not existe Then
                        clave = Row.Departamento_Aux_Combinado
                        n = n + 1
                        If n = 0 Then
                            ReDim Departamentos(0)
                            ReDim NomDepartamentos(0)
                        Else
                            ReDim Preserve Departamentos(n), NomDepartamentos(n)
                        End If
                        Departamentos(n) = clave
                        If Not Row.IsDepartamento_Aux_CombinadoNull Then
                            NomDepartamentos(n) = Row.Nom_Depar_Aux
                        Else
                            NomDepartamentos(n) = ""
                        End If
                    End If
                End If
            Next

            Dim unidades As Decimal = 0
            Dim importe As Decimal = 0
            Dim num As Integer = 100
            Dim Suma As Decimal = 0


            For iii As Integer = 0 To n
                Dim selecc() As DataRow = Dt.Select("Departamento = " & Departamentos(iii) & " OR Departamento_Aux_Combinado = " & Departamentos(iii))
                For i As Integer = 0 To selecc.Length - 1
                    Row = selecc(i)
                    unidades += Row.Unidades
                    If Row.Departamento_Aux_Combinado <= 0 Then
                        'Es el general
                        If IvaIncluido And Row.IVA_Incluido Then
                            importe += Row.Total_Real_Linea
                        Else
                            importe += Row.Total_Con_Rec_Dto
                        End If
                    Else
                        If Row.Departamento = Departamentos(iii) Then
                            If IvaIncluido And Row.IVA_Incluido Then
                                importe += Row.Total_Base_Comb_Real_Linea
                            Else
                                importe += Row.Total_Base_Comb_Con_Rec_Dto

                            End If
                        End If
                        If Row.Departamento_Aux_Combinado = Departamentos(iii) Then
                            If IvaIncluido And Row.IVA_Incluido Then
                                importe += Row.Total_Aux_Comb_Real_Linea
                            Else
                                importe += Row.Total_Aux_Comb_Con_Rec_Dto
                            End If
                        End If
                    End If

                Next

                num += 1
                DeparPlus.AddDeparPlusRow(num, zSQL.FechaMinima(), unidades, importe, 0, Departamentos(iii), 0, 0, NomDepartamentos(iii), "", "", 0)

                Suma += importe
                unidades = 0
                importe = 0
            Next
            'calculamos el porcentaje de cada uno
            If Suma > 0 Then
                Dim Porcentaje As Decimal = 0
                For Each deparrow As DsInformes.DeparPlusRow In DeparPlus
                    Porcentaje = (deparrow.Numerico2 * 100) / Suma
                    deparrow.Numerico3 = Porcentaje
                Next
            End If

            Dim DescrPara As String = ""
            If ConFiltro Then
                If Me.ParametroInt("TipoSeleccion") = 1 Then
                    DescrPara = "Filtrado por : BARRA"
                End If
                If Me.ParametroInt("TipoSeleccion") = 2 Then
                    DescrPara = "Filtrado por : Salón Inicial " & Me.ParametroSQL("FiltroSalonInicial") & " Salón Final " & Me.ParametroSQL("FiltroSalonFinal")
                End If
                If Me.ParametroInt("TipoSeleccion") = 3 Then
                    DescrPara = "Filtrado por : SERVICIO A DOMICILIO"
                End If
            End If
            AsignarParametro("DescParam", DescrPara, True)
            Dim DeparPlusOrdenada As DsInformes.DeparPlusDataTable = CType(DeparPlus.Clone(), DsInformes.DeparPlusDataTable)
            For Each FilaOrd As System.Data.DataRow In DeparPlus.Select("", "NumericoInt1")
                DeparPlusOrdenada.ImportRow(FilaOrd)
            Next
            DeparPlus = DeparPlusOrdenada
            EnlazarListado(DeparPlus)

        End Sub

    End Class

End Class
