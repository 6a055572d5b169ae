' Validates edits to one profile article row and fills some dependent fields in the same pass. The
' constructor binds a typed Articulos_Perfil table to the base class, EnlaceTipadoCabecera stores
' each row it is handed in ArticleRow, and ValidarCampoCabecera runs the article rules and then
' the offer rules for the changed column. The article rules copy fallback prices and the kitchen
' description, check printers and the PLUs to discount, and set MsgError for some failures. The
' offer rules only call ActivaError, and only after PuedoValidar returns True for the columns each
' rule depends on. Every rule reads ArticleRow, so a row must be bound before validation runs, and
' several rules query the database through the two shared helpers or through
' ArticuloMantenimiento.
Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaDatos_Stocks
Imports CapaUtil
Imports VellaLio.Taxes.SharedBdpNet
Imports Traducs.Traducs

''' <resumene>
'''Clase de acceso a la tabla Sgetmaes...Articulos
'''</resumene>
Partial Public Class ArticleColumnValidator
    Inherits CapaUtil.zMantenimiento

    ' Typed view of the profile article held (Articulos_Perfil, keyed by Perfil and Linea).
    Public ArticleRow As CapaDatos.DsArticulosPerfiles.Articulos_PerfilRow

    ' Reads the PLUs that the proportions discount from; created on first use.
    Private ArticuloMant As ArticuloMantenimiento

    Public Sub New()
        MyBase.New(0)
        ' Binds a new, empty typed Articulos_Perfil table as the header table.
        ' EnlaceTipadoCabecera casts the rows it receives to this table's row type, so binding a
        ' different table type would make that cast fail.
        EnlaceCabecera(New CapaDatos.DsArticulosPerfiles.Articulos_PerfilDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ' The DataRow is narrowed implicitly to Articulos_PerfilRow, so a row from any other table
        ' throws InvalidCastException here instead of leaving ArticleRow unset.
        ArticleRow = dr
    End Sub

    ''' <summary>
    ''' Runs the article checks, then the offer checks, for the changed column.
    ''' </summary>
    Protected Overrides Sub ValidarCampoCabecera(ByRef dc As DataColumn, ByRef dr As DataRow, ByRef ValorPropuesto As Object, ByRef cadError As String)
        ' Both calls share the same ByRef MsgError. A message set by the article rules is still in
        ' place while the offer rules run, because the offer rules never assign MsgError and
        ' report only through ActivaError.
        ValidateArticleColumn(dc, dr, ValorPropuesto, cadError)
        ValidateOfferColumn(dc, dr, ValorPropuesto, cadError)
    End Sub

    ''' <summary>
    ''' Proportion 1 is not part of the test; any one of the flags 2 to 9 makes the result True.
    ''' Only the proportion rule in ValidateOfferColumn reads it, where an active proportion
    ''' conflicts with a price or gift offer.
    ''' </summary>
    Private Function TieneProporcionesActivas() As Boolean
        Return ArticleRow.Activar_Proporcion_2 OrElse ArticleRow.Activar_Proporcion_3 OrElse ArticleRow.Activar_Proporcion_4 OrElse ArticleRow.Activar_Proporcion_5 OrElse
               ArticleRow.Activar_Proporcion_6 OrElse ArticleRow.Activar_Proporcion_7 OrElse ArticleRow.Activar_Proporcion_8 OrElse ArticleRow.Activar_Proporcion_9
    End Function

    ''' <summary>
    ''' The gift is circular when, in the same profile, the gift article has a type 2 offer that
    ''' gives this article back.
    ''' </summary>
    Private Shared Function EsRegaloCircular(ByVal pRegalo As Decimal, ByVal pPerfil As Decimal, ByVal pCodigo As Decimal) As Boolean
        ' A new adapter is made for each call, and the three values travel as SqlParameters rather
        ' than being built into the SQL text.
        Dim ftba_perfil As New zTableAdapter
        Dim fParametros As New List(Of SqlParameter) From {New SqlParameter("@Perfil", pPerfil), New SqlParameter("@Regalo", pRegalo), New SqlParameter("@Codigo", pCodigo)}
        ' Example: article 100 offers article 200 as its gift in profile 7. If the row for article
        ' 200 in profile 7 has active offer type 2 and gift PLU 100, COUNT is 1 and the gift is
        ' circular. If article 200's offer is type 1, COUNT is 0.
        Dim fResultado As Object = ftba_perfil.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Articulos_Perfil WHERE Perfil = @Perfil AND Cod_Articulo = @Regalo AND Tipo_Oferta_Activa = 2 AND Oferta2_Plu_Regalo = @Codigo", fParametros)
        ' A null or DBNull scalar is treated as not circular, so a failed count never blocks the
        ' offer.
        Return fResultado IsNot Nothing AndAlso Not IsDBNull(fResultado) AndAlso CInt(fResultado) > 0
    End Function

    ''' <summary>
    ''' A gift department must be one of the profile's departments.
    ''' </summary>
    Private Shared Function DepartamentoRegaloNoValido(ByVal pDepartamento As Decimal, ByVal pPerfil As Decimal) As Boolean
        ' A department of zero or below means there is no gift department, so it is reported as
        ' valid without querying.
        If pDepartamento <= 0 Then Return False
        Dim ftba_perfil As New zTableAdapter
        Dim fParametros As New List(Of SqlParameter) From {New SqlParameter("@Perfil", pPerfil), New SqlParameter("@Departamento", pDepartamento)}
        ' Counts the profile's link rows for the department. Any count above zero means the
        ' department belongs to the profile.
        Dim fResultado As Object = ftba_perfil.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Departamentos_Perfiles WHERE Perfil = @Perfil AND Cod_Departamento = @Departamento", fParametros)
        ' The result is inverted, so True means invalid, and a null or DBNull scalar is also
        ' treated as invalid. Example: department 12 in profile 3 with no Departamentos_Perfiles
        ' row gives COUNT 0, and the function returns True.
        Return fResultado Is Nothing OrElse IsDBNull(fResultado) OrElse CInt(fResultado) = 0
    End Function

