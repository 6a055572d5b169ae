''' <summary>
''' Validates a stock regularization request and passes it to LineItemValidator.SaveRegularization.
''' The checks run in a fixed order: store, reason code, article, description lengths, definition
''' labels, date. The first check that fails adds its coded message to ErrorMessage and ends the
''' call, so nothing is saved. For an Articulo_TyC article with active definitions, each active
''' description must be 1 to 10 characters and match a label in Articulos_TyC_Definicion, and the
''' matching IdLinea values go to the save. UpdateStockCommand, and UpdateMassiveStockCommand
''' through it, run this same path with empty descriptions.
''' </summary>
Public Class RegularizationsCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputRegularizations, BrabeRo.WebLink_Comandos_InOut.wsOutputRegularizations)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_Regularizations
        End Get
    End Property

    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputRegularizations, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputRegularizations, pSession As CapaUtil.IBdpSocketSessionInfo)

        ' These are set on LineItemValidator itself, not on an instance, so every call overwrites
        ' what the previous call left. They are set even when a check below rejects the request.
        LineItemValidator.pCodTecnicoConfeccion_UltimoSave = pInputParam.TechnicianNumber
        LineItemValidator.pTerminal_UltimoSave = pInputParam.Terminal

        Dim id_art As Int64 = pInputParam.Article
        Dim sD1 As String = pInputParam.sD1
        Dim sD2 As String = pInputParam.sD2
        Dim sD3 As String = pInputParam.sD3
        Dim und As Decimal = pInputParam.Units
        ' These hold the IdLinea of each matched label, or 0 where that description does not
        ' apply.
        Dim id_definicionTyC_1 As Decimal
        Dim id_definicionTyC_2 As Decimal
        Dim id_definicionTyC_3 As Decimal
        Dim codReg As Integer = pInputParam.CodReg
        Dim codAlm As Integer = pInputParam.Store

        ' Drops the time of day on the request object itself, so a DateReg at 17:45 becomes 00:00
        ' of the same day. The date check and SaveRegularization both see this truncated value.
        pInputParam.DateReg = New DateTime(pInputParam.DateReg.Year, pInputParam.DateReg.Month, pInputParam.DateReg.Day)


        '---comprobaciones:

        'the table linked to the store field does not contain a record whose Id number is X
        Dim dsAlmacenes As New CapaDatos_Stocks.DsAlmacenes.AlmacenesDataTable
        ' Each of the three lookups below fills a typed table from a WHERE text and only tests
        ' whether any row came back.
        Dim ta_as As New CapaUtil.zTableAdapter
        ta_as.MostrarMensajesError = False

        Dim sCampos_Alm = "*"
        Dim sTabla_Alm = "Almacenes"
        ' codAlm is an Integer, so this filter holds only digits.
        Dim sWhere_Alm = "Codigo = " & codAlm
        ta_as.Fill(dsAlmacenes, sCampos_Alm, sTabla_Alm, sWhere_Alm, "", False, True, "")

        ' An unknown store answers code 201600 with message 3649 and the store code.
        If dsAlmacenes.Rows.Count <= 0 Then
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201600, String.Format(Traducs.Traducs.Traduc(3649), codAlm))
            Exit Sub
        End If

        'the table linked to the Cod_Reg field does not contain a record whose Id number is X
        Dim dsMotivosTraspaso As New CapaDatos_Stocks.DsMotivosTraspaso.MotivosDeTraspasoDataTable
        Dim ta_mt As New CapaUtil.zTableAdapter
        ta_mt.MostrarMensajesError = False

        Dim sCampos_Mot = "*"
        Dim sTabla_Mot = "MotivosDeTraspaso"
        Dim sWhere_Mot = "Codigo = " & codReg
        ta_mt.Fill(dsMotivosTraspaso, sCampos_Mot, sTabla_Mot, sWhere_Mot, "", False, True, "")

        If dsMotivosTraspaso.Rows.Count <= 0 Then
            ' An unknown reason code answers code 201601 with message 16262.
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201601, String.Format(Traducs.Traducs.Traduc(16262), codReg))
            Exit Sub
        End If

        'the table linked to the Article field does not contain a record whose Id number is X
        Dim dsArticulo As New CapaDatos.DsArticulos.ArticulosDataTable
        Dim ta_art As New CapaUtil.zTableAdapter
        ta_art.MostrarMensajesError = False

        Dim sCampos_Art = "Codigo,Descripcion,Articulo_TyC,Activar_DefinicionTyC_1,Activar_DefinicionTyC_2,Activar_DefinicionTyC_3,Articulo_Web"
        Dim sTabla_Art = "Articulos"
        ' id_art is an Int64, so this filter holds only digits.
        Dim sWhere_Art = "Codigo = " & id_art

        ta_art.Fill(dsArticulo, sCampos_Art, sTabla_Art, sWhere_Art, "", True, True, "")

        If dsArticulo.Rows.Count <= 0 Then
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201602, String.Format(Traducs.Traducs.Traduc(16263), id_art))
            Exit Sub
        End If
        ' The filter is on Codigo, so the first row is the article. It supplies the TyC flags and
        ' the Descripcion used in later messages.
        Dim row_art As CapaDatos.DsArticulos.ArticulosRow = dsArticulo.Rows.Item(0)

        'if any of the descriptions L1, L2 and L3 are different in form or content from the parameters listed in the WHERE record, 
        'send an error message.
        Dim _there_is_definitions As Boolean = (row_art.Activar_DefinicionTyC_1 Or row_art.Activar_DefinicionTyC_2 Or row_art.Activar_DefinicionTyC_3)
        ' True only for an Articulo_TyC article with at least one of the three definitions active.
        ' It gates the label lookups and is passed on to the save.
        Dim _there_is_definitions_and_it_is_a_TyC_art As Boolean = ((row_art.Articulo_TyC) And _there_is_definitions)

        Dim error_1 As Boolean = False
        Dim error_2 As Boolean = False
        Dim error_3 As Boolean = False

        ' A description is checked only when its definition is active on a TyC article. For
        ' example, "AZUL" (4 characters) passes, while "" or an 11-character text sets the flag.
        If row_art.Activar_DefinicionTyC_1 And row_art.Articulo_TyC Then
            If sD1.Length < 1 Or sD1.Length > 10 Then
                error_1 = True
            Else
                error_1 = False
            End If
        End If

        If row_art.Activar_DefinicionTyC_2 And row_art.Articulo_TyC Then
            If sD2.Length < 1 Or sD2.Length > 10 Then
                error_2 = True
            Else
                error_2 = False
            End If
        End If

        If row_art.Activar_DefinicionTyC_3 And row_art.Articulo_TyC Then
            If sD3.Length < 1 Or sD3.Length > 10 Then
                error_3 = True
            Else
                error_3 = False
            End If
        End If

        ' All three messages are added whenever any one check fails. For example, a too-long sD3
        ' alone still answers codes 201604, 201605 and 201606.
        If error_1 Or error_2 Or error_3 Then
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201604, String.Format(Traducs.Traducs.Traduc(20628), sD1))
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201605, String.Format(Traducs.Traducs.Traduc(20629), sD2))
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201606, String.Format(Traducs.Traducs.Traduc(20630), sD3))
            Exit Sub
        End If


        'If a definition has its activate definition, the corresponding label must exist 
        'in the Articulos_TyC_Definicion table, otherwise send an error message.
        Dim dsArticulos_TyC_Definicion As New CapaDatos.DsArticulos.Articulos_TyC_DefinicionDataTable
        Dim taTyC_Def As New CapaUtil.zTableAdapter
        taTyC_Def.MostrarMensajesError = False

        ' Reset to 0 so that an article that is not TyC, or a definition that is switched off,
        ' reaches the save with 0.
        id_definicionTyC_1 = 0
        id_definicionTyC_2 = 0
        id_definicionTyC_3 = 0

        If _there_is_definitions_and_it_is_a_TyC_art Then


            If row_art.Activar_DefinicionTyC_1 Then

                Dim sCampos_D1 = "*"
                Dim sTabla_D1 = "Articulos_TyC_Definicion"
                ' Single quotes are doubled so the description stays one SQL literal; O'K is sent
                ' as 'O''K'.
                Dim sWhere_D1 = "Codigo = " & id_art & " AND NumD=1 AND Descripcion='" & sD1.Replace("'", "''") & "'"
                taTyC_Def.Fill(dsArticulos_TyC_Definicion, sCampos_D1, sTabla_D1, sWhere_D1, "", False, True, "")

                If dsArticulos_TyC_Definicion.Rows.Count > 0 Then
                    ' This label's IdLinea is what the save receives for definition 1.
                    id_definicionTyC_1 = CType(dsArticulos_TyC_Definicion.Rows.Item(0), CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow).IdLinea
                Else
                    ' Message 20631 names the description, the article code and the article's
                    ' description; the later lookups don't run.
                    ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201607, String.Format(Traducs.Traducs.Traduc(20631), sD1, id_art, row_art.Descripcion))
                    Exit Sub
                End If
            Else
                id_definicionTyC_1 = 0
            End If

            If row_art.Activar_DefinicionTyC_2 Then

                Dim sCampos_D2 = "*"
                Dim sTabla_D2 = "Articulos_TyC_Definicion"
                Dim sWhere_D2 = "Codigo = " & id_art & " AND NumD=2 AND Descripcion='" & sD2.Replace("'", "''") & "'"
                taTyC_Def.Fill(dsArticulos_TyC_Definicion, sCampos_D2, sTabla_D2, sWhere_D2, "", False, True, "")

                If dsArticulos_TyC_Definicion.Rows.Count > 0 Then
                    id_definicionTyC_2 = CType(dsArticulos_TyC_Definicion.Rows.Item(0), CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow).IdLinea
                Else
                    ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201608, String.Format(Traducs.Traducs.Traduc(20632), sD2, id_art, row_art.Descripcion))
                    Exit Sub
                End If
            Else
                id_definicionTyC_2 = 0
            End If

            If row_art.Activar_DefinicionTyC_3 Then

                Dim sCampos_D3 = "*"
                Dim sTabla_D3 = "Articulos_TyC_Definicion"
                Dim sWhere_D3 = "Codigo = " & id_art & " AND NumD=3 AND Descripcion='" & sD3.Replace("'", "''") & "'"
                taTyC_Def.Fill(dsArticulos_TyC_Definicion, sCampos_D3, sTabla_D3, sWhere_D3, "", False, True, "")

                If dsArticulos_TyC_Definicion.Rows.Count > 0 Then
                    id_definicionTyC_3 = CType(dsArticulos_TyC_Definicion.Rows.Item(0), CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow).IdLinea
                Else
                    ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201609, String.Format(Traducs.Traducs.Traduc(20633), sD3, id_art, row_art.Descripcion))
                    Exit Sub
                End If
            Else
                id_definicionTyC_3 = 0
            End If

            ' Inside this branch, each active definition has either matched or already ended the
            ' call, so all three are 0 only when every matched label has IdLinea 0.
            If id_definicionTyC_1 = 0 And id_definicionTyC_2 = 0 And id_definicionTyC_3 = 0 Then
                ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201610, String.Format(Traducs.Traducs.Traduc(20634), id_art, row_art.Descripcion))
                Exit Sub
            End If

        End If


        'if the Reg_Date field is not a date contained within the range between the minimum and maximum SQL server date, send an error message.
        If pInputParam.DateReg < CapaUtil.zSQL.FechaMinima OrElse pInputParam.DateReg > CapaUtil.zSQL.FechaMaxima Then
            ' The date compared is the truncated one set at the start, checked against the SQL
            ' server bounds in CapaUtil.zSQL.
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201611, Traducs.Traducs.Traduc(16264))
            Exit Sub
        End If

        ' The three ids are 0 where no label applies. A non-empty returned text is the save's
        ' error, reported as code 201612.
        Dim sError As String = LineItemValidator.SaveRegularization(pInputParam, id_definicionTyC_1, id_definicionTyC_2, id_definicionTyC_3, _there_is_definitions_and_it_is_a_TyC_art)
        If sError <> "" Then
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.Hosteleria_201612, sError)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Callers such as UpdateStockCommand create the output with "" and read ErrorMessage back
    ''' after EjecutarProceso.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputRegularizations
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputRegularizations With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
