Imports CapaDatos
Imports CapaUtil

Partial Public Class ProgrammedPriceSync
    Inherits zMantenimiento

#Region "Declaraciones"
    ''' <summary>
    ''' The programmed price schedule (PreciosProgramados_Cabecera); Lin(1) its article lines, general
    ''' (Perfil 0, Tipo 0) and per profile (Tipo 1).
    ''' </summary>
    Public prog As DsPreciosProgramados.PreciosProgramados_CabeceraRow

    ''' <summary>
    ''' The profile whose prices SyncProfilePrices copies into the schedule.
    ''' </summary>
    Public prog_Perfil As Decimal

    ''' <summary>
    ''' Builds a new DsPreciosProgramados and binds its header table and its lines table as Lin(1),
    ''' so both sync methods work on the rows of this one dataset. This constructor sets no primary
    ''' key on either table, and the sync methods find existing lines only through Select filters.
    ''' </summary>
    Public Sub New()
        MyBase.New(0)
        ' A fresh dataset is created per instance, so two ProgrammedPriceSync objects never share
        ' header or line rows.
        Dim Ds As New DsPreciosProgramados
        EnlaceCabecera(Ds.PreciosProgramados_Cabecera)
        ' Both sync methods read and write only slot 1, so the lines table must stay bound under
        ' that number for them to see it.
        EnlaceLineas(1, Ds.PreciosProgramados_Lineas)
    End Sub

    ''' <summary>
    ''' The header row comes in typed only as DataRow and is kept in prog, whose Codigo both sync
    ''' methods copy into every line they add. If prog is still Nothing when a line has to be added,
    ''' reading prog.Codigo throws a NullReferenceException, so a header row must be bound before
    ''' any sync call that adds lines.
    ''' </summary>
    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ' DirectCast throws InvalidCastException for any row that is not a
        ' PreciosProgramados_CabeceraRow, so only rows of that table fit here.
        prog = DirectCast(dr, DsPreciosProgramados.PreciosProgramados_CabeceraRow)
    End Sub