#Region "Validacion"

    ''' <summary>
    ''' Each block acts only when columna has the block's name, so one call changes or rejects at
    ''' most the fields tied to that column. Values are read from ArticleRow. MsgError can be
    ''' assigned only by the printer block or one PLU block, and both cannot match the same column,
    ''' so at most one assignment happens per call.
    ''' </summary>
    Public Sub ValidateArticleColumn(ByRef columna As DataColumn, ByRef row As DataRow, ByRef ValorRecibido As Object, ByRef MsgError As String)

        If columna.ColumnName = "Impresoras_Aux" Then
            ' The auxiliary printer text from ArticleRow is checked by
            ' ResponseParser.Instancia().ImpresoraValida. When that check returns False, MsgError
            ' receives message 16085.
            If (ResponseParser.Instancia().ImpresoraValida(ArticleRow.Impresoras_Aux.ToString)) = False Then
                MsgError = Traduc(16085)
            End If
        End If

        If columna.ColumnName = "Descripcion_Cocina" Then
            ' The kitchen description is filled only when it is blank after trimming and
            ' Descripcion is not. Example: Descripcion_Cocina "  " with Descripcion "Cafe" becomes
            ' "Cafe". A kitchen text that is already set is never overwritten.
            If ArticleRow.Descripcion_Cocina.ToString.Trim = "" And ArticleRow.Descripcion.ToString.Trim <> "" Then
                ArticleRow.Descripcion_Cocina = ArticleRow.Descripcion
            End If
        End If

        ' This pattern repeats in 32 blocks through the end of proportion 9, covering price levels
        ' 2 to 5 of proportions 2 to 8 plus 9. When the proportion is active and the level's price
        ' prints as "0", it takes PVP1 of the same proportion. Example: Activar_Proporcion_2 True,
        ' PVP3_Proporcion_2 0 and PVP1_Proporcion_2 2.50 leave PVP3_Proporcion_2 at 2.50.
        If columna.ColumnName = "PVP2_Proporcion_2" Then
            If ArticleRow.Activar_Proporcion_2 Then
                If ArticleRow.PVP2_Proporcion_2.ToString.Trim = "0" Then
                    ArticleRow.PVP2_Proporcion_2 = ArticleRow.PVP1_Proporcion_2
                End If
            End If
        End If

        If columna.ColumnName = "PVP3_Proporcion_2" Then
            If ArticleRow.Activar_Proporcion_2 Then
                If ArticleRow.PVP3_Proporcion_2.ToString.Trim = "0" Then
                    ArticleRow.PVP3_Proporcion_2 = ArticleRow.PVP1_Proporcion_2
                End If
            End If
        End If

        If columna.ColumnName = "PVP4_Proporcion_2" Then
            If ArticleRow.Activar_Proporcion_2 Then
                If ArticleRow.PVP4_Proporcion_2.ToString.Trim = "0" Then
                    ArticleRow.PVP4_Proporcion_2 = ArticleRow.PVP1_Proporcion_2
                End If
            End If
        End If

        If columna.ColumnName = "PVP5_Proporcion_2" Then
            If ArticleRow.Activar_Proporcion_2 Then
                If ArticleRow.PVP5_Proporcion_2.ToString.Trim = "0" Then
                    ArticleRow.PVP5_Proporcion_2 = ArticleRow.PVP1_Proporcion_2
                End If
            End If
        End If

        If columna.ColumnName = "PVP2_Proporcion_3" Then
            ' An inactive proportion keeps its zero price. Turning the flag on later does not
            ' refill the price until that price column is validated again.
            If ArticleRow.Activar_Proporcion_3 Then
                If ArticleRow.PVP2_Proporcion_3.ToString.Trim = "0" Then
                    ArticleRow.PVP2_Proporcion_3 = ArticleRow.PVP1_Proporcion_3
                End If
            End If
        End If

        If columna.ColumnName = "PVP3_Proporcion_3" Then
            If ArticleRow.Activar_Proporcion_3 Then
                If ArticleRow.PVP3_Proporcion_3.ToString.Trim = "0" Then
                    ArticleRow.PVP3_Proporcion_3 = ArticleRow.PVP1_Proporcion_3
                End If
            End If
        End If

        If columna.ColumnName = "PVP4_Proporcion_3" Then
            If ArticleRow.Activar_Proporcion_3 Then
                If ArticleRow.PVP4_Proporcion_3.ToString.Trim = "0" Then
                    ArticleRow.PVP4_Proporcion_3 = ArticleRow.PVP1_Proporcion_3
                End If
            End If
        End If

        If columna.ColumnName = "PVP5_Proporcion_3" Then
            If ArticleRow.Activar_Proporcion_3 Then
                If ArticleRow.PVP5_Proporcion_3.ToString.Trim = "0" Then
                    ArticleRow.PVP5_Proporcion_3 = ArticleRow.PVP1_Proporcion_3
                End If
            End If
        End If

        If columna.ColumnName = "PVP2_Proporcion_4" Then
            If ArticleRow.Activar_Proporcion_4 Then
                If ArticleRow.PVP2_Proporcion_4.ToString.Trim = "0" Then
                    ArticleRow.PVP2_Proporcion_4 = ArticleRow.PVP1_Proporcion_4
                End If
            End If
        End If

        If columna.ColumnName = "PVP3_Proporcion_4" Then
            If ArticleRow.Activar_Proporcion_4 Then
                If ArticleRow.PVP3_Proporcion_4.ToString.Trim = "0" Then
                    ArticleRow.PVP3_Proporcion_4 = ArticleRow.PVP1_Proporcion_4
                End If
            End If
        End If

        If columna.ColumnName = "PVP4_Proporcion_4" Then
            If ArticleRow.Activar_Proporcion_4 Then
                If ArticleRow.PVP4_Proporcion_4.ToString.Trim = "0" Then
                    ArticleRow.PVP4_Proporcion_4 = ArticleRow.PVP1_Proporcion_4
                End If
            End If
        End If

        If columna.ColumnName = "PVP5_Proporcion_4" Then
            If ArticleRow.Activar_Proporcion_4 Then
                If ArticleRow.PVP5_Proporcion_4.ToString.Trim = "0" Then
                    ArticleRow.PVP5_Proporcion_4 = ArticleRow.PVP1_Proporcion_4
                End If
            End If
        End If

        If columna.ColumnName = "PVP2_Proporcion_5" Then
            If ArticleRow.Activar_Proporcion_5 Then
                If ArticleRow.PVP2_Proporcion_5.ToString.Trim = "0" Then
                    ArticleRow.PVP2_Proporcion_5 = ArticleRow.PVP1_Proporcion_5
                End If
            End If
        End If

        If columna.ColumnName = "PVP3_Proporcion_5" Then
            If ArticleRow.Activar_Proporcion_5 Then
                If ArticleRow.PVP3_Proporcion_5.ToString.Trim = "0" Then
                    ArticleRow.PVP3_Proporcion_5 = ArticleRow.PVP1_Proporcion_5
                End If
            End If
        End If

        If columna.ColumnName = "PVP4_Proporcion_5" Then
            If ArticleRow.Activar_Proporcion_5 Then
                If ArticleRow.PVP4_Proporcion_5.ToString.Trim = "0" Then
                    ArticleRow.PVP4_Proporcion_5 = ArticleRow.PVP1_Proporcion_5
                End If
            End If
        End If

        If columna.ColumnName = "PVP5_Proporcion_5" Then
            If ArticleRow.Activar_Proporcion_5 Then
                If ArticleRow.PVP5_Proporcion_5.ToString.Trim = "0" Then
                    ArticleRow.PVP5_Proporcion_5 = ArticleRow.PVP1_Proporcion_5
                End If
            End If
        End If

        If columna.ColumnName = "PVP2_Proporcion_6" Then
            If ArticleRow.Activar_Proporcion_6 Then
                If ArticleRow.PVP2_Proporcion_6.ToString.Trim = "0" Then
                    ArticleRow.PVP2_Proporcion_6 = ArticleRow.PVP1_Proporcion_6
                End If
            End If
        End If

        If columna.ColumnName = "PVP3_Proporcion_6" Then
            If ArticleRow.Activar_Proporcion_6 Then
                If ArticleRow.PVP3_Proporcion_6.ToString.Trim = "0" Then
                    ArticleRow.PVP3_Proporcion_6 = ArticleRow.PVP1_Proporcion_6
                End If
            End If
        End If

        If columna.ColumnName = "PVP4_Proporcion_6" Then
            If ArticleRow.Activar_Proporcion_6 Then
                If ArticleRow.PVP4_Proporcion_6.ToString.Trim = "0" Then
                    ArticleRow.PVP4_Proporcion_6 = ArticleRow.PVP1_Proporcion_6
                End If
            End If
        End If

        If columna.ColumnName = "PVP5_Proporcion_6" Then
            If ArticleRow.Activar_Proporcion_6 Then
                If ArticleRow.PVP5_Proporcion_6.ToString.Trim = "0" Then
                    ArticleRow.PVP5_Proporcion_6 = ArticleRow.PVP1_Proporcion_6
                End If
            End If
        End If

        If columna.ColumnName = "PVP2_Proporcion_7" Then
            If ArticleRow.Activar_Proporcion_7 Then
                If ArticleRow.PVP2_Proporcion_7.ToString.Trim = "0" Then
                    ArticleRow.PVP2_Proporcion_7 = ArticleRow.PVP1_Proporcion_7
                End If
            End If
        End If

        If columna.ColumnName = "PVP3_Proporcion_7" Then
            If ArticleRow.Activar_Proporcion_7 Then
                If ArticleRow.PVP3_Proporcion_7.ToString.Trim = "0" Then
                    ArticleRow.PVP3_Proporcion_7 = ArticleRow.PVP1_Proporcion_7
                End If
            End If
        End If

        If columna.ColumnName = "PVP4_Proporcion_7" Then
            If ArticleRow.Activar_Proporcion_7 Then
                If ArticleRow.PVP4_Proporcion_7.ToString.Trim = "0" Then
                    ArticleRow.PVP4_Proporcion_7 = ArticleRow.PVP1_Proporcion_7
                End If
            End If
        End If

        If columna.ColumnName = "PVP5_Proporcion_7" Then
            If ArticleRow.Activar_Proporcion_7 Then
                If ArticleRow.PVP5_Proporcion_7.ToString.Trim = "0" Then
                    ArticleRow.PVP5_Proporcion_7 = ArticleRow.PVP1_Proporcion_7
                End If
            End If
        End If

        If columna.ColumnName = "PVP2_Proporcion_8" Then
            If ArticleRow.Activar_Proporcion_8 Then
                If ArticleRow.PVP2_Proporcion_8.ToString.Trim = "0" Then
                    ArticleRow.PVP2_Proporcion_8 = ArticleRow.PVP1_Proporcion_8
                End If
            End If
        End If

        If columna.ColumnName = "PVP3_Proporcion_8" Then
            If ArticleRow.Activar_Proporcion_8 Then
                If ArticleRow.PVP3_Proporcion_8.ToString.Trim = "0" Then
                    ArticleRow.PVP3_Proporcion_8 = ArticleRow.PVP1_Proporcion_8
                End If
            End If
        End If

        If columna.ColumnName = "PVP4_Proporcion_8" Then
            If ArticleRow.Activar_Proporcion_8 Then
                If ArticleRow.PVP4_Proporcion_8.ToString.Trim = "0" Then
                    ArticleRow.PVP4_Proporcion_8 = ArticleRow.PVP1_Proporcion_8
                End If
            End If
        End If

        If columna.ColumnName = "PVP5_Proporcion_8" Then
            If ArticleRow.Activar_Proporcion_8 Then
                If ArticleRow.PVP5_Proporcion_8.ToString.Trim = "0" Then
                    ArticleRow.PVP5_Proporcion_8 = ArticleRow.PVP1_Proporcion_8
                End If
            End If
        End If

        ' This is the last proportion group. PVP1 of each proportion is never itself refilled,
        ' because it is the source the other levels copy from.
        If columna.ColumnName = "PVP2_Proporcion_9" Then
            If ArticleRow.Activar_Proporcion_9 Then
                If ArticleRow.PVP2_Proporcion_9.ToString.Trim = "0" Then
                    ArticleRow.PVP2_Proporcion_9 = ArticleRow.PVP1_Proporcion_9
                End If
            End If
        End If

        If columna.ColumnName = "PVP3_Proporcion_9" Then
            If ArticleRow.Activar_Proporcion_9 Then
                If ArticleRow.PVP3_Proporcion_9.ToString.Trim = "0" Then
                    ArticleRow.PVP3_Proporcion_9 = ArticleRow.PVP1_Proporcion_9
                End If
            End If
        End If

        If columna.ColumnName = "PVP4_Proporcion_9" Then
            If ArticleRow.Activar_Proporcion_9 Then
                If ArticleRow.PVP4_Proporcion_9.ToString.Trim = "0" Then
                    ArticleRow.PVP4_Proporcion_9 = ArticleRow.PVP1_Proporcion_9
                End If
            End If
        End If

        If columna.ColumnName = "PVP5_Proporcion_9" Then
            If ArticleRow.Activar_Proporcion_9 Then
                If ArticleRow.PVP5_Proporcion_9.ToString.Trim = "0" Then
                    ArticleRow.PVP5_Proporcion_9 = ArticleRow.PVP1_Proporcion_9
                End If
            End If
        End If

        'Si el articulo es combinable, un precio combinado a 0 toma el precio combinado 1
        If columna.ColumnName = "Precio_Base_Combinado_2" Then
            If ArticleRow.Combinable Then
                ' The comparison is against the value's text, so only a value whose string form is
                ' exactly "0" counts as empty and is replaced.
                If ArticleRow.Precio_Base_Combinado_2.ToString.Trim = "0" Then
                    ArticleRow.Precio_Base_Combinado_2 = ArticleRow.Precio_Base_Combinado_1
                End If
            End If
        End If

        If columna.ColumnName = "Precio_Base_Combinado_3" Then
            If ArticleRow.Combinable Then
                If ArticleRow.Precio_Base_Combinado_3.ToString.Trim = "0" Then
                    ArticleRow.Precio_Base_Combinado_3 = ArticleRow.Precio_Base_Combinado_1
                End If
            End If
        End If

        If columna.ColumnName = "Precio_Base_Combinado_4" Then
            If ArticleRow.Combinable Then
                If ArticleRow.Precio_Base_Combinado_4.ToString.Trim = "0" Then
                    ArticleRow.Precio_Base_Combinado_4 = ArticleRow.Precio_Base_Combinado_1
                End If
            End If
        End If

        If columna.ColumnName = "Precio_Base_Combinado_5" Then
            If ArticleRow.Combinable Then
                If ArticleRow.Precio_Base_Combinado_5.ToString.Trim = "0" Then
                    ArticleRow.Precio_Base_Combinado_5 = ArticleRow.Precio_Base_Combinado_1
                End If
            End If
        End If

        ' The auxiliary combined prices follow the same rule, using Precio_Aux_Combinado_1 as the
        ' source and again only when Combinable is set. A non-combinable article keeps its zeros.
        If columna.ColumnName = "Precio_Aux_Combinado_2" Then
            If ArticleRow.Combinable Then
                If ArticleRow.Precio_Aux_Combinado_2.ToString.Trim = "0" Then
                    ArticleRow.Precio_Aux_Combinado_2 = ArticleRow.Precio_Aux_Combinado_1
                End If
            End If
        End If

        If columna.ColumnName = "Precio_Aux_Combinado_3" Then
            If ArticleRow.Combinable Then
                If ArticleRow.Precio_Aux_Combinado_3.ToString.Trim = "0" Then
                    ArticleRow.Precio_Aux_Combinado_3 = ArticleRow.Precio_Aux_Combinado_1
                End If
            End If
        End If

        If columna.ColumnName = "Precio_Aux_Combinado_4" Then
            If ArticleRow.Combinable Then
                If ArticleRow.Precio_Aux_Combinado_4.ToString.Trim = "0" Then
                    ArticleRow.Precio_Aux_Combinado_4 = ArticleRow.Precio_Aux_Combinado_1
                End If
            End If
        End If

        If columna.ColumnName = "Precio_Aux_Combinado_5" Then
            If ArticleRow.Combinable Then
                If ArticleRow.Precio_Aux_Combinado_5.ToString.Trim = "0" Then
                    ArticleRow.Precio_Aux_Combinado_5 = ArticleRow.Precio_Aux_Combinado_1
                End If
            End If
        End If

        ' The object is created once per instance, on the first call whatever the column, and then
        ' reused. It must exist before the PLU blocks below, which call Leer on it without a null
        ' check.
        If ArticuloMant Is Nothing Then ArticuloMant = New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

        'PLU a descontar
        If columna.ColumnName = "PLU_Descontar_Proporcion_2" Then
            ' A PLU of 0 means nothing is discounted, so it is never looked up. Any other value
            ' must be readable through ArticuloMant.Leer, or MsgError receives message 5788.
            ' Proportions 3 to 9 repeat the same test.
            If ArticleRow.PLU_Descontar_Proporcion_2 <> 0 Then
                If (ArticuloMant.Leer(ArticleRow.PLU_Descontar_Proporcion_2) = False) Then
                    MsgError = Traduc(5788)
                End If
            End If
        End If

        If columna.ColumnName = "PLU_Descontar_Proporcion_3" Then
            If ArticleRow.PLU_Descontar_Proporcion_3 <> 0 Then
                If (ArticuloMant.Leer(ArticleRow.PLU_Descontar_Proporcion_3) = False) Then
                    MsgError = Traduc(5788)
                End If
            End If
        End If

        If columna.ColumnName = "PLU_Descontar_Proporcion_4" Then
            If ArticleRow.PLU_Descontar_Proporcion_4 <> 0 Then
                If (ArticuloMant.Leer(ArticleRow.PLU_Descontar_Proporcion_4) = False) Then
                    MsgError = Traduc(5788)
                End If
            End If
        End If

        If columna.ColumnName = "PLU_Descontar_Proporcion_5" Then
            If ArticleRow.PLU_Descontar_Proporcion_5 <> 0 Then
                If (ArticuloMant.Leer(ArticleRow.PLU_Descontar_Proporcion_5) = False) Then
                    MsgError = Traduc(5788)
                End If
            End If
        End If

        If columna.ColumnName = "PLU_Descontar_Proporcion_6" Then
            If ArticleRow.PLU_Descontar_Proporcion_6 <> 0 Then
                If (ArticuloMant.Leer(ArticleRow.PLU_Descontar_Proporcion_6) = False) Then
                    MsgError = Traduc(5788)
                End If
            End If
        End If

        If columna.ColumnName = "PLU_Descontar_Proporcion_7" Then
            If ArticleRow.PLU_Descontar_Proporcion_7 <> 0 Then
                If (ArticuloMant.Leer(ArticleRow.PLU_Descontar_Proporcion_7) = False) Then
                    MsgError = Traduc(5788)
                End If
            End If
        End If

        If columna.ColumnName = "PLU_Descontar_Proporcion_8" Then
            If ArticleRow.PLU_Descontar_Proporcion_8 <> 0 Then
                If (ArticuloMant.Leer(ArticleRow.PLU_Descontar_Proporcion_8) = False) Then
                    MsgError = Traduc(5788)
                End If
            End If
        End If

        If columna.ColumnName = "PLU_Descontar_Proporcion_9" Then
            If ArticleRow.PLU_Descontar_Proporcion_9 <> 0 Then
                If (ArticuloMant.Leer(ArticleRow.PLU_Descontar_Proporcion_9) = False) Then
                    MsgError = Traduc(5788)
                End If
            End If
        End If

        Dim bAux As Boolean
        ' One message id is shared by the eight self-reference checks below. It is fetched on
        ' every call, whatever the column.
        Dim sMensaje As String = Traduc(5789)

        ' ArticleRow and the two column names go to PuedoValidar. When it returns True and the PLU
        ' to discount equals the article's own code, ActivaError is called. Example: Cod_Articulo
        ' 150 with PLU_Descontar_Proporcion_2 150 fails, and 151 passes. This check is independent
        ' of the existence check above, so both can fire for one column.
        bAux = PuedoValidar(ArticleRow, columna, sMensaje, "PLU_Descontar_Proporcion_2", "Cod_Articulo")
        If bAux AndAlso ArticleRow.PLU_Descontar_Proporcion_2 = ArticleRow.Cod_Articulo Then ActivaError("")

        bAux = PuedoValidar(ArticleRow, columna, sMensaje, "PLU_Descontar_Proporcion_3", "Cod_Articulo")
        If bAux AndAlso ArticleRow.PLU_Descontar_Proporcion_3 = ArticleRow.Cod_Articulo Then ActivaError("")

        bAux = PuedoValidar(ArticleRow, columna, sMensaje, "PLU_Descontar_Proporcion_4", "Cod_Articulo")
        If bAux AndAlso ArticleRow.PLU_Descontar_Proporcion_4 = ArticleRow.Cod_Articulo Then ActivaError("")

        bAux = PuedoValidar(ArticleRow, columna, sMensaje, "PLU_Descontar_Proporcion_5", "Cod_Articulo")
        If bAux AndAlso ArticleRow.PLU_Descontar_Proporcion_5 = ArticleRow.Cod_Articulo Then ActivaError("")

        bAux = PuedoValidar(ArticleRow, columna, sMensaje, "PLU_Descontar_Proporcion_6", "Cod_Articulo")
        If bAux AndAlso ArticleRow.PLU_Descontar_Proporcion_6 = ArticleRow.Cod_Articulo Then ActivaError("")

        bAux = PuedoValidar(ArticleRow, columna, sMensaje, "PLU_Descontar_Proporcion_7", "Cod_Articulo")
        If bAux AndAlso ArticleRow.PLU_Descontar_Proporcion_7 = ArticleRow.Cod_Articulo Then ActivaError("")

        bAux = PuedoValidar(ArticleRow, columna, sMensaje, "PLU_Descontar_Proporcion_8", "Cod_Articulo")
        If bAux AndAlso ArticleRow.PLU_Descontar_Proporcion_8 = ArticleRow.Cod_Articulo Then ActivaError("")

        bAux = PuedoValidar(ArticleRow, columna, sMensaje, "PLU_Descontar_Proporcion_9", "Cod_Articulo")
        ' This is the last self-reference check. No proportion may discount stock from the article
        ' that owns it.
        If bAux AndAlso ArticleRow.PLU_Descontar_Proporcion_9 = ArticleRow.Cod_Articulo Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(5808), "Tipo_Asociacion_Combinado", "Depto_Asoc_Combinado")
        ' With association type 2, the combined department must return a non-empty description
        ' from DepartmentLookup.ObtenerDescripcion. Any other association type skips this rule.
        If bAux AndAlso ArticleRow.Tipo_Asociacion_Combinado = 2 AndAlso DepartmentLookup.ObtenerDescripcion(ArticleRow.Depto_Asoc_Combinado, True) = "" Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(5810), "Tipo_Asociacion_Combinado", "Maxipantalla_Asoc_Combinado")
        ' With association type 3, the same non-empty description test is applied to
        ' Maxipantalla_Asoc_Combinado through MaxiPantallas.ObtenerDescripcion.
        If bAux AndAlso ArticleRow.Tipo_Asociacion_Combinado = 3 AndAlso MaxiPantallas.ObtenerDescripcion(ArticleRow.Maxipantalla_Asoc_Combinado, True) = "" Then ActivaError("")

    End Sub

    Public Sub ValidateOfferColumn(ByRef columna As DataColumn, ByRef row As DataRow, ByRef ValorRecibido As Object, ByRef MsgError As String)

        ' Every rule below first calls PuedoValidar with a message id and the columns it depends
        ' on. The rule's condition is checked only when PuedoValidar returns True, and a broken
        ' rule calls ActivaError(""). The conditions branch on Tipo_Oferta_Activa values 1, 2, 5,
        ' and 3 or above.
        Dim bAux As Boolean

        '1. Oferta tipo Fecha
        bAux = PuedoValidar(row, columna, Traduc(5762), "Tipo_Oferta_Activa", "Fecha_Inicial_Oferta", "Fecha_Final_Oferta")
        ' Any active offer type above 0 checks the date order. A date equal to zSQL.FechaMinima()
        ' on either side skips the test. An end date before the start date fails, and equal dates
        ' pass.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa > 0 Then
            If ArticleRow.Fecha_Inicial_Oferta <> zSQL.FechaMinima() AndAlso ArticleRow.Fecha_Final_Oferta <> zSQL.FechaMinima() AndAlso _
                ArticleRow.Fecha_Final_Oferta < ArticleRow.Fecha_Inicial_Oferta Then ActivaError("")
        End If

        '2. Oferta tipo Precio
        bAux = PuedoValidar(row, columna, Traduc(5764), "Tipo_Oferta_Activa", "Oferta1_Precio", "Oferta1_Dto")
        ' With offer type 1, Oferta1_Precio and Oferta1_Dto may not both be non-zero. A price of 3
        ' with discount 0 passes, a price of 3 with discount 10 fails, and both at zero also pass
        ' this rule.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 1 AndAlso ArticleRow.Oferta1_Precio <> 0 AndAlso ArticleRow.Oferta1_Dto <> 0 Then ActivaError("")

        '3. Oferta Regalo
        bAux = PuedoValidar(row, columna, Traduc(5765), "Tipo_Oferta_Activa", "Oferta2_Plu_Regalo")
        ' A gift offer may not give away the article itself as its gift PLU.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Plu_Regalo = ArticleRow.Cod_Articulo Then ActivaError("")

        ' AndAlso puts the type test before EsRegaloCircular, so the database is queried only when
        ' PuedoValidar returns True and the offer type is 2.
        bAux = PuedoValidar(row, columna, Traduc(5768), "Tipo_Oferta_Activa", "Oferta2_Plu_Regalo")
        ' The gift item is tested twice: here for a gift that comes back within the article's
        ' Perfil, and later alone for being sellable.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso EsRegaloCircular(ArticleRow.Oferta2_Plu_Regalo, ArticleRow.Perfil, ArticleRow.Cod_Articulo) Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(21008), "Tipo_Oferta_Activa", "Oferta2_Dep_Regalo")
        ' DepartamentoRegaloNoValido returns False for department 0, so an offer with only a gift
        ' PLU passes. A positive department that is not linked to the article's Perfil fails.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso DepartamentoRegaloNoValido(ArticleRow.Oferta2_Dep_Regalo, ArticleRow.Perfil) Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(21009), "Tipo_Oferta_Activa", "Oferta2_Plu_Regalo", "Oferta2_Dep_Regalo")
        ' The gift PLU and the gift department exclude each other. Both above zero fails, while
        ' either one alone, or neither, passes this rule.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Plu_Regalo > 0 AndAlso ArticleRow.Oferta2_Dep_Regalo > 0 Then ActivaError("")

        '5. Proporcion
        bAux = PuedoValidar(row, columna, Traduc(5769), "Tipo_Oferta_Activa", "Oferta1_Precio", _
                            "Activar_Proporcion_2", "Activar_Proporcion_3", _
                            "Activar_Proporcion_4", "Activar_Proporcion_5", _
                            "Activar_Proporcion_6", "Activar_Proporcion_7", _
                            "Activar_Proporcion_8", "Activar_Proporcion_9")
        If bAux Then
            ' Example: type 2 with Activar_Proporcion_4 True fails. Type 1 with Oferta1_Precio 0,
            ' a discount-only offer, passes, and type 0 never reaches the proportion test. The
            ' offer price must be strictly above zero to count.
            If ArticleRow.Tipo_Oferta_Activa > 1 OrElse (ArticleRow.Tipo_Oferta_Activa = 1 AndAlso ArticleRow.Oferta1_Precio > 0) Then
                If TieneProporcionesActivas() Then ActivaError("")

            End If
        End If

        '5. Balanza
        bAux = PuedoValidar(row, columna, Traduc(5770), "Tipo_Oferta_Activa", "Cod_Articulo")
        ' For offer types 3 and above, the article itself must get a count of zero from
        ' ArticuloMantenimiento.RegaloEnMenus. The next four rules repeat this with
        ' RegaloEnFastFood, RegaloEnPacks, RegaloEnBonos and RegaloEnTratamientos, each with its
        ' own message id, and any count above zero fails.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa >= 3 AndAlso ArticuloMantenimiento.RegaloEnMenus(ArticleRow.Cod_Articulo) > 0 Then ActivaError("")

        '6. Pip
        bAux = PuedoValidar(row, columna, Traduc(5779), "Tipo_Oferta_Activa", "Cod_Articulo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa >= 3 AndAlso ArticuloMantenimiento.RegaloEnFastFood(ArticleRow.Cod_Articulo) > 0 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(15215), "Tipo_Oferta_Activa", "Cod_Articulo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa >= 3 AndAlso ArticuloMantenimiento.RegaloEnPacks(ArticleRow.Cod_Articulo) > 0 Then ActivaError("")

        '7. Regalo Balanza
        bAux = PuedoValidar(row, columna, Traduc(5771), "Tipo_Oferta_Activa", "Cod_Articulo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa >= 3 AndAlso ArticuloMantenimiento.RegaloEnBonos(ArticleRow.Cod_Articulo) > 0 Then ActivaError("")

        '8. EAN128 Cliente
        bAux = PuedoValidar(row, columna, Traduc(5773), "Tipo_Oferta_Activa", "Cod_Articulo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa >= 3 AndAlso ArticuloMantenimiento.RegaloEnTratamientos(ArticleRow.Cod_Articulo) > 0 Then ActivaError("")

        '9. Oferta Regalo: no se puede regalar un articulo proporcional
        bAux = PuedoValidar(row, columna, Traduc(5778), "Tipo_Oferta_Activa", "Oferta2_Plu_Regalo")
        ' Up to the end of the PLU rules, a non-zero gift PLU is checked with RegaloNoVendible and
        ' then against the same five count lookups used above for the article itself. A gift PLU
        ' of 0 skips every one of them.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Plu_Regalo <> 0 AndAlso ArticuloMantenimiento.RegaloNoVendible(ArticleRow.Oferta2_Plu_Regalo) Then ActivaError("")

        '10. Oferta Regalo: no se puede regalar un articulo balanza
        bAux = PuedoValidar(row, columna, Traduc(5774), "Tipo_Oferta_Activa", "Oferta2_Plu_Regalo")
        ' The lookups run in the order menus, fast food, packs, bonos, tratamientos. Each one that
        ' returns a count above zero calls ActivaError on its own, so several can fire for one
        ' gift.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Plu_Regalo <> 0 AndAlso ArticuloMantenimiento.RegaloEnMenus(ArticleRow.Oferta2_Plu_Regalo) > 0 Then ActivaError("")

        '11. Oferta Regalo: no se puede regalar un articulo PIP
        bAux = PuedoValidar(row, columna, Traduc(5780), "Tipo_Oferta_Activa", "Oferta2_Plu_Regalo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Plu_Regalo <> 0 AndAlso ArticuloMantenimiento.RegaloEnFastFood(ArticleRow.Oferta2_Plu_Regalo) > 0 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(15453), "Tipo_Oferta_Activa", "Oferta2_Plu_Regalo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Plu_Regalo <> 0 AndAlso ArticuloMantenimiento.RegaloEnPacks(ArticleRow.Oferta2_Plu_Regalo) > 0 Then ActivaError("")


        '12. Oferta Regalo: no se puede regalar un articulo Regalo Balanza
        bAux = PuedoValidar(row, columna, Traduc(5776), "Tipo_Oferta_Activa", "Oferta2_Plu_Regalo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Plu_Regalo <> 0 AndAlso ArticuloMantenimiento.RegaloEnBonos(ArticleRow.Oferta2_Plu_Regalo) > 0 Then ActivaError("")

        '13. Oferta Regalo: no se puede regalar un articulo EAN128 Cliente
        bAux = PuedoValidar(row, columna, Traduc(5777), "Tipo_Oferta_Activa", "Oferta2_Plu_Regalo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Plu_Regalo <> 0 AndAlso ArticuloMantenimiento.RegaloEnTratamientos(ArticleRow.Oferta2_Plu_Regalo) > 0 Then ActivaError("")

        '14. Oferta Regalo: no se puede regalar un articulo Balanza con Fecha Caducidad
        bAux = PuedoValidar(row, columna, Traduc(21010), "Tipo_Oferta_Activa", "Oferta2_Dep_Regalo")
        ' Up to the last department rule, a non-zero Oferta2_Dep_Regalo fails when the matching
        ' DepartamentoRegaloCon lookup returns True. Profile membership is checked separately by
        ' DepartamentoRegaloNoValido above, so a department can fail both ways.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Dep_Regalo <> 0 AndAlso ArticuloMantenimiento.DepartamentoRegaloConMenus(ArticleRow.Oferta2_Dep_Regalo) Then ActivaError("")

        '15. Oferta Regalo: no se puede regalar un articulo Regalo Balanza con Fecha Caducidad
        bAux = PuedoValidar(row, columna, Traduc(21011), "Tipo_Oferta_Activa", "Oferta2_Dep_Regalo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Dep_Regalo <> 0 AndAlso ArticuloMantenimiento.DepartamentoRegaloConFastFood(ArticleRow.Oferta2_Dep_Regalo) Then ActivaError("")

        '16. Oferta Regalo: no se puede regalar un articulo EAN Cliente con Fecha Caducidad
        bAux = PuedoValidar(row, columna, Traduc(21012), "Tipo_Oferta_Activa", "Oferta2_Dep_Regalo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Dep_Regalo <> 0 AndAlso ArticuloMantenimiento.DepartamentoRegaloConPacks(ArticleRow.Oferta2_Dep_Regalo) Then ActivaError("")

        '17. Oferta Regalo: no se puede regalar un articulo Balanza Peso Fijo
        bAux = PuedoValidar(row, columna, Traduc(21016), "Tipo_Oferta_Activa", "Oferta2_Dep_Regalo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Dep_Regalo <> 0 AndAlso ArticuloMantenimiento.DepartamentoRegaloConBonos(ArticleRow.Oferta2_Dep_Regalo) Then ActivaError("")

        '18. Oferta Regalo: no se puede regalar un articulo Multiproductos
        bAux = PuedoValidar(row, columna, Traduc(21014), "Tipo_Oferta_Activa", "Oferta2_Dep_Regalo")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Dep_Regalo <> 0 AndAlso ArticuloMantenimiento.DepartamentoRegaloConTratamientos(ArticleRow.Oferta2_Dep_Regalo) Then ActivaError("")

        '19. Oferta Regalo: no se puede regalar un articulo Multiproductos especial
        bAux = PuedoValidar(row, columna, Traduc(21015), "Tipo_Oferta_Activa", "Oferta2_Dep_Regalo")
        ' This is the last gift department rule. A department of 0 skips all six lookups, matching
        ' how a gift PLU of 0 skips the PLU rules.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 2 AndAlso ArticleRow.Oferta2_Dep_Regalo <> 0 AndAlso ArticuloMantenimiento.DepartamentoRegaloConCombinados(ArticleRow.Oferta2_Dep_Regalo) Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(5764), "Oferta5_Precio_1", "Oferta5_Descuento_1")
        ' Offer type 5 has four tiers. In each tier, price and discount may not both be non-zero,
        ' which mirrors the type 1 rule. Example: Oferta5_Precio_1 2 with Oferta5_Descuento_1 5
        ' fails.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Precio_1 <> 0 AndAlso ArticleRow.Oferta5_Descuento_1 <> 0 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(5764), "Oferta5_Precio_2", "Oferta5_Descuento_2")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Precio_2 <> 0 AndAlso ArticleRow.Oferta5_Descuento_2 <> 0 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(5764), "Oferta5_Precio_3", "Oferta5_Descuento_3")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Precio_3 <> 0 AndAlso ArticleRow.Oferta5_Descuento_3 <> 0 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(5764), "Oferta5_Precio_4", "Oferta5_Descuento_4")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Precio_4 <> 0 AndAlso ArticleRow.Oferta5_Descuento_4 <> 0 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14566), "Oferta5_Desde_x_Uds_1", "Oferta5_Hasta_x_Uds_1")
        ' Within a tier, the lower bound may not exceed the upper bound. From 5 to 3 fails, and
        ' from 3 to 3 passes.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Desde_x_Uds_1 > ArticleRow.Oferta5_Hasta_x_Uds_1 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14566), "Oferta5_Desde_x_Uds_2", "Oferta5_Hasta_x_Uds_2")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Desde_x_Uds_2 > ArticleRow.Oferta5_Hasta_x_Uds_2 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14566), "Oferta5_Desde_x_Uds_3", "Oferta5_Hasta_x_Uds_3")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Desde_x_Uds_3 > ArticleRow.Oferta5_Hasta_x_Uds_3 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14566), "Oferta5_Desde_x_Uds_4", "Oferta5_Hasta_x_Uds_4")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Desde_x_Uds_4 > ArticleRow.Oferta5_Hasta_x_Uds_4 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14567), "Oferta5_Desde_x_Uds_2", "Oferta5_Hasta_x_Uds_1", "Oferta5_Hasta_x_Uds_2")
        ' Consecutive tiers may not overlap once the later tier has both bounds set. Example: tier
        ' 1 from 1 to 5 and tier 2 from 5 to 10 fails because 5 <= 5, while tier 2 starting at 6
        ' passes. A tier 2 with an upper bound of 0 is skipped as unused.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Desde_x_Uds_2 > 0 AndAlso ArticleRow.Oferta5_Hasta_x_Uds_2 > 0 AndAlso ArticleRow.Oferta5_Desde_x_Uds_2 <= ArticleRow.Oferta5_Hasta_x_Uds_1 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14567), "Oferta5_Desde_x_Uds_3", "Oferta5_Hasta_x_Uds_2", "Oferta5_Hasta_x_Uds_3")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Desde_x_Uds_3 > 0 AndAlso ArticleRow.Oferta5_Hasta_x_Uds_3 > 0 AndAlso ArticleRow.Oferta5_Desde_x_Uds_3 <= ArticleRow.Oferta5_Hasta_x_Uds_2 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14567), "Oferta5_Desde_x_Uds_4", "Oferta5_Hasta_x_Uds_3", "Oferta5_Hasta_x_Uds_4")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Desde_x_Uds_4 > 0 AndAlso ArticleRow.Oferta5_Hasta_x_Uds_4 > 0 AndAlso ArticleRow.Oferta5_Desde_x_Uds_4 <= ArticleRow.Oferta5_Hasta_x_Uds_3 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14567), "Oferta5_Desde_x_Uds_2", "Oferta5_Hasta_x_Uds_2")
        ' A tier with an upper bound but no lower bound fails, so tier 2 from 0 to 10 is rejected.
        ' Tier 1 has no such rule, so it may start at 0.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Desde_x_Uds_2 <= 0 AndAlso ArticleRow.Oferta5_Hasta_x_Uds_2 > 0 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14567), "Oferta5_Desde_x_Uds_3", "Oferta5_Hasta_x_Uds_3")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Desde_x_Uds_3 <= 0 AndAlso ArticleRow.Oferta5_Hasta_x_Uds_3 > 0 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14567), "Oferta5_Desde_x_Uds_4", "Oferta5_Hasta_x_Uds_4")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Desde_x_Uds_4 <= 0 AndAlso ArticleRow.Oferta5_Hasta_x_Uds_4 > 0 Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14568), "Oferta5_Desde_x_Uds_1", "Oferta5_Hasta_x_Uds_1", "Oferta5_Precio_1", "Oferta5_Descuento_1")
        ' A filled tier, meaning one with an upper bound above 0, must carry a price or a
        ' discount, so both at 0 fails. Together with the rule that forbids both being set, every
        ' filled tier ends up with exactly one of the two.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Hasta_x_Uds_1 > 0 AndAlso (ArticleRow.Oferta5_Precio_1 = 0 And ArticleRow.Oferta5_Descuento_1 = 0) Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14568), "Oferta5_Desde_x_Uds_2", "Oferta5_Hasta_x_Uds_2", "Oferta5_Precio_2", "Oferta5_Descuento_2")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Hasta_x_Uds_2 > 0 AndAlso (ArticleRow.Oferta5_Precio_2 = 0 And ArticleRow.Oferta5_Descuento_2 = 0) Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14568), "Oferta5_Desde_x_Uds_3", "Oferta5_Hasta_x_Uds_3", "Oferta5_Precio_3", "Oferta5_Descuento_3")
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Hasta_x_Uds_3 > 0 AndAlso (ArticleRow.Oferta5_Precio_3 = 0 And ArticleRow.Oferta5_Descuento_3 = 0) Then ActivaError("")

        bAux = PuedoValidar(row, columna, Traduc(14568), "Oferta5_Desde_x_Uds_4", "Oferta5_Hasta_x_Uds_4", "Oferta5_Precio_4", "Oferta5_Descuento_4")
        ' An unused tier with both bounds, price and discount at 0 passes every tier rule above.
        ' Example: tier 4 at 0 to 0 raises nothing, even when tiers 1 to 3 are filled.
        If bAux AndAlso ArticleRow.Tipo_Oferta_Activa = 5 AndAlso ArticleRow.Oferta5_Hasta_x_Uds_4 > 0 AndAlso (ArticleRow.Oferta5_Precio_4 = 0 And ArticleRow.Oferta5_Descuento_4 = 0) Then ActivaError("")

    End Sub

#End Region

End Class
