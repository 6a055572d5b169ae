''' <summary>
''' Validates a warehouse transfer request and passes it to WarehouseTransfer.SaveTransfer. The
''' checks run in a fixed order: destination store, origin store, transfer reason, article,
''' description lengths, definition labels, date. The first failure adds its RegistroUsosTerminal
''' coded message to ErrorMessage and returns before any save. The description and label rules match
''' RegularizationsCommand's: on an Articulo_TyC article, each active definition needs a description
''' of 1 to 10 characters that matches an Articulos_TyC_Definicion label, and the matched IdLinea
''' values go to the save.
''' </summary>
Public Class TransfersCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputTransfers, BrabeRo.WebLink_Comandos_InOut.wsOutputTransfers)


    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_Transfers
        End Get
    End Property


    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputTransfers, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputTransfers, pSession As CapaUtil.IBdpSocketSessionInfo)

        ' Set on WarehouseTransfer itself, so each call replaces the previous call's technician
        ' and terminal, even when a check below rejects the request.
        WarehouseTransfer.pCodTecnicoConfeccion_UltimoSave = pInputParam.TechnicianNumber
        WarehouseTransfer.pTerminal_UltimoSave = pInputParam.Terminal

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
        Dim codTraspaso As Integer = pInputParam.CodTransfer
        Dim codAlmA As Integer = pInputParam.StoreTo
        Dim codAlmDe As Integer = pInputParam.StoreFrom

        ' Keeps only the date part on the request object, so 17:45 becomes 00:00 of that day. The
        ' range check and SaveTransfer both get this value.
        pInputParam.DateTransfer = New DateTime(pInputParam.DateTransfer.Year, pInputParam.DateTransfer.Month, pInputParam.DateTransfer.Day)


        '---comprobaciones:

        'the table linked to the StoreTo field does not contain a record whose Id number is X
        Dim dsAlmacenes As New CapaDatos_Stocks.DsAlmacenes.AlmacenesDataTable
        ' One adapter and one Almacenes table serve both store lookups, the destination first and
        ' then the origin.
        Dim ta_as As New CapaUtil.zTableAdapter
        ta_as.MostrarMensajesError = False

        Dim sCampos_AlmA = "*"
        Dim sTabla_AlmA = "Almacenes"
        ' codAlmA is an Integer, so only digits reach the filter.
        Dim sWhere_AlmA = "Codigo = " & codAlmA
        ta_as.Fill(dsAlmacenes, sCampos_AlmA, sTabla_AlmA, sWhere_AlmA, "", False, True, "")

        If dsAlmacenes.Rows.Count <= 0 Then
            ' An unknown destination answers code 201700 with message 20635 and the store code.
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201700, String.Format(Traducs.Traducs.Traduc(20635), codAlmA))
            Exit Sub
        End If

        'the table linked to the StoreFrom field does not contain a record whose Id number is X
        Dim sCampos_AlmDe = "*"
        Dim sTabla_AlmDe = "Almacenes"
        Dim sWhere_AlmDe = "Codigo = " & codAlmDe
        ' The origin lookup uses the same adapter and table as the destination lookup just above.
        ta_as.Fill(dsAlmacenes, sCampos_AlmDe, sTabla_AlmDe, sWhere_AlmDe, "", False, True, "")

        If dsAlmacenes.Rows.Count <= 0 Then
            ' An unknown origin answers code 201701 with message 20636 and the store code.
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201701, String.Format(Traducs.Traducs.Traduc(20636), codAlmDe))
            Exit Sub
        End If


        'the table linked to the CodTransfer field does not contain a record whose Id number is X
        Dim dsMotivosTraspaso As New CapaDatos_Stocks.DsMotivosTraspaso.MotivosDeTraspasoDataTable
        Dim ta_mt As New CapaUtil.zTableAdapter
        ta_mt.MostrarMensajesError = False

        Dim sCampos_Mot = "*"
        Dim sTabla_Mot = "MotivosDeTraspaso"
        Dim sWhere_Mot = "Codigo = " & codTraspaso
        ta_mt.Fill(dsMotivosTraspaso, sCampos_Mot, sTabla_Mot, sWhere_Mot, "", False, True, "")

        If dsMotivosTraspaso.Rows.Count <= 0 Then
            ' An unknown transfer reason answers code 201702 with message 20637.
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201702, String.Format(Traducs.Traducs.Traduc(20637), codTraspaso))
            Exit Sub
        End If

        'the table linked to the Article field does not contain a record whose Id number is X
        Dim dsArticulo As New CapaDatos.DsArticulos.ArticulosDataTable
        Dim ta_art As New CapaUtil.zTableAdapter
        ta_art.MostrarMensajesError = False

        Dim sCampos_Art = "Codigo,Descripcion,Articulo_TyC,Activar_DefinicionTyC_1,Activar_DefinicionTyC_2,Activar_DefinicionTyC_3,Articulo_Web"
        Dim sTabla_Art = "Articulos"
        ' id_art is an Int64, so only digits reach the filter.
        Dim sWhere_Art = "Codigo = " & id_art

        ta_art.Fill(dsArticulo, sCampos_Art, sTabla_Art, sWhere_Art, "", True, True, "")

        If dsArticulo.Rows.Count <= 0 Then
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201703, String.Format(Traducs.Traducs.Traduc(16263), id_art))
            Exit Sub
        End If
        ' The filter is on Codigo, so the first row is the article. Its TyC flags drive the checks
        ' below, and its Descripcion fills later messages.
        Dim row_art As CapaDatos.DsArticulos.ArticulosRow = dsArticulo.Rows.Item(0)

        'if any of the descriptions L1, L2 and L3 are different in form or content from the parameters listed in the WHERE record, 
        'send an error message.
        Dim _there_is_definitions As Boolean = (row_art.Activar_DefinicionTyC_1 Or row_art.Activar_DefinicionTyC_2 Or row_art.Activar_DefinicionTyC_3)
        ' True only for an Articulo_TyC article with at least one active definition. It gates the
        ' label lookups and is passed to SaveTransfer.
        Dim _there_is_definitions_and_it_is_a_TyC_art As Boolean = ((row_art.Articulo_TyC) And _there_is_definitions)

        Dim error_1 As Boolean = False
        Dim error_2 As Boolean = False
        Dim error_3 As Boolean = False

        ' A description is checked only when its definition is active on a TyC article. "M" or a
        ' 10-character text passes; "" or 11 characters sets the flag.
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

        ' Any failing length adds all three messages, codes 201705 to 201707, each with its own
        ' description, so the caller sees every value it sent.
        If error_1 Or error_2 Or error_3 Then
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201705, String.Format(Traducs.Traducs.Traduc(20628), sD1))
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201706, String.Format(Traducs.Traducs.Traduc(20629), sD2))
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201707, String.Format(Traducs.Traducs.Traduc(20630), sD3))
            Exit Sub
        End If


        'If a definition has its activate definition, the corresponding label must exist 
        'in the Articulos_TyC_Definicion table, otherwise send an error message.
        Dim dsArticulos_TyC_Definicion As New CapaDatos.DsArticulos.Articulos_TyC_DefinicionDataTable
        Dim taTyC_Def As New CapaUtil.zTableAdapter
        taTyC_Def.MostrarMensajesError = False

        ' Reset to 0 so that an article that is not TyC, or an inactive definition, reaches the
        ' save with 0.
        id_definicionTyC_1 = 0
        id_definicionTyC_2 = 0
        id_definicionTyC_3 = 0

        If _there_is_definitions_and_it_is_a_TyC_art Then


            If row_art.Activar_DefinicionTyC_1 Then

                Dim sCampos_D1 = "*"
                Dim sTabla_D1 = "Articulos_TyC_Definicion"
                ' Quotes are doubled inside the literal, so a description O'K is sent as 'O''K'.
                Dim sWhere_D1 = "Codigo = " & id_art & " AND NumD=1 AND Descripcion='" & sD1.Replace("'", "''") & "'"
                taTyC_Def.Fill(dsArticulos_TyC_Definicion, sCampos_D1, sTabla_D1, sWhere_D1, "", False, True, "")

                If dsArticulos_TyC_Definicion.Rows.Count > 0 Then
                    ' This IdLinea is what SaveTransfer gets for definition 1.
                    id_definicionTyC_1 = CType(dsArticulos_TyC_Definicion.Rows.Item(0), CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow).IdLinea
                Else
                    ' Message 20631 names the description, the article code and the article's
                    ' description; no later lookup runs.
                    ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201708, String.Format(Traducs.Traducs.Traduc(20631), sD1, id_art, row_art.Descripcion))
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
                    ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201709, String.Format(Traducs.Traducs.Traduc(20632), sD2, id_art, row_art.Descripcion))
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
                    ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201710, String.Format(Traducs.Traducs.Traduc(20633), sD3, id_art, row_art.Descripcion))
                    Exit Sub
                End If
            Else
                id_definicionTyC_3 = 0
            End If

            ' Each active definition has either matched or already returned, so this fires only
            ' when every matched label has IdLinea 0.
            If id_definicionTyC_1 = 0 And id_definicionTyC_2 = 0 And id_definicionTyC_3 = 0 Then
                ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201711, String.Format(Traducs.Traducs.Traduc(20634), id_art, row_art.Descripcion))
                Exit Sub
            End If

        End If


        'if the DateTransfer field is not a date contained within the range between the minimum and maximum SQL server date, send an error message.
        If pInputParam.DateTransfer < CapaUtil.zSQL.FechaMinima OrElse pInputParam.DateTransfer > CapaUtil.zSQL.FechaMaxima Then
            ' Checks the truncated date set at the start against the bounds in CapaUtil.zSQL.
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201712, Traducs.Traducs.Traduc(16264))
            Exit Sub
        End If

        ' The ids are 0 where no label applies. A non-empty returned text is the save's error,
        ' reported as code 201713.
        Dim sError As String = WarehouseTransfer.SaveTransfer(pInputParam, id_definicionTyC_1, id_definicionTyC_2, id_definicionTyC_3, _there_is_definitions_and_it_is_a_TyC_art)
        If sError <> "" Then
            ErrorMessages.AddError(pOutputParam.ErrorMessage, ErrorMessages.ErrorCode.RegistroUsosTerminal_201713, sError)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Returns an output that carries only the given error text.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputTransfers
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputTransfers With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