#End Region
#Region "Tab Regularizar"
    ''' <summary>
    ''' Brings the general lines (Perfil 0, Tipo 0) of Lin(1) in line with the article table. Each
    ''' general line for an article gets only the fields named in listaCampos overwritten, and an
    ''' article with no such line gets one new line with every price field copied. Profile lines are
    ''' only counted for numbering and are never matched or changed. Nothing is written to the
    ''' database here; the changes stay in the dataset rows.
    ''' </summary>
    Public Sub SyncArticlePrices(ByVal todosLosArticulos As DsArticulos.ArticulosDataTable, ByVal listaCampos As String)
        ' Tells whether the current article has at least one general line; it is reset for every
        ' article in the loop below.
        Dim encontrado As Boolean = False
        ' Names must match the article column spelling exactly, such as "PVP1_Proporcion_2", not
        ' the line spelling "Pvp1_Proporcion2". The match is case-sensitive after trimming, so
        ' "PVP1, Dto1" works but "pvp1" does not. Unknown names are skipped without any error.
        Dim campos() As String = Split(listaCampos, ",")
        ' Index into campos, reused by the field loop of every matching line.
        Dim j As Integer
        ' Split of an empty string returns one empty entry, so this check passes even then. No
        ' existing field matches that entry, so existing lines stay unchanged, but missing
        ' articles still get new lines.
        If campos.GetUpperBound(0) >= 0 Then
            ' A Decimal starts at 0, which is why an empty lines table gives 1 for the first new
            ' line.
            Dim maxLinea As Decimal
            ' Select sorts by Linea in ascending order, so the last value seen is the highest line
            ' number. Every row counts here, general or profile, so new numbers never clash with
            ' lines of the other kind. If Lin(1) is empty this stays 0 and the first new line gets
            ' 1.
            For Each l As CapaDatos.DsPreciosProgramados.PreciosProgramados_LineasRow In Lin(1).Select("", "Linea")
                maxLinea = l.Linea
            Next

            For Each itemArt As DsArticulos.ArticulosRow In todosLosArticulos.Select("", "Codigo")
                ' Without this reset a match for one article would carry over and stop the next,
                ' unmatched article from getting its line.
                encontrado = False
                ' The article code is joined into the filter text as it stands, without quotes.
                ' Select returns an array of rows fixed before the loop starts, so changing field
                ' values inside the loop does not change which lines are visited.
                For Each itemAux As CapaDatos.DsPreciosProgramados.PreciosProgramados_LineasRow In Lin(1).Select("Articulo = " & itemArt.Codigo & " AND Perfil = 0 AND Tipo = 0")
                    ' Every entry is checked against every known field name. A name given twice
                    ' simply copies the same value twice.
                    For j = 0 To campos.GetUpperBound(0)
                        ' The five base prices go straight across; the line columns are spelled
                        ' Pvp1 to Pvp5 while listaCampos uses the article spelling PVP1 to PVP5.
                        If campos(j).Trim = "PVP1" Then itemAux.Pvp1 = itemArt.PVP1
                        If campos(j).Trim = "PVP2" Then itemAux.Pvp2 = itemArt.PVP2
                        If campos(j).Trim = "PVP3" Then itemAux.Pvp3 = itemArt.PVP3
                        If campos(j).Trim = "PVP4" Then itemAux.Pvp4 = itemArt.PVP4
                        If campos(j).Trim = "PVP5" Then itemAux.Pvp5 = itemArt.PVP5
                        ' Discounts Dto1 to Dto5 carry the same name on both sides, so the list
                        ' name and both columns agree.
                        If campos(j).Trim = "Dto1" Then itemAux.Dto1 = itemArt.Dto1
                        If campos(j).Trim = "Dto2" Then itemAux.Dto2 = itemArt.Dto2
                        If campos(j).Trim = "Dto3" Then itemAux.Dto3 = itemArt.Dto3
                        If campos(j).Trim = "Dto4" Then itemAux.Dto4 = itemArt.Dto4
                        If campos(j).Trim = "Dto5" Then itemAux.Dto5 = itemArt.Dto5
                        ' Proportion fields run from 2 to 9 for each of the five prices, 40 checks
                        ' in all. The underscore before the last digit exists only on the article
                        ' side, so "PVP1_Proporcion_2" fills Pvp1_Proporcion2.
                        If campos(j).Trim = "PVP1_Proporcion_2" Then itemAux.Pvp1_Proporcion2 = itemArt.PVP1_Proporcion_2
                        If campos(j).Trim = "PVP1_Proporcion_3" Then itemAux.Pvp1_Proporcion3 = itemArt.PVP1_Proporcion_3
                        If campos(j).Trim = "PVP1_Proporcion_4" Then itemAux.Pvp1_Proporcion4 = itemArt.PVP1_Proporcion_4
                        If campos(j).Trim = "PVP1_Proporcion_5" Then itemAux.Pvp1_Proporcion5 = itemArt.PVP1_Proporcion_5
                        If campos(j).Trim = "PVP1_Proporcion_6" Then itemAux.Pvp1_Proporcion6 = itemArt.PVP1_Proporcion_6
                        If campos(j).Trim = "PVP1_Proporcion_7" Then itemAux.Pvp1_Proporcion7 = itemArt.PVP1_Proporcion_7
                        If campos(j).Trim = "PVP1_Proporcion_8" Then itemAux.Pvp1_Proporcion8 = itemArt.PVP1_Proporcion_8
                        If campos(j).Trim = "PVP1_Proporcion_9" Then itemAux.Pvp1_Proporcion9 = itemArt.PVP1_Proporcion_9
                        ' Same mapping for the second price, steps 2 to 9.
                        If campos(j).Trim = "PVP2_Proporcion_2" Then itemAux.Pvp2_Proporcion2 = itemArt.PVP2_Proporcion_2
                        If campos(j).Trim = "PVP2_Proporcion_3" Then itemAux.Pvp2_Proporcion3 = itemArt.PVP2_Proporcion_3
                        If campos(j).Trim = "PVP2_Proporcion_4" Then itemAux.Pvp2_Proporcion4 = itemArt.PVP2_Proporcion_4
                        If campos(j).Trim = "PVP2_Proporcion_5" Then itemAux.Pvp2_Proporcion5 = itemArt.PVP2_Proporcion_5
                        If campos(j).Trim = "PVP2_Proporcion_6" Then itemAux.Pvp2_Proporcion6 = itemArt.PVP2_Proporcion_6
                        If campos(j).Trim = "PVP2_Proporcion_7" Then itemAux.Pvp2_Proporcion7 = itemArt.PVP2_Proporcion_7
                        If campos(j).Trim = "PVP2_Proporcion_8" Then itemAux.Pvp2_Proporcion8 = itemArt.PVP2_Proporcion_8
                        If campos(j).Trim = "PVP2_Proporcion_9" Then itemAux.Pvp2_Proporcion9 = itemArt.PVP2_Proporcion_9
                        ' Same mapping for the third price, steps 2 to 9.
                        If campos(j).Trim = "PVP3_Proporcion_2" Then itemAux.Pvp3_Proporcion2 = itemArt.PVP3_Proporcion_2
                        If campos(j).Trim = "PVP3_Proporcion_3" Then itemAux.Pvp3_Proporcion3 = itemArt.PVP3_Proporcion_3
                        If campos(j).Trim = "PVP3_Proporcion_4" Then itemAux.Pvp3_Proporcion4 = itemArt.PVP3_Proporcion_4
                        If campos(j).Trim = "PVP3_Proporcion_5" Then itemAux.Pvp3_Proporcion5 = itemArt.PVP3_Proporcion_5
                        If campos(j).Trim = "PVP3_Proporcion_6" Then itemAux.Pvp3_Proporcion6 = itemArt.PVP3_Proporcion_6
                        If campos(j).Trim = "PVP3_Proporcion_7" Then itemAux.Pvp3_Proporcion7 = itemArt.PVP3_Proporcion_7
                        If campos(j).Trim = "PVP3_Proporcion_8" Then itemAux.Pvp3_Proporcion8 = itemArt.PVP3_Proporcion_8
                        If campos(j).Trim = "PVP3_Proporcion_9" Then itemAux.Pvp3_Proporcion9 = itemArt.PVP3_Proporcion_9
                        ' Same mapping for the fourth price, steps 2 to 9.
                        If campos(j).Trim = "PVP4_Proporcion_2" Then itemAux.Pvp4_Proporcion2 = itemArt.PVP4_Proporcion_2
                        If campos(j).Trim = "PVP4_Proporcion_3" Then itemAux.Pvp4_Proporcion3 = itemArt.PVP4_Proporcion_3
                        If campos(j).Trim = "PVP4_Proporcion_4" Then itemAux.Pvp4_Proporcion4 = itemArt.PVP4_Proporcion_4
                        If campos(j).Trim = "PVP4_Proporcion_5" Then itemAux.Pvp4_Proporcion5 = itemArt.PVP4_Proporcion_5
                        If campos(j).Trim = "PVP4_Proporcion_6" Then itemAux.Pvp4_Proporcion6 = itemArt.PVP4_Proporcion_6
                        If campos(j).Trim = "PVP4_Proporcion_7" Then itemAux.Pvp4_Proporcion7 = itemArt.PVP4_Proporcion_7
                        If campos(j).Trim = "PVP4_Proporcion_8" Then itemAux.Pvp4_Proporcion8 = itemArt.PVP4_Proporcion_8
                        If campos(j).Trim = "PVP4_Proporcion_9" Then itemAux.Pvp4_Proporcion9 = itemArt.PVP4_Proporcion_9
                        ' The fifth price's steps 2 to 9 close the 40 proportion checks.
                        If campos(j).Trim = "PVP5_Proporcion_2" Then itemAux.Pvp5_Proporcion2 = itemArt.PVP5_Proporcion_2
                        If campos(j).Trim = "PVP5_Proporcion_3" Then itemAux.Pvp5_Proporcion3 = itemArt.PVP5_Proporcion_3
                        If campos(j).Trim = "PVP5_Proporcion_4" Then itemAux.Pvp5_Proporcion4 = itemArt.PVP5_Proporcion_4
                        If campos(j).Trim = "PVP5_Proporcion_5" Then itemAux.Pvp5_Proporcion5 = itemArt.PVP5_Proporcion_5
                        If campos(j).Trim = "PVP5_Proporcion_6" Then itemAux.Pvp5_Proporcion6 = itemArt.PVP5_Proporcion_6
                        If campos(j).Trim = "PVP5_Proporcion_7" Then itemAux.Pvp5_Proporcion7 = itemArt.PVP5_Proporcion_7
                        If campos(j).Trim = "PVP5_Proporcion_8" Then itemAux.Pvp5_Proporcion8 = itemArt.PVP5_Proporcion_8
                        If campos(j).Trim = "PVP5_Proporcion_9" Then itemAux.Pvp5_Proporcion9 = itemArt.PVP5_Proporcion_9
                        ' Combined base prices 1 to 5: the list name keeps the underscore before
                        ' the number, the line column drops it.
                        If campos(j).Trim = "Precio_Base_Combinado_1" Then itemAux.Precio_Base_Combinado1 = itemArt.Precio_Base_Combinado_1
                        If campos(j).Trim = "Precio_Base_Combinado_2" Then itemAux.Precio_Base_Combinado2 = itemArt.Precio_Base_Combinado_2
                        If campos(j).Trim = "Precio_Base_Combinado_3" Then itemAux.Precio_Base_Combinado3 = itemArt.Precio_Base_Combinado_3
                        If campos(j).Trim = "Precio_Base_Combinado_4" Then itemAux.Precio_Base_Combinado4 = itemArt.Precio_Base_Combinado_4
                        If campos(j).Trim = "Precio_Base_Combinado_5" Then itemAux.Precio_Base_Combinado5 = itemArt.Precio_Base_Combinado_5
                        ' Combined auxiliary prices follow the same naming rule, slots 1 to 5.
                        If campos(j).Trim = "Precio_Aux_Combinado_1" Then itemAux.Precio_Aux_Combinado1 = itemArt.Precio_Aux_Combinado_1
                        If campos(j).Trim = "Precio_Aux_Combinado_2" Then itemAux.Precio_Aux_Combinado2 = itemArt.Precio_Aux_Combinado_2
                        If campos(j).Trim = "Precio_Aux_Combinado_3" Then itemAux.Precio_Aux_Combinado3 = itemArt.Precio_Aux_Combinado_3
                        If campos(j).Trim = "Precio_Aux_Combinado_4" Then itemAux.Precio_Aux_Combinado4 = itemArt.Precio_Aux_Combinado_4
                        If campos(j).Trim = "Precio_Aux_Combinado_5" Then itemAux.Precio_Aux_Combinado5 = itemArt.Precio_Aux_Combinado_5
                        ' Sale prices have three slots only, 1 to 3, so a name such as
                        ' "Precio_Rebajas_4" matches nothing and is skipped.
                        If campos(j).Trim = "Precio_Rebajas_1" Then itemAux.Precio_Rebajas1 = itemArt.Precio_Rebajas_1
                        If campos(j).Trim = "Precio_Rebajas_2" Then itemAux.Precio_Rebajas2 = itemArt.Precio_Rebajas_2
                        If campos(j).Trim = "Precio_Rebajas_3" Then itemAux.Precio_Rebajas3 = itemArt.Precio_Rebajas_3
                        ' These are the last of the 66 names tested per entry. Each check is a
                        ' separate If, not an ElseIf, so every entry runs through all 66
                        ' comparisons even after it has matched one.
                        If campos(j).Trim = "Dto_Rebajas_1" Then itemAux.Dto_Rebajas1 = itemArt.Dto_Rebajas_1
                        If campos(j).Trim = "Dto_Rebajas_2" Then itemAux.Dto_Rebajas2 = itemArt.Dto_Rebajas_2
                        If campos(j).Trim = "Dto_Rebajas_3" Then itemAux.Dto_Rebajas3 = itemArt.Dto_Rebajas_3
                    Next
                    ' This flag is set once per matching line. If the schedule holds several
                    ' general lines for one article, all of them are updated and none is added.
                    encontrado = True
                Next
                ' maxLinea is raised before use. It is never re-read from the table, so it keeps
                ' counting across all new lines added in this call.
                If Not encontrado Then
                    ' Example: with 7 as the highest existing line, the first missing article gets
                    ' 8 and the next gets 9, however many existing lines were updated between
                    ' them.
                    maxLinea += 1
                    Dim miLinea As DsPreciosProgramados.PreciosProgramados_LineasRow
                    ' The row stays detached until it is added at the end of this block, so Select
                    ' calls cannot see it before then.
                    miLinea = Lin(1).NewRow
                    ' New lines take the schedule code from prog.Codigo. The zero Perfil and Tipo
                    ' match the filter above, so a later run finds this line instead of adding
                    ' another.
                    miLinea.Codigo = prog.Codigo
                    miLinea.Perfil = 0
                    miLinea.Tipo = 0
                    ' The number comes from maxLinea alone and is not checked against the table
                    ' again; this relies on maxLinea having been read from every row at the start.
                    miLinea.Linea = maxLinea
                    ' Articulo must hold the same Codigo value that the filter above compares
                    ' against, or this article would not be found on a later run.
                    miLinea.Articulo = itemArt.Codigo
                    ' The description is copied only when a line is created. The update branch
                    ' never touches Descripcion, so existing lines keep their old text even if the
                    ' article's description has changed.
                    miLinea.Descripcion = itemArt.Descripcion
                    ' A new line always gets the full set of prices, because it has no earlier
                    ' values to keep.
                    miLinea.Pvp1 = itemArt.PVP1
                    miLinea.Pvp2 = itemArt.PVP2
                    miLinea.Pvp3 = itemArt.PVP3
                    miLinea.Pvp4 = itemArt.PVP4
                    miLinea.Pvp5 = itemArt.PVP5
                    ' Discounts 1 to 5 are copied under the same names as in the update checks.
                    miLinea.Dto1 = itemArt.Dto1
                    miLinea.Dto2 = itemArt.Dto2
                    miLinea.Dto3 = itemArt.Dto3
                    miLinea.Dto4 = itemArt.Dto4
                    miLinea.Dto5 = itemArt.Dto5
                    ' This full copy mirrors the 66 names accepted in the update branch. A price
                    ' field added in one place must also be added in the other, and in both
                    ' branches of SyncProfilePrices, or new and updated lines will disagree.
                    miLinea.Pvp1_Proporcion2 = itemArt.PVP1_Proporcion_2
                    miLinea.Pvp1_Proporcion3 = itemArt.PVP1_Proporcion_3
                    miLinea.Pvp1_Proporcion4 = itemArt.PVP1_Proporcion_4
                    miLinea.Pvp1_Proporcion5 = itemArt.PVP1_Proporcion_5
                    miLinea.Pvp1_Proporcion6 = itemArt.PVP1_Proporcion_6
                    miLinea.Pvp1_Proporcion7 = itemArt.PVP1_Proporcion_7
                    miLinea.Pvp1_Proporcion8 = itemArt.PVP1_Proporcion_8
                    miLinea.Pvp1_Proporcion9 = itemArt.PVP1_Proporcion_9
                    miLinea.Pvp2_Proporcion2 = itemArt.PVP2_Proporcion_2
                    miLinea.Pvp2_Proporcion3 = itemArt.PVP2_Proporcion_3
                    miLinea.Pvp2_Proporcion4 = itemArt.PVP2_Proporcion_4
                    miLinea.Pvp2_Proporcion5 = itemArt.PVP2_Proporcion_5
                    miLinea.Pvp2_Proporcion6 = itemArt.PVP2_Proporcion_6
                    miLinea.Pvp2_Proporcion7 = itemArt.PVP2_Proporcion_7
                    miLinea.Pvp2_Proporcion8 = itemArt.PVP2_Proporcion_8
                    miLinea.Pvp2_Proporcion9 = itemArt.PVP2_Proporcion_9
                    miLinea.Pvp3_Proporcion2 = itemArt.PVP3_Proporcion_2
                    miLinea.Pvp3_Proporcion3 = itemArt.PVP3_Proporcion_3
                    miLinea.Pvp3_Proporcion4 = itemArt.PVP3_Proporcion_4
                    miLinea.Pvp3_Proporcion5 = itemArt.PVP3_Proporcion_5
                    miLinea.Pvp3_Proporcion6 = itemArt.PVP3_Proporcion_6
                    miLinea.Pvp3_Proporcion7 = itemArt.PVP3_Proporcion_7
                    miLinea.Pvp3_Proporcion8 = itemArt.PVP3_Proporcion_8
                    miLinea.Pvp3_Proporcion9 = itemArt.PVP3_Proporcion_9
                    miLinea.Pvp4_Proporcion2 = itemArt.PVP4_Proporcion_2
                    miLinea.Pvp4_Proporcion3 = itemArt.PVP4_Proporcion_3
                    miLinea.Pvp4_Proporcion4 = itemArt.PVP4_Proporcion_4
                    miLinea.Pvp4_Proporcion5 = itemArt.PVP4_Proporcion_5
                    miLinea.Pvp4_Proporcion6 = itemArt.PVP4_Proporcion_6
                    miLinea.Pvp4_Proporcion7 = itemArt.PVP4_Proporcion_7
                    miLinea.Pvp4_Proporcion8 = itemArt.PVP4_Proporcion_8
                    miLinea.Pvp4_Proporcion9 = itemArt.PVP4_Proporcion_9
                    miLinea.Pvp5_Proporcion2 = itemArt.PVP5_Proporcion_2
                    miLinea.Pvp5_Proporcion3 = itemArt.PVP5_Proporcion_3
                    miLinea.Pvp5_Proporcion4 = itemArt.PVP5_Proporcion_4
                    miLinea.Pvp5_Proporcion5 = itemArt.PVP5_Proporcion_5
                    miLinea.Pvp5_Proporcion6 = itemArt.PVP5_Proporcion_6
                    miLinea.Pvp5_Proporcion7 = itemArt.PVP5_Proporcion_7
                    miLinea.Pvp5_Proporcion8 = itemArt.PVP5_Proporcion_8
                    miLinea.Pvp5_Proporcion9 = itemArt.PVP5_Proporcion_9
                    ' Combined base and auxiliary prices, five of each, are copied in the same
                    ' order as their update checks.
                    miLinea.Precio_Base_Combinado1 = itemArt.Precio_Base_Combinado_1
                    miLinea.Precio_Base_Combinado2 = itemArt.Precio_Base_Combinado_2
                    miLinea.Precio_Base_Combinado3 = itemArt.Precio_Base_Combinado_3
                    miLinea.Precio_Base_Combinado4 = itemArt.Precio_Base_Combinado_4
                    miLinea.Precio_Base_Combinado5 = itemArt.Precio_Base_Combinado_5
                    miLinea.Precio_Aux_Combinado1 = itemArt.Precio_Aux_Combinado_1
                    miLinea.Precio_Aux_Combinado2 = itemArt.Precio_Aux_Combinado_2
                    miLinea.Precio_Aux_Combinado3 = itemArt.Precio_Aux_Combinado_3
                    miLinea.Precio_Aux_Combinado4 = itemArt.Precio_Aux_Combinado_4
                    miLinea.Precio_Aux_Combinado5 = itemArt.Precio_Aux_Combinado_5
                    ' Sale prices and sale discounts have three slots each, matching the three
                    ' names accepted for each in listaCampos.
                    miLinea.Precio_Rebajas1 = itemArt.Precio_Rebajas_1
                    miLinea.Precio_Rebajas2 = itemArt.Precio_Rebajas_2
                    miLinea.Precio_Rebajas3 = itemArt.Precio_Rebajas_3
                    miLinea.Dto_Rebajas1 = itemArt.Dto_Rebajas_1
                    miLinea.Dto_Rebajas2 = itemArt.Dto_Rebajas_2
                    miLinea.Dto_Rebajas3 = itemArt.Dto_Rebajas_3
                    ' Once the row is added, later Select calls in this method can find it.
                    Lin(1).Rows.Add(miLinea)
                End If
            Next

        End If
    End Sub
    ''' <summary>
    ''' This is the profile version of SyncArticlePrices. It reads from ayer and works only on lines
    ''' with Tipo = 1 and Perfil = prog_Perfil. General lines and lines of other profiles are left
    ''' alone. The rules for listaCampos and numbering are the same: listed fields are overwritten
    ''' on existing lines, missing articles get a fully copied line, and only Lin(1) is changed.
    ''' </summary>
    Public Sub SyncProfilePrices(ByVal ayer As DsArticulosPerfiles.Articulos_PerfilDataTable, ByVal listaCampos As String)
        ' Tells whether the current ayer row already has a line for this profile; it is reset for
        ' every row in the loop below.
        Dim encontrado As Boolean = False
        ' Names use the ayer column spelling, such as "PVP1_Proporcion_2", after trimming and with
        ' exact case. Unknown names are skipped.
        Dim campos() As String = Split(listaCampos, ",")
        ' Index into campos, reused by the field loop of every matching line.
        Dim j As Integer
        ' An empty listaCampos still passes this check, because Split returns one empty entry.
        ' Existing lines stay unchanged, but missing articles are still added.
        If campos.GetUpperBound(0) >= 0 Then
            Dim maxLinea As Decimal
            ' The highest Linea is taken over all rows in Lin(1), not only this profile's rows.
            ' This keeps line numbers unique across general and profile lines. With an empty table
            ' the first new line is 1.
            For Each l As CapaDatos.DsPreciosProgramados.PreciosProgramados_LineasRow In Lin(1).Select("", "Linea")
                maxLinea = l.Linea
            Next

            For Each item As CapaDatos.DsArticulosPerfiles.Articulos_PerfilRow In ayer.Select("", "Cod_Articulo")
                ' Without this reset a match for one article would stop the next, unmatched one
                ' from being added.
                encontrado = False
                ' The article filter is also limited to the current prog_Perfil. An article that
                ' already has a line under another profile still gets a new line for this one.
                ' Rows added earlier in this loop are visible, so a repeated Cod_Articulo in ayer
                ' updates that row and does not add a second one.
                For Each itemAux As CapaDatos.DsPreciosProgramados.PreciosProgramados_LineasRow In Lin(1).Select("Articulo = " & item.Cod_Articulo & " AND Tipo = 1 AND Perfil = " & prog_Perfil)
                    ' Only the fields named in listaCampos change on a matched line; every other
                    ' field, Descripcion included, keeps its value.
                    For j = 0 To campos.GetUpperBound(0)
                        ' Five base prices: the names follow ayer's spelling PVP1 to PVP5, while
                        ' the line columns are Pvp1 to Pvp5.
                        If campos(j).Trim = "PVP1" Then itemAux.Pvp1 = item.PVP1
                        If campos(j).Trim = "PVP2" Then itemAux.Pvp2 = item.PVP2
                        If campos(j).Trim = "PVP3" Then itemAux.Pvp3 = item.PVP3
                        If campos(j).Trim = "PVP4" Then itemAux.Pvp4 = item.PVP4
                        If campos(j).Trim = "PVP5" Then itemAux.Pvp5 = item.PVP5
                        ' Discounts carry the same name on both sides.
                        If campos(j).Trim = "Dto1" Then itemAux.Dto1 = item.Dto1
                        If campos(j).Trim = "Dto2" Then itemAux.Dto2 = item.Dto2
                        If campos(j).Trim = "Dto3" Then itemAux.Dto3 = item.Dto3
                        If campos(j).Trim = "Dto4" Then itemAux.Dto4 = item.Dto4
                        If campos(j).Trim = "Dto5" Then itemAux.Dto5 = item.Dto5
                        ' First of the 40 proportion checks, prices 1 to 5 with steps 2 to 9. ayer
                        ' has the underscore before the step and the line column does not.
                        If campos(j).Trim = "PVP1_Proporcion_2" Then itemAux.Pvp1_Proporcion2 = item.PVP1_Proporcion_2
                        If campos(j).Trim = "PVP1_Proporcion_3" Then itemAux.Pvp1_Proporcion3 = item.PVP1_Proporcion_3
                        If campos(j).Trim = "PVP1_Proporcion_4" Then itemAux.Pvp1_Proporcion4 = item.PVP1_Proporcion_4
                        If campos(j).Trim = "PVP1_Proporcion_5" Then itemAux.Pvp1_Proporcion5 = item.PVP1_Proporcion_5
                        If campos(j).Trim = "PVP1_Proporcion_6" Then itemAux.Pvp1_Proporcion6 = item.PVP1_Proporcion_6
                        If campos(j).Trim = "PVP1_Proporcion_7" Then itemAux.Pvp1_Proporcion7 = item.PVP1_Proporcion_7
                        If campos(j).Trim = "PVP1_Proporcion_8" Then itemAux.Pvp1_Proporcion8 = item.PVP1_Proporcion_8
                        If campos(j).Trim = "PVP1_Proporcion_9" Then itemAux.Pvp1_Proporcion9 = item.PVP1_Proporcion_9
                        If campos(j).Trim = "PVP2_Proporcion_2" Then itemAux.Pvp2_Proporcion2 = item.PVP2_Proporcion_2
                        If campos(j).Trim = "PVP2_Proporcion_3" Then itemAux.Pvp2_Proporcion3 = item.PVP2_Proporcion_3
                        If campos(j).Trim = "PVP2_Proporcion_4" Then itemAux.Pvp2_Proporcion4 = item.PVP2_Proporcion_4
                        If campos(j).Trim = "PVP2_Proporcion_5" Then itemAux.Pvp2_Proporcion5 = item.PVP2_Proporcion_5
                        If campos(j).Trim = "PVP2_Proporcion_6" Then itemAux.Pvp2_Proporcion6 = item.PVP2_Proporcion_6
                        If campos(j).Trim = "PVP2_Proporcion_7" Then itemAux.Pvp2_Proporcion7 = item.PVP2_Proporcion_7
                        If campos(j).Trim = "PVP2_Proporcion_8" Then itemAux.Pvp2_Proporcion8 = item.PVP2_Proporcion_8
                        If campos(j).Trim = "PVP2_Proporcion_9" Then itemAux.Pvp2_Proporcion9 = item.PVP2_Proporcion_9
                        ' Third price, steps 2 to 9, same mapping.
                        If campos(j).Trim = "PVP3_Proporcion_2" Then itemAux.Pvp3_Proporcion2 = item.PVP3_Proporcion_2
                        If campos(j).Trim = "PVP3_Proporcion_3" Then itemAux.Pvp3_Proporcion3 = item.PVP3_Proporcion_3
                        If campos(j).Trim = "PVP3_Proporcion_4" Then itemAux.Pvp3_Proporcion4 = item.PVP3_Proporcion_4
                        If campos(j).Trim = "PVP3_Proporcion_5" Then itemAux.Pvp3_Proporcion5 = item.PVP3_Proporcion_5
                        If campos(j).Trim = "PVP3_Proporcion_6" Then itemAux.Pvp3_Proporcion6 = item.PVP3_Proporcion_6
                        If campos(j).Trim = "PVP3_Proporcion_7" Then itemAux.Pvp3_Proporcion7 = item.PVP3_Proporcion_7
                        If campos(j).Trim = "PVP3_Proporcion_8" Then itemAux.Pvp3_Proporcion8 = item.PVP3_Proporcion_8
                        If campos(j).Trim = "PVP3_Proporcion_9" Then itemAux.Pvp3_Proporcion9 = item.PVP3_Proporcion_9
                        If campos(j).Trim = "PVP4_Proporcion_2" Then itemAux.Pvp4_Proporcion2 = item.PVP4_Proporcion_2
                        If campos(j).Trim = "PVP4_Proporcion_3" Then itemAux.Pvp4_Proporcion3 = item.PVP4_Proporcion_3
                        If campos(j).Trim = "PVP4_Proporcion_4" Then itemAux.Pvp4_Proporcion4 = item.PVP4_Proporcion_4
                        If campos(j).Trim = "PVP4_Proporcion_5" Then itemAux.Pvp4_Proporcion5 = item.PVP4_Proporcion_5
                        If campos(j).Trim = "PVP4_Proporcion_6" Then itemAux.Pvp4_Proporcion6 = item.PVP4_Proporcion_6
                        If campos(j).Trim = "PVP4_Proporcion_7" Then itemAux.Pvp4_Proporcion7 = item.PVP4_Proporcion_7
                        If campos(j).Trim = "PVP4_Proporcion_8" Then itemAux.Pvp4_Proporcion8 = item.PVP4_Proporcion_8
                        If campos(j).Trim = "PVP4_Proporcion_9" Then itemAux.Pvp4_Proporcion9 = item.PVP4_Proporcion_9
                        ' Fifth price, steps 2 to 9, which ends the proportion checks.
                        If campos(j).Trim = "PVP5_Proporcion_2" Then itemAux.Pvp5_Proporcion2 = item.PVP5_Proporcion_2
                        If campos(j).Trim = "PVP5_Proporcion_3" Then itemAux.Pvp5_Proporcion3 = item.PVP5_Proporcion_3
                        If campos(j).Trim = "PVP5_Proporcion_4" Then itemAux.Pvp5_Proporcion4 = item.PVP5_Proporcion_4
                        If campos(j).Trim = "PVP5_Proporcion_5" Then itemAux.Pvp5_Proporcion5 = item.PVP5_Proporcion_5
                        If campos(j).Trim = "PVP5_Proporcion_6" Then itemAux.Pvp5_Proporcion6 = item.PVP5_Proporcion_6
                        If campos(j).Trim = "PVP5_Proporcion_7" Then itemAux.Pvp5_Proporcion7 = item.PVP5_Proporcion_7
                        If campos(j).Trim = "PVP5_Proporcion_8" Then itemAux.Pvp5_Proporcion8 = item.PVP5_Proporcion_8
                        If campos(j).Trim = "PVP5_Proporcion_9" Then itemAux.Pvp5_Proporcion9 = item.PVP5_Proporcion_9
                        ' Combined base and auxiliary prices, 1 to 5 each, follow the same
                        ' underscore rule.
                        If campos(j).Trim = "Precio_Base_Combinado_1" Then itemAux.Precio_Base_Combinado1 = item.Precio_Base_Combinado_1
                        If campos(j).Trim = "Precio_Base_Combinado_2" Then itemAux.Precio_Base_Combinado2 = item.Precio_Base_Combinado_2
                        If campos(j).Trim = "Precio_Base_Combinado_3" Then itemAux.Precio_Base_Combinado3 = item.Precio_Base_Combinado_3
                        If campos(j).Trim = "Precio_Base_Combinado_4" Then itemAux.Precio_Base_Combinado4 = item.Precio_Base_Combinado_4
                        If campos(j).Trim = "Precio_Base_Combinado_5" Then itemAux.Precio_Base_Combinado5 = item.Precio_Base_Combinado_5
                        If campos(j).Trim = "Precio_Aux_Combinado_1" Then itemAux.Precio_Aux_Combinado1 = item.Precio_Aux_Combinado_1
                        If campos(j).Trim = "Precio_Aux_Combinado_2" Then itemAux.Precio_Aux_Combinado2 = item.Precio_Aux_Combinado_2
                        If campos(j).Trim = "Precio_Aux_Combinado_3" Then itemAux.Precio_Aux_Combinado3 = item.Precio_Aux_Combinado_3
                        If campos(j).Trim = "Precio_Aux_Combinado_4" Then itemAux.Precio_Aux_Combinado4 = item.Precio_Aux_Combinado_4
                        If campos(j).Trim = "Precio_Aux_Combinado_5" Then itemAux.Precio_Aux_Combinado5 = item.Precio_Aux_Combinado_5
                        ' Three sale prices and three sale discounts close the 66 names; an entry
                        ' that matches none of them changes nothing.
                        If campos(j).Trim = "Precio_Rebajas_1" Then itemAux.Precio_Rebajas1 = item.Precio_Rebajas_1
                        If campos(j).Trim = "Precio_Rebajas_2" Then itemAux.Precio_Rebajas2 = item.Precio_Rebajas_2
                        If campos(j).Trim = "Precio_Rebajas_3" Then itemAux.Precio_Rebajas3 = item.Precio_Rebajas_3
                        If campos(j).Trim = "Dto_Rebajas_1" Then itemAux.Dto_Rebajas1 = item.Dto_Rebajas_1
                        If campos(j).Trim = "Dto_Rebajas_2" Then itemAux.Dto_Rebajas2 = item.Dto_Rebajas_2
                        If campos(j).Trim = "Dto_Rebajas_3" Then itemAux.Dto_Rebajas3 = item.Dto_Rebajas_3
                    Next
                    ' Each matching line sets the flag. If there are duplicate lines for the
                    ' article and profile, all of them receive the listed fields.
                    encontrado = True
                Next
                ' maxLinea keeps counting from the value found at the start, one step per new line
                ' in this call.
                If Not encontrado Then
                    ' Example: with 9 as the highest line at the start and three articles missing,
                    ' they get 10, 11 and 12 in Cod_Articulo order.
                    maxLinea += 1
                    Dim miLinea As DsPreciosProgramados.PreciosProgramados_LineasRow
                    ' The row stays detached until Rows.Add at the end of this block.
                    miLinea = Lin(1).NewRow
                    ' The schedule code comes from prog, as it does for general lines, so prog
                    ' must already hold the header row.
                    miLinea.Codigo = prog.Codigo
                    ' Perfil and Tipo must match the filter above, or a later run would not find
                    ' this line and would add a duplicate.
                    miLinea.Perfil = prog_Perfil
                    ' Tipo 1 marks a profile line. If prog_Perfil was never set it is 0, but the
                    ' line is still kept apart from general lines because their Tipo is 0.
                    miLinea.Tipo = 1
                    ' The number comes from the counter that also counted general lines, so it
                    ' does not repeat a number already in Lin(1) when this call started.
                    miLinea.Linea = maxLinea
                    ' Articulo takes Cod_Articulo, the value the filter compares against for later
                    ' rows and later runs.
                    miLinea.Articulo = item.Cod_Articulo
                    ' The description is copied from ayer only here; the update branch leaves it
                    ' alone.
                    miLinea.Descripcion = item.Descripcion
                    ' New lines copy every price field from ayer, whatever listaCampos contains.
                    miLinea.Pvp1 = item.PVP1
                    miLinea.Pvp2 = item.PVP2
                    miLinea.Pvp3 = item.PVP3
                    miLinea.Pvp4 = item.PVP4
                    miLinea.Pvp5 = item.PVP5
                    ' Discounts 1 to 5 are copied under the same names as in the update checks.
                    miLinea.Dto1 = item.Dto1
                    miLinea.Dto2 = item.Dto2
                    miLinea.Dto3 = item.Dto3
                    miLinea.Dto4 = item.Dto4
                    miLinea.Dto5 = item.Dto5
                    ' This full copy mirrors the 66 names of the update branch; both places, and
                    ' both branches of SyncArticlePrices, must change together when a price field
                    ' is added.
                    miLinea.Pvp1_Proporcion2 = item.PVP1_Proporcion_2
                    miLinea.Pvp1_Proporcion3 = item.PVP1_Proporcion_3
                    miLinea.Pvp1_Proporcion4 = item.PVP1_Proporcion_4
                    miLinea.Pvp1_Proporcion5 = item.PVP1_Proporcion_5
                    miLinea.Pvp1_Proporcion6 = item.PVP1_Proporcion_6
                    miLinea.Pvp1_Proporcion7 = item.PVP1_Proporcion_7
                    miLinea.Pvp1_Proporcion8 = item.PVP1_Proporcion_8
                    miLinea.Pvp1_Proporcion9 = item.PVP1_Proporcion_9
                    miLinea.Pvp2_Proporcion2 = item.PVP2_Proporcion_2
                    miLinea.Pvp2_Proporcion3 = item.PVP2_Proporcion_3
                    miLinea.Pvp2_Proporcion4 = item.PVP2_Proporcion_4
                    miLinea.Pvp2_Proporcion5 = item.PVP2_Proporcion_5
                    miLinea.Pvp2_Proporcion6 = item.PVP2_Proporcion_6
                    miLinea.Pvp2_Proporcion7 = item.PVP2_Proporcion_7
                    miLinea.Pvp2_Proporcion8 = item.PVP2_Proporcion_8
                    miLinea.Pvp2_Proporcion9 = item.PVP2_Proporcion_9
                    miLinea.Pvp3_Proporcion2 = item.PVP3_Proporcion_2
                    miLinea.Pvp3_Proporcion3 = item.PVP3_Proporcion_3
                    miLinea.Pvp3_Proporcion4 = item.PVP3_Proporcion_4
                    miLinea.Pvp3_Proporcion5 = item.PVP3_Proporcion_5
                    miLinea.Pvp3_Proporcion6 = item.PVP3_Proporcion_6
                    miLinea.Pvp3_Proporcion7 = item.PVP3_Proporcion_7
                    miLinea.Pvp3_Proporcion8 = item.PVP3_Proporcion_8
                    miLinea.Pvp3_Proporcion9 = item.PVP3_Proporcion_9
                    miLinea.Pvp4_Proporcion2 = item.PVP4_Proporcion_2
                    miLinea.Pvp4_Proporcion3 = item.PVP4_Proporcion_3
                    miLinea.Pvp4_Proporcion4 = item.PVP4_Proporcion_4
                    miLinea.Pvp4_Proporcion5 = item.PVP4_Proporcion_5
                    miLinea.Pvp4_Proporcion6 = item.PVP4_Proporcion_6
                    miLinea.Pvp4_Proporcion7 = item.PVP4_Proporcion_7
                    miLinea.Pvp4_Proporcion8 = item.PVP4_Proporcion_8
                    miLinea.Pvp4_Proporcion9 = item.PVP4_Proporcion_9
                    miLinea.Pvp5_Proporcion2 = item.PVP5_Proporcion_2
                    miLinea.Pvp5_Proporcion3 = item.PVP5_Proporcion_3
                    miLinea.Pvp5_Proporcion4 = item.PVP5_Proporcion_4
                    miLinea.Pvp5_Proporcion5 = item.PVP5_Proporcion_5
                    miLinea.Pvp5_Proporcion6 = item.PVP5_Proporcion_6
                    miLinea.Pvp5_Proporcion7 = item.PVP5_Proporcion_7
                    miLinea.Pvp5_Proporcion8 = item.PVP5_Proporcion_8
                    miLinea.Pvp5_Proporcion9 = item.PVP5_Proporcion_9
                    ' Combined base and auxiliary prices, five of each, in the same order as their
                    ' update checks.
                    miLinea.Precio_Base_Combinado1 = item.Precio_Base_Combinado_1
                    miLinea.Precio_Base_Combinado2 = item.Precio_Base_Combinado_2
                    miLinea.Precio_Base_Combinado3 = item.Precio_Base_Combinado_3
                    miLinea.Precio_Base_Combinado4 = item.Precio_Base_Combinado_4
                    miLinea.Precio_Base_Combinado5 = item.Precio_Base_Combinado_5
                    miLinea.Precio_Aux_Combinado1 = item.Precio_Aux_Combinado_1
                    miLinea.Precio_Aux_Combinado2 = item.Precio_Aux_Combinado_2
                    miLinea.Precio_Aux_Combinado3 = item.Precio_Aux_Combinado_3
                    miLinea.Precio_Aux_Combinado4 = item.Precio_Aux_Combinado_4
                    miLinea.Precio_Aux_Combinado5 = item.Precio_Aux_Combinado_5
                    ' Sale prices and sale discounts, three of each.
                    miLinea.Precio_Rebajas1 = item.Precio_Rebajas_1
                    miLinea.Precio_Rebajas2 = item.Precio_Rebajas_2
                    miLinea.Precio_Rebajas3 = item.Precio_Rebajas_3
                    miLinea.Dto_Rebajas1 = item.Dto_Rebajas_1
                    miLinea.Dto_Rebajas2 = item.Dto_Rebajas_2
                    miLinea.Dto_Rebajas3 = item.Dto_Rebajas_3
                    ' The row joins Lin(1) only here, after every field is set. If a read above
                    ' throws, no line is added for this row, while changes already made for
                    ' earlier rows stay in Lin(1), since nothing here rolls them back.
                    Lin(1).Rows.Add(miLinea)
                End If
            Next

        End If
    End Sub
#End Region
End Class
