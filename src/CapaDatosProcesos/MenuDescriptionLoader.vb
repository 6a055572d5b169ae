' Builds, for each PLU (an Articulos code), a dictionary from menu group slot (1 to 9) to that
' group's description, read from the menu definition joined to the article. There are two caches,
' each behind its own lock: a base cache keyed by PLU holding untranslated descriptions, and a
' per-language cache whose entries substitute translated group descriptors where one exists. The
' language overload sends an unknown or non-positive language to the base overload. Both overloads
' query only the PLUs missing from their cache, merge the rows into it, and return a
' MenuPriceTable built from the whole cache dictionary rather than only the requested PLUs.
Partial Public Class MenuDescriptionLoader
    Private _sesion As SessionContext
    Private _mapeadorArticulos As ArticleOrderMapper
    Private _textoConfig As String
    Private _textoAuxiliar As String
    Private _config As ConfigRecord
    Private _lectorAjustes As SettingsReader
    ''' <summary>
    ''' Base cache: PLU to (slot number to description); created lazily and read and written only
    ''' under _lockCacheDiccPluMenuBase.
    ''' </summary>
    Private _CacheDiccPluMenuBase As Dictionary(Of Decimal, Dictionary(Of Integer, String))
    Private _lockCacheDiccPluMenuBase As New Object
    ''' <summary>
    ''' Per-language cache: language id to (PLU to (slot number to description)); the inner
    ''' dictionaries are filled in place, so writes to them also take _lockCacheDiccPluMenus.
    ''' </summary>
    Private _CacheDiccPluMenus As Dictionary(Of Integer, Dictionary(Of Decimal, Dictionary(Of Integer, String)))
    Private _lockCacheDiccPluMenus As New Object

    ''' <summary>
    ''' crea un diccionario que para cada plu tendra un diccionario con los códigos de los grupos y sus descriptores. 
    ''' </summary>
    Public Function GetDescriptionsByPlu(listaPLU As List(Of Decimal), idIdioma As Integer) As MenuPriceTable
        SyncLock _lockCacheDiccPluMenus
            If _CacheDiccPluMenus Is Nothing Then
                _CacheDiccPluMenus = New Dictionary(Of Integer, Dictionary(Of Decimal, Dictionary(Of Integer, String)))
            End If
        End SyncLock
        ' A language that ObtenerIdiomas returns no data for is treated as 0, so it falls through
        ' to the untranslated overload below.
        If Not _config.ObtenerIdiomas(New Decimal() {idIdioma}).Datos.Any() Then idIdioma = 0
        If idIdioma < 1 Then
            Return GetDescriptionsByPlu(listaPLU)
        End If

        Dim listaPluNoCache As List(Of Decimal) = New List(Of Decimal)
        Dim diccFinal As Dictionary(Of Decimal, Dictionary(Of Integer, String)) = New Dictionary(Of Decimal, Dictionary(Of Integer, String))
        '1. miro si esta la primera caché
        SyncLock _lockCacheDiccPluMenus
            If _CacheDiccPluMenus.ContainsKey(idIdioma) Then
                'existe en cache disponible
                diccFinal = _CacheDiccPluMenus(idIdioma)
                For Each plu In listaPLU
                    If Not diccFinal.ContainsKey(CInt(plu)) Then
                        listaPluNoCache.Add(plu)
                    End If
                Next
            Else
                ' First request for this language: every PLU is missing, and the empty diccFinal
                ' is registered in the cache at once so the rows added below land in the cached
                ' dictionary.
                listaPluNoCache = listaPLU
                _CacheDiccPluMenus.Add(idIdioma, diccFinal)
            End If
        End SyncLock
        'procesamos los que faltan por cachear
        If listaPluNoCache.Count = 0 Then
            ' Everything requested is already cached, so no query runs; the table holds every PLU
            ' cached for this language, not only the requested ones.
            Return New MenuPriceTable(diccFinal)
        End If

        Dim sql As String = "SELECT Articulos.Codigo AS Plu, Articulos.CodigoAsocMenu," & vbNewLine &
                        "       DM.CodGrupo1, DM.Descripcion1, DM.CodGrupo2, DM.Descripcion2, DM.CodGrupo3, DM.Descripcion3," & vbNewLine &
                        "       DM.CodGrupo4, DM.Descripcion4, DM.CodGrupo5, DM.Descripcion5, DM.CodGrupo6, DM.Descripcion6," & vbNewLine &
                        "       DM.CodGrupo7, DM.Descripcion7, DM.CodGrupo8, DM.Descripcion8, DM.CodGrupo9, DM.Descripcion9" & vbNewLine &
                        "FROM Articulos" & vbNewLine &
                        "INNER JOIN DefinicionMenu AS DM ON DM.Codigo = Articulos.CodigoAsocMenu"
        Dim paramsSQL As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)
        Dim strBUilder As New Text.StringBuilder
        Dim paramCount As Integer = 1
        ' The Decimal PLUs are converted to Integer here, so parameter values are integers.
        For Each plu As Integer In listaPluNoCache
            strBUilder.Append("@CodigoPlu" + paramCount.ToString + ",")
            paramsSQL.Add(New SqlClient.SqlParameter("@CodigoPlu" + paramCount.ToString, plu))
            paramCount += 1
        Next
        ' Drops the trailing comma; the list has at least one entry because the empty case
        ' returned above.
        strBUilder.Remove(strBUilder.Length - 1, 1)

        'cargamos los plus a desplegar
        sql &= vbNewLine & "WHERE Articulos.Codigo IN (" & strBUilder.ToString & ")"
        Dim dtPlus As New DataTable
        If Not _sesion.ejecutarSelect(dtPlus, sql, paramsSQL) Then
            'procesamos la excepcion de bbdd
            Return New MenuPriceTable(MenuPriceTable.MenuPriceTableKind.qError)
        End If

        'enlistamos los descriptores de grupo que vamos a necesitar
        Dim descriptoresNecesarios As List(Of Decimal) = New List(Of Decimal)
        ' Gathers the distinct positive group codes across all nine slots of all rows, so
        ' translations are fetched in a single call; e.g. rows with CodGrupo1 = 5, CodGrupo2 = 0
        ' and CodGrupo1 = 5 yield just {5}.
        For Each rowPlu As DataRow In dtPlus.Select
            If CInt(rowPlu.Item("CodGrupo1")) > 0 AndAlso Not descriptoresNecesarios.Contains(CDec(rowPlu.Item("CodGrupo1"))) Then
                descriptoresNecesarios.Add(CDec(rowPlu.Item("CodGrupo1")))
            End If
            If CInt(rowPlu.Item("CodGrupo2")) > 0 AndAlso Not descriptoresNecesarios.Contains(CDec(rowPlu.Item("CodGrupo2"))) Then
                descriptoresNecesarios.Add(CDec(rowPlu.Item("CodGrupo2")))
            End If
            If CInt(rowPlu.Item("CodGrupo3")) > 0 AndAlso Not descriptoresNecesarios.Contains(CDec(rowPlu.Item("CodGrupo3"))) Then
                descriptoresNecesarios.Add(CDec(rowPlu.Item("CodGrupo3")))
            End If
            If CInt(rowPlu.Item("CodGrupo4")) > 0 AndAlso Not descriptoresNecesarios.Contains(CDec(rowPlu.Item("CodGrupo4"))) Then
                descriptoresNecesarios.Add(CDec(rowPlu.Item("CodGrupo4")))
            End If
            If CInt(rowPlu.Item("CodGrupo5")) > 0 AndAlso Not descriptoresNecesarios.Contains(CDec(rowPlu.Item("CodGrupo5"))) Then
                descriptoresNecesarios.Add(CDec(rowPlu.Item("CodGrupo5")))
            End If
            If CInt(rowPlu.Item("CodGrupo6")) > 0 AndAlso Not descriptoresNecesarios.Contains(CDec(rowPlu.Item("CodGrupo6"))) Then
                descriptoresNecesarios.Add(CDec(rowPlu.Item("CodGrupo6")))
            End If
            If CInt(rowPlu.Item("CodGrupo7")) > 0 AndAlso Not descriptoresNecesarios.Contains(CDec(rowPlu.Item("CodGrupo7"))) Then
                descriptoresNecesarios.Add(CDec(rowPlu.Item("CodGrupo7")))
            End If
            If CInt(rowPlu.Item("CodGrupo8")) > 0 AndAlso Not descriptoresNecesarios.Contains(CDec(rowPlu.Item("CodGrupo8"))) Then
                descriptoresNecesarios.Add(CDec(rowPlu.Item("CodGrupo8")))
            End If
            If CInt(rowPlu.Item("CodGrupo9")) > 0 AndAlso Not descriptoresNecesarios.Contains(CDec(rowPlu.Item("CodGrupo9"))) Then
                descriptoresNecesarios.Add(CDec(rowPlu.Item("CodGrupo9")))
            End If
        Next

        'AHORA CARGAMOS LOS DESCRIPTORES QUE VAMOS A NECESITAR
        Dim resultDescrip As DeliveryItemList = _lectorAjustes.loadDescriptoresLenguaje(descriptoresNecesarios, idIdioma)
        ' Any status other than qOK from the descriptor load is passed straight back to the caller
        ' and nothing new is cached.
        If resultDescrip.GetStatus() <> MenuPriceTable.MenuPriceTableKind.qOK Then
            Return New MenuPriceTable(resultDescrip.GetStatus())
        End If

        Dim diccDescriptores As List(Of DecimalCodeName) = resultDescrip.GetData().ToList()
        'cargamos para cada plu el diccionario
        For Each rowPlu As DataRow In dtPlus.Select
            ' For each slot, a translated descriptor with the same group code replaces the menu
            ' definition's own Descripcion; when none matches, the stored Descripcion is used
            ' unchanged.
            Dim dg1 As DecimalCodeName = diccDescriptores.FirstOrDefault(Function(p) p.Codigo = rowPlu.Item("CodGrupo1"))
            Dim desc1 As String = If(dg1 Is Nothing, CStr(rowPlu.Item("Descripcion1")), dg1.Descripcion)
            Dim dg2 As DecimalCodeName = diccDescriptores.FirstOrDefault(Function(p) p.Codigo = rowPlu.Item("CodGrupo2"))
            Dim desc2 As String = If(dg2 Is Nothing, CStr(rowPlu.Item("Descripcion2")), dg2.Descripcion)
            Dim dg3 As DecimalCodeName = diccDescriptores.FirstOrDefault(Function(p) p.Codigo = rowPlu.Item("CodGrupo3"))
            Dim desc3 As String = If(dg3 Is Nothing, CStr(rowPlu.Item("Descripcion3")), dg3.Descripcion)
            Dim dg4 As DecimalCodeName = diccDescriptores.FirstOrDefault(Function(p) p.Codigo = rowPlu.Item("CodGrupo4"))
            Dim desc4 As String = If(dg4 Is Nothing, CStr(rowPlu.Item("Descripcion4")), dg4.Descripcion)
            Dim dg5 As DecimalCodeName = diccDescriptores.FirstOrDefault(Function(p) p.Codigo = rowPlu.Item("CodGrupo5"))
            Dim desc5 As String = If(dg5 Is Nothing, CStr(rowPlu.Item("Descripcion5")), dg5.Descripcion)
            Dim dg6 As DecimalCodeName = diccDescriptores.FirstOrDefault(Function(p) p.Codigo = rowPlu.Item("CodGrupo6"))
            Dim desc6 As String = If(dg6 Is Nothing, CStr(rowPlu.Item("Descripcion6")), dg6.Descripcion)
            Dim dg7 As DecimalCodeName = diccDescriptores.FirstOrDefault(Function(p) p.Codigo = rowPlu.Item("CodGrupo7"))
            Dim desc7 As String = If(dg7 Is Nothing, CStr(rowPlu.Item("Descripcion7")), dg7.Descripcion)
            Dim dg8 As DecimalCodeName = diccDescriptores.FirstOrDefault(Function(p) p.Codigo = rowPlu.Item("CodGrupo8"))
            Dim desc8 As String = If(dg8 Is Nothing, CStr(rowPlu.Item("Descripcion8")), dg8.Descripcion)
            Dim dg9 As DecimalCodeName = diccDescriptores.FirstOrDefault(Function(p) p.Codigo = rowPlu.Item("CodGrupo9"))
            Dim desc9 As String = If(dg9 Is Nothing, CStr(rowPlu.Item("Descripcion9")), dg9.Descripcion)


            ' Only slots whose group code is positive get an entry, keyed by slot number rather
            ' than by group code; e.g. CodGrupo1 = 5, CodGrupo2 = 0, CodGrupo3 = 7 gives keys 1
            ' and 3.
            Dim diccGrupoDescr As Dictionary(Of Integer, String) = New Dictionary(Of Integer, String)
            If CInt(rowPlu.Item("CodGrupo1")) > 0 Then diccGrupoDescr.Add(1, desc1)
            If CInt(rowPlu.Item("CodGrupo2")) > 0 Then diccGrupoDescr.Add(2, desc2)
            If CInt(rowPlu.Item("CodGrupo3")) > 0 Then diccGrupoDescr.Add(3, desc3)
            If CInt(rowPlu.Item("CodGrupo4")) > 0 Then diccGrupoDescr.Add(4, desc4)
            If CInt(rowPlu.Item("CodGrupo5")) > 0 Then diccGrupoDescr.Add(5, desc5)
            If CInt(rowPlu.Item("CodGrupo6")) > 0 Then diccGrupoDescr.Add(6, desc6)
            If CInt(rowPlu.Item("CodGrupo7")) > 0 Then diccGrupoDescr.Add(7, desc7)
            If CInt(rowPlu.Item("CodGrupo8")) > 0 Then diccGrupoDescr.Add(8, desc8)
            If CInt(rowPlu.Item("CodGrupo9")) > 0 Then diccGrupoDescr.Add(9, desc9)

            ' diccFinal is the dictionary stored in the language cache, so writing to it needs the
            ' same lock other callers use to read it; assigning by index replaces any earlier
            ' entry for the PLU.
            SyncLock _lockCacheDiccPluMenus
                ' PLUs with no DefinicionMenu row are dropped by the inner join, never cached, and
                ' are queried again on the next call.
                diccFinal(CInt(rowPlu.Item("Plu"))) = diccGrupoDescr
            End SyncLock
        Next
        Return New MenuPriceTable(diccFinal)
    End Function

    ''' <summary>
    ''' For each PLU with a menu definition, its group slots (1 to 9) and the groups' descriptions
    ''' as the menu definition stores them (no translation); kept in the base cache, so a PLU is
    ''' read once.
    ''' </summary>
    Public Function GetDescriptionsByPlu(listaPLU As List(Of Decimal)) As MenuPriceTable
        ' Unlike the language overload, duplicates in the input are skipped here, so each PLU gets
        ' one parameter.
        Dim listaPluNoCache As New List(Of Decimal)
        SyncLock _lockCacheDiccPluMenuBase
            If _CacheDiccPluMenuBase Is Nothing Then _CacheDiccPluMenuBase = New Dictionary(Of Decimal, Dictionary(Of Integer, String))
            For Each plu As Decimal In listaPLU
                If Not _CacheDiccPluMenuBase.ContainsKey(plu) AndAlso Not listaPluNoCache.Contains(plu) Then listaPluNoCache.Add(plu)
            Next
        End SyncLock
        ' With nothing missing the whole base cache is returned, including PLUs other callers
        ' requested.
        If listaPluNoCache.Count = 0 Then Return New MenuPriceTable(_CacheDiccPluMenuBase)

        Dim sql As New Text.StringBuilder("SELECT Articulos.Codigo AS Plu")
        ' Produces the same nine CodGrupo/Descripcion column pairs as the language query.
        For n As Integer = 1 To 9
            sql.AppendFormat(", DM.CodGrupo{0}, DM.Descripcion{0}", n)
        Next
        sql.Append(" FROM Articulos INNER JOIN DefinicionMenu AS DM ON DM.Codigo = Articulos.CodigoAsocMenu WHERE Articulos.Codigo IN (")
        Dim paramsSQL As New List(Of SqlClient.SqlParameter)
        For Each plu As Decimal In listaPluNoCache
            If paramsSQL.Count > 0 Then sql.Append(",")
            ' Count + 1 is read before Add on both lines, so the placeholder and the parameter
            ' share one name: the first PLU gives @CodigoPlu1 in both places.
            sql.Append("@CodigoPlu" & (paramsSQL.Count + 1).ToString)
            paramsSQL.Add(New SqlClient.SqlParameter("@CodigoPlu" & (paramsSQL.Count + 1).ToString, plu))
        Next
        sql.Append(")")
        Dim dtPlus As New DataTable
        ' When no session is set, a new SessionContext is used for this query.
        If Not If(_sesion, New SessionContext).ejecutarSelect(dtPlus, sql.ToString, paramsSQL) Then
            Return New MenuPriceTable(MenuPriceTable.MenuPriceTableKind.qError)
        End If

        SyncLock _lockCacheDiccPluMenuBase
            ' Rows are merged under the lock so readers never see the cache mid-update.
            For Each rowPlu As DataRow In dtPlus.Rows
                Dim diccGrupoDescr As New Dictionary(Of Integer, String)
                For n As Integer = 1 To 9
                    ' A null group code skips the slot, and a null description becomes an empty
                    ' string, so null columns do not reach the conversions.
                    If Not rowPlu.IsNull("CodGrupo" & n) AndAlso CInt(rowPlu("CodGrupo" & n)) > 0 Then
                        diccGrupoDescr.Add(n, If(rowPlu.IsNull("Descripcion" & n), "", CStr(rowPlu("Descripcion" & n))))
                    End If
                Next
                ' Keys are stored as Decimal, matching the ContainsKey check above; PLUs the join
                ' did not return stay uncached and are queried again next time.
                _CacheDiccPluMenuBase(CDec(rowPlu("Plu"))) = diccGrupoDescr
            Next
        End SyncLock
        Return New MenuPriceTable(_CacheDiccPluMenuBase)
    End Function

End Class
