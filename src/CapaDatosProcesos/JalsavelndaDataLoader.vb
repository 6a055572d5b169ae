' Loads one menu profile's data from the server into a typed DsArticulosJalsavelnda dataset,
' copies the images it references into a local folder tree, and exposes query methods over the
' result. LoadProfile drives the work. It first calls GenerarAdjuntosJalsavelnda to create the
' perfilN folders and their published addresses. It then fills each table through zTableAdapter,
' rewrites image paths via CopiarAdjuntoPerfil, builds portion rows with discounted prices, and
' clears references to comment or supplement profiles that have no rows. The finished dataset is
' stored under key 1, which the Perfil property and every Obtener method read, so LoadProfile must
' run before any query. The web flag given to the constructor chooses which image sources, tables
' and path caches are used.
Imports System.IO
Imports CapaUtil
Imports System.Drawing.Imaging
Imports Newtonsoft.Json
Imports CapaDatos
Imports CapaDatos.DsArticulosJalsavelnda

''' <summary>
''' Clase para devolver los datos para comparar la jalsavelnda cliente con la del servidor
''' </summary>
''' <remarks></remarks>
Partial Public Class JalsavelndaDataLoader
    Implements IDisposable

    ''' <summary>
    ''' Profile code passed to LoadProfile; every profile filter there, including the portion and
    ''' supplement SQL, is built from this value.
    ''' </summary>
    Private CodServerPerfilConsultado As Integer
    ''' <summary>
    ''' Holds the loaded dataset; LoadProfile stores its result under key 1 and the Perfil property
    ''' reads that key.
    ''' </summary>
    Private AdjuntosPerfiles As Dictionary(Of Integer, DsArticulosJalsavelnda)
    Private DirInfoJalsavelndaAdjuntos, DirInfoJalsavelndaAdjuntosCaras, DirInfoJalsavelndaAlergenos As DirectoryInfo
    ''' <summary>
    ''' Caches from a server image path to the published address of its local copy, so a file shared
    ''' by several rows is copied once. The caras cache is used only outside web mode and the
    ''' article cache only in web mode; both live as long as the loader, unlike the per-call
    ''' dictionaries LoadProfile makes for the other mode.
    ''' </summary>
    Private _RutasGraficosPerfilesOriginalServer, _RutasGraficosPerfilesCarasOriginalServer As Dictionary(Of String, String)
    ''' <summary>
    ''' Same kind of cache for allergen icons, used only in web mode.
    ''' </summary>
    Private _RutasIconosAlergenosOriginalServer As Dictionary(Of String, String)
    ''' <summary>
    ''' Published address prefixes set by GenerarAdjuntosJalsavelnda; rutaGraficoServerPerfiles
    ''' starts as the constructor's label and is then replaced with the caras address.
    ''' </summary>
    Private RutaGraficoServerArticulos, rutaGraficoServerPerfiles, RutaIconosAlergenosServer As String
    Private DirInfoJalsavelndaGenerados As DirectoryInfo
    Private RutaGraficoServerArticulosAmpliados As String
    ''' <summary>
    ''' In web mode the loader uses SyleNex images, loads the associated subdepartments, copies
    ''' allergen icons and skips the description fill-in done in the other mode.
    ''' </summary>
    Private ReadOnly DatosJalsavelnda_WEB As Boolean
    ''' <summary>
    ''' Set by CopiarAdjuntoPerfil whenever a copy lands in the caras folder.
    ''' </summary>
    Private HuboCambiosEnCara1 As Boolean

    Public ReadOnly Property RootDirectory As DirectoryInfo

    ''' <summary>
    ''' Settings for one image copy pass, handed as a reference to CopiarAdjuntoPerfil, which reads
    ''' the size limits and stamps FechaUltimaSyncronizacion after each successful copy. Opt-in
    ''' serialization writes only the members marked JsonProperty. A MaxWidth or MaxHeight of zero
    ''' means a plain copy with no resizing.
    ''' </summary>
    <Serializable>
    <JsonObject(MemberSerialization.OptIn)>
    Public Class ControlSyncImagenes
        <JsonProperty>
        Public Property FechaUltimaSyncronizacion As DateTime
        <JsonProperty>
        Public Property MaxWidth As Integer
        <JsonProperty>
        Public Property MaxHeight As Integer
        <JsonProperty>
        Public Property TamanyoFicheroParaIgnorarRecorte As Integer

    End Class

    ''' <summary>
    ''' The steps run in a fixed order: folders and addresses first, since CopiarAdjuntoPerfil needs
    ''' the destination directories; then articles, before the portions, comments and supplements
    ''' that join or clean up article rows; the dataset is stored last.
    ''' </summary>
    Public Sub LoadProfile(codPerfil As Integer)
        CodServerPerfilConsultado = codPerfil
        GenerarAdjuntosJalsavelnda(codPerfil)

        ' Left at its defaults, so MaxWidth and MaxHeight are 0 and every department, article and
        ' dish image is copied without resizing.
        Dim ctrlSyncImgs As New ControlSyncImagenes

        Dim zdataAdapterTmp As New CapaUtil.zTableAdapter
        Dim DsResult As New DsArticulosJalsavelnda
        Dim linq As String
        Dim originalServer As Dictionary(Of String, String)
        ' Profile values are quoted as strings in these filters; profile 7 gives "Perfil = '7'".
        linq = $"Perfil = '{CodServerPerfilConsultado}'"
        ' Outside web mode only departments with Con_SubDepartamentos = '0' are loaded and the
        ' long-lived caras cache is reused; in web mode a fresh dictionary serves both this loop
        ' and the associated subdepartments below.
        If Not DatosJalsavelnda_WEB Then
            linq &= " AND Con_SubDepartamentos= '0'"
            originalServer = _RutasGraficosPerfilesCarasOriginalServer
        Else
            originalServer = New Dictionary(Of String, String)
        End If
        zdataAdapterTmp.Fill(DsResult.VistaJalsavelndaDepartamentosPerfil, "*", "VistaJalsavelndaDepartamentosPerfil",
                             linq)

        ' Each image path is either taken from the cache or copied. A department 12 with
        ' "D:\img\pan.jpg" becomes "<caras address>/12.jpg", and the original path is cached. A
        ' missing or unreadable file empties the path, so the row shows no image.
        For Each departRow As VistaJalsavelndaDepartamentosPerfilRow In DsResult.VistaJalsavelndaDepartamentosPerfil.Select("Ruta_Grafico <>''")
            If originalServer.ContainsKey(departRow.Ruta_Grafico) Then
                departRow.Ruta_Grafico = originalServer(departRow.Ruta_Grafico)
            Else
                Dim rutaFichDest = CopiarAdjuntoPerfil(departRow.Cod_Departamento, departRow.Ruta_Grafico, ctrlSyncImgs, DirInfoJalsavelndaAdjuntosCaras)
                If rutaFichDest.Length > 0 Then
                    Dim rutaOriginal = departRow.Ruta_Grafico
                    departRow.Ruta_Grafico = $"{rutaGraficoServerPerfiles}/{rutaFichDest}"
                    originalServer.Add(rutaOriginal, departRow.Ruta_Grafico)
                Else
                    departRow.Ruta_Grafico = ""
                End If
            End If
        Next
        ' Accepting changes makes the rewritten paths the rows' unchanged values.
        DsResult.VistaJalsavelndaDepartamentosPerfil.AcceptChanges()


        ' Subdepartment images are named after the subdepartment code and share the department
        ' cache, so an image already copied for a department is not copied again.
        If DatosJalsavelnda_WEB Then
            zdataAdapterTmp = New CapaUtil.zTableAdapter
            zdataAdapterTmp.Fill(DsResult.VistaJalsavelndaDepAsociadosPerfil, "*",
                                 "VistaJalsavelndaDepAsociadosPerfil",
                                 $"Perfil = '{CodServerPerfilConsultado}'")
            For Each departRow As VistaJalsavelndaDepAsociadosPerfilRow In DsResult.VistaJalsavelndaDepAsociadosPerfil.Select("Ruta_Grafico <>''")
                If originalServer.ContainsKey(departRow.Ruta_Grafico) Then
                    departRow.Ruta_Grafico = originalServer(departRow.Ruta_Grafico)
                Else
                    Dim rutaFichDest = CopiarAdjuntoPerfil(departRow.SubDepartamento, departRow.Ruta_Grafico, ctrlSyncImgs, DirInfoJalsavelndaAdjuntosCaras)
                    If rutaFichDest.Length > 0 Then
                        Dim rutaOriginal = departRow.Ruta_Grafico
                        departRow.Ruta_Grafico = $"{rutaGraficoServerPerfiles}/{rutaFichDest}"
                        originalServer.Add(rutaOriginal, departRow.Ruta_Grafico)
                    Else
                        departRow.Ruta_Grafico = ""
                    End If
                End If

            Next
            DsResult.VistaJalsavelndaDepAsociadosPerfil.AcceptChanges()
        End If

        Dim zdataAdapter As New CapaUtil.zTableAdapter


        ' TieneProporciones is the bitwise OR of the eight portion flags 2 to 9, so it is true
        ' when any of those portions is enabled.
        Dim [Select] As String = "  dbo.Articulos_Perfil.Perfil, dbo.Articulos_Perfil.Cod_Articulo, dbo.Articulos_Perfil.Posicion_Pantalla, dbo.Articulos_Perfil.Descripcion, dbo.Articulos_Perfil.Cod_Depto_Venta, dbo.Articulos_Perfil.PVP1, dbo.Articulos_Perfil.PVP2, 
                         dbo.Articulos_Perfil.PVP3, dbo.Articulos_Perfil.PVP4, dbo.Articulos_Perfil.PVP5, dbo.Articulos.PerfilComentarios_Jalsavelnda AS Cod_Perfil_Comentario, 
                         dbo.Articulos.PerfilSuplementos_Jalsavelnda AS CodigoAsocPerfilSuplementos, dbo.Articulos.Articulo_Con_Alergias AS TieneAlergenos, dbo.Articulos_Perfil.Dto1, dbo.Articulos_Perfil.Dto2, dbo.Articulos_Perfil.Dto3, 
                         dbo.Articulos_Perfil.Dto4, dbo.Articulos_Perfil.Dto5, dbo.Articulos_Perfil.Ruta_Grafico, dbo.Articulos.CodigoAsocMenu, dbo.Articulos.Descripcion_Ampliada, 
                         dbo.Articulos_Perfil.Activar_Proporcion_2 | dbo.Articulos_Perfil.Activar_Proporcion_3 | dbo.Articulos_Perfil.Activar_Proporcion_4 | dbo.Articulos_Perfil.Activar_Proporcion_5 | dbo.Articulos_Perfil.Activar_Proporcion_6 | dbo.Articulos_Perfil.Activar_Proporcion_7
                          | dbo.Articulos_Perfil.Activar_Proporcion_8 | dbo.Articulos_Perfil.Activar_Proporcion_9 AS TieneProporciones, dbo.Articulos.AplicarDtosDelArticuloEn_Proporciones, dbo.Articulos.Descripcion_Adicional, 
                         dbo.Articulos.PerfilComentarios_SyleNex, dbo.Articulos.RutaGrafico_SyleNex"

        Dim [From] As String = " dbo.Articulos INNER JOIN
                         dbo.Articulos_Perfil ON dbo.Articulos.Codigo = dbo.Articulos_Perfil.Cod_Articulo LEFT OUTER JOIN
                         dbo.DefinicionMenu ON dbo.Articulos.CodigoAsocMenu = dbo.DefinicionMenu.Codigo"

        ' Only sellable, active articles are loaded, and only those without free description,
        ' price confirmation, weight, forced combination, fast food or pack association; articles
        ' in a tasting menu are excluded too. COALESCE treats an article with no menu as not
        ' tasting.
        Dim WHERE As String = "(dbo.Articulos.Es_Articulo_Vendible_TPV = 1) AND (dbo.Articulos.Articulo_Inactivo = 0) AND (dbo.Articulos_Perfil.Descripcion_Libre = 0) AND (dbo.Articulos_Perfil.Confimacion_Precio = 0) AND (dbo.Articulos_Perfil.Es_Peso = 0) 
                         AND (dbo.Articulos_Perfil.Vendible = 1) AND (dbo.Articulos.CodigoAsocFastFood = 0) AND (dbo.Articulos.CodigoAsocPack = 0) AND (dbo.Articulos_Perfil.Activar_Siempre_Combinado = 0) AND (COALESCE (dbo.DefinicionMenu.MenuDegustacion, '0')) = '0'"

        Dim orderBy As String = ""

        Dim Where_Articulos_Perfil = WHERE & " AND " & $"Perfil = '{CodServerPerfilConsultado}'"
        zdataAdapter.Fill(DsResult.VistaJalsavelndaArticulosPerfil, [Select], [From], Where_Articulos_Perfil, orderBy)

        ' Outside web mode, empty extended and additional descriptions fall back to the short
        ' description.
        If Not DatosJalsavelnda_WEB Then
            For Each artRow As DsArticulosJalsavelnda.VistaJalsavelndaArticulosPerfilRow In DsResult.VistaJalsavelndaArticulosPerfil.Select("Descripcion_Ampliada = ''")
                artRow.Descripcion_Ampliada = artRow.Descripcion
            Next
            For Each artRow As DsArticulosJalsavelnda.VistaJalsavelndaArticulosPerfilRow In DsResult.VistaJalsavelndaArticulosPerfil.Select("Descripcion_Adicional = ''")
                artRow.Descripcion_Adicional = artRow.Descripcion
            Next
        End If

        ' For portioned articles that do not carry their discounts into portions, the
        ' article-level discounts are zeroed; any discount for those rows lives in
        ' ProprocionesJalsavelnda instead.
        For Each artRow As DsArticulosJalsavelnda.VistaJalsavelndaArticulosPerfilRow In DsResult.VistaJalsavelndaArticulosPerfil.Select("TieneProporciones = true and AplicarDtosDelArticuloEn_Proporciones = false")
            artRow.Dto1 = 0
            artRow.Dto2 = 0
            artRow.Dto3 = 0
            artRow.Dto4 = 0
            artRow.Dto5 = 0
        Next

        ' In web mode every article whose SyleNex image differs takes that image, and the
        ' long-lived article cache is used; otherwise a fresh cache is made, which the menu dishes
        ' below also reuse.
        If DatosJalsavelnda_WEB Then
            ' sustituir imagen B2B por la de SyleNex
            For Each artRow As DsArticulosJalsavelnda.VistaJalsavelndaArticulosPerfilRow In DsResult.VistaJalsavelndaArticulosPerfil.Select("RutaGrafico_SyleNex <> Ruta_Grafico")
                artRow.Ruta_Grafico = artRow.RutaGrafico_SyleNex
            Next
            originalServer = _RutasGraficosPerfilesOriginalServer
        Else
            originalServer = New Dictionary(Of String, String)
        End If

        ' Article images go to the plus folder under the Cod_Articulo name. A path shared by two
        ' articles is copied once, under the first article's code, and both rows get that address.
        For Each artRow As DsArticulosJalsavelnda.VistaJalsavelndaArticulosPerfilRow In DsResult.VistaJalsavelndaArticulosPerfil.Select("Ruta_Grafico <>''")
            If originalServer.ContainsKey(artRow.Ruta_Grafico) Then
                artRow.Ruta_Grafico = originalServer(artRow.Ruta_Grafico)
            Else
                Dim rutaFichDest = CopiarAdjuntoPerfil(artRow.Cod_Articulo, artRow.Ruta_Grafico, ctrlSyncImgs, DirInfoJalsavelndaAdjuntos)
                If rutaFichDest.Length > 0 Then
                    Dim rutaOriginal = artRow.Ruta_Grafico
                    artRow.Ruta_Grafico = $"{RutaGraficoServerArticulos}/{rutaFichDest}"
                    originalServer.Add(rutaOriginal, artRow.Ruta_Grafico)
                Else
                    artRow.Ruta_Grafico = ""
                End If
            End If
        Next
        DsResult.VistaJalsavelndaArticulosPerfil.AcceptChanges()

        ' Joining with the server view limits portion rows to articles of this profile that passed
        ' the article filters.
        Dim tablas As String = "Articulos_Perfil INNER Join VistaJalsavelndaArticulosPerfil On 
Articulos_Perfil.Perfil = VistaJalsavelndaArticulosPerfil.Perfil And Articulos_Perfil.Cod_Articulo = VistaJalsavelndaArticulosPerfil.Cod_Articulo"
        Dim whereProporciones As String = $"VistaJalsavelndaArticulosPerfil.TieneProporciones = 1 And VistaJalsavelndaArticulosPerfil.Perfil = {CodServerPerfilConsultado} "

        Dim dtArticulos_Perfil As New CapaDatos.DsArticulosPerfiles.Articulos_PerfilDataTable
        Dim zdata = New CapaUtil.zTableAdapter
        zdata.Fill(dtArticulos_Perfil, "Articulos_Perfil.*", tablas, whereProporciones)

        ' When an article's discounts carry into portions, they are copied to each of its portion
        ' rows; otherwise each portion gets zero discounts, and its discounted prices equal its
        ' list prices.
        Dim dto1, dto2, dto3, dto4, dto5 As Decimal

        For Each articulosRow As CapaDatos.DsArticulosPerfiles.Articulos_PerfilRow In dtArticulos_Perfil
            dto1 = If(articulosRow.AplicarDtosDelArticuloEn_Proporciones, articulosRow.Dto1, 0)
            dto2 = If(articulosRow.AplicarDtosDelArticuloEn_Proporciones, articulosRow.Dto2, 0)
            dto3 = If(articulosRow.AplicarDtosDelArticuloEn_Proporciones, articulosRow.Dto3, 0)
            dto4 = If(articulosRow.AplicarDtosDelArticuloEn_Proporciones, articulosRow.Dto4, 0)
            dto5 = If(articulosRow.AplicarDtosDelArticuloEn_Proporciones, articulosRow.Dto5, 0)
            ' Portion 1 is always added for a portioned article, with the article's own five
            ' prices. When Descripcion_Proporcion_1 is empty, it takes the article description.
            Dim proporcRow As CapaDatos.DsArticulosJalsavelnda.ProprocionesJalsavelndaRow =
                    DirectCast(DsResult.ProprocionesJalsavelnda.AddProprocionesJalsavelndaRow(articulosRow.Cod_Articulo, 1,
                               If(articulosRow.Descripcion_Proporcion_1.Length > 0,
                                    articulosRow.Descripcion_Proporcion_1, articulosRow.Descripcion),
                               zDecimales.FPrecio(articulosRow.PVP1),
                               zDecimales.FPrecio(articulosRow.PVP2),
                               zDecimales.FPrecio(articulosRow.PVP3),
                               zDecimales.FPrecio(articulosRow.PVP4),
                               zDecimales.FPrecio(articulosRow.PVP5),
                               dto1, dto2, dto3, dto4, dto5, 0, 0, 0, 0, 0), ProprocionesJalsavelndaRow)
            ' For example, PVP1 10 and Dto1 15 give 10 - 10 * 15 / 100 = 8.5 before FPrecio.
            If articulosRow.AplicarDtosDelArticuloEn_Proporciones Then
                RecalcularPreciosProporcionConDescuento(proporcRow)
            Else
                proporcRow.PrecioConDto1 = proporcRow.PVP1
                proporcRow.PrecioConDto2 = proporcRow.PVP2
                proporcRow.PrecioConDto3 = proporcRow.PVP3
                proporcRow.PrecioConDto4 = proporcRow.PVP4
                proporcRow.PrecioConDto5 = proporcRow.PVP5
            End If

            ' Portions 2 to 9 are read by column name and added only when their Activar_Proporcion
            ' flag is set; an article with portions 2 and 5 enabled gets rows 1, 2 and 5.
            For i As Integer = 2 To 9
                If articulosRow(String.Format("Activar_Proporcion_{0}", i)) Then
                    proporcRow = DirectCast(DsResult.ProprocionesJalsavelnda.AddProprocionesJalsavelndaRow(articulosRow.Cod_Articulo, i,
                                  articulosRow(String.Format("Descripcion_Proporcion_{0}", i)).ToString(),
                                  zDecimales.FPrecio(CDec(articulosRow(String.Format("PVP1_Proporcion_{0}", i)))),
                                  zDecimales.FPrecio(CDec(articulosRow(String.Format("PVP2_Proporcion_{0}", i)))),
                                  zDecimales.FPrecio(CDec(articulosRow(String.Format("PVP3_Proporcion_{0}", i)))),
                                  zDecimales.FPrecio(CDec(articulosRow(String.Format("PVP4_Proporcion_{0}", i)))),
                                  zDecimales.FPrecio(CDec(articulosRow(String.Format("PVP5_Proporcion_{0}", i)))),
                                  dto1, dto2, dto3, dto4, dto5, 0, 0, 0, 0, 0), ProprocionesJalsavelndaRow)
                    If articulosRow.AplicarDtosDelArticuloEn_Proporciones Then
                        RecalcularPreciosProporcionConDescuento(proporcRow)
                    Else
                        proporcRow.PrecioConDto1 = proporcRow.PVP1
                        proporcRow.PrecioConDto2 = proporcRow.PVP2
                        proporcRow.PrecioConDto3 = proporcRow.PVP3
                        proporcRow.PrecioConDto4 = proporcRow.PVP4
                        proporcRow.PrecioConDto5 = proporcRow.PVP5
                    End If
                End If
            Next
        Next

        Dim zdataAdapterPerfiles As New CapaUtil.zTableAdapter
        ' Comment groups are loaded without a profile filter.
        zdataAdapterPerfiles.Fill(DsResult.VistaJalsavelndaGruposComentario, "*", "VistaJalsavelndaGruposComentario")
        ' Distinct comment profile codes that have groups; an article pointing to a code with no
        ' groups is reset to 0.
        Dim codigosExistentes As New List(Of Decimal)
        For Each grupComent As VistaJalsavelndaGruposComentarioRow In DsResult.VistaJalsavelndaGruposComentario
            If Not codigosExistentes.Contains(grupComent.PerfilComentarios) Then
                codigosExistentes.Add(grupComent.PerfilComentarios)
            End If
        Next

        For Each artPerfRow As VistaJalsavelndaArticulosPerfilRow In DsResult.VistaJalsavelndaArticulosPerfil
            If Not codigosExistentes.Contains(artPerfRow.Cod_Perfil_Comentario) Then
                artPerfRow.Cod_Perfil_Comentario = 0
            End If
        Next

        ' Comments are loaded unfiltered as well.
        zdataAdapterPerfiles.Fill(DsResult.VistaJalsavelndaComentarios, "*", "VistaJalsavelndaComentarios")

        ' Supplement lines come from two sources joined by UNION. The first gives articles outside
        ' this profile with their general prices, only those sellable at the TPV. The second gives
        ' articles of this profile with the profile's prices from the server view. UNION drops
        ' rows that match in every column.
        Dim sqlSuplementos As String = $"(SELECT        Perfil_Suplementos_Lineas.Codigo AS CodigoPerfilSupl, Perfil_Suplementos_Lineas.Linea, Perfil_Suplementos_Lineas.Cod_Articulo, articulos.Descripcion, Perfil_Suplementos_Lineas.Suplemento_Incluido, 
                                  Perfil_Suplementos_Lineas.SumarPrecioAlAnyadir, Perfil_Suplementos_Lineas.RestarPrecioAlQuitar, Articulos.PVP1, Articulos.PVP2, Articulos.PVP3, Articulos.PVP4, Articulos.PVP5,
                                  Articulos.Articulo_Con_Alergias As TieneAlergenos, Articulos.Ruta_Grafico as RutaGrafico, Articulos.Descripcion_Ampliada, Articulos.Descripcion_Adicional, Articulos.RutaGrafico_SyleNex
         FROM Articulos INNER JOIN
                       Perfil_Suplementos_Lineas On Perfil_Suplementos_Lineas.Cod_Articulo = Articulos.Codigo And Articulos.Codigo Not IN
                                      (SELECT Cod_Articulo
                                        FROM Articulos_Perfil
                                        WHERE (Perfil = {CodServerPerfilConsultado}))
         WHERE articulos.Es_Articulo_Vendible_TPV = 1
         UNION
                     SELECT  Perfil_Suplementos_Lineas.Codigo As CodigoPerfilSupl, Perfil_Suplementos_Lineas.Linea, Perfil_Suplementos_Lineas.Cod_Articulo,VistaJalsavelndaArticulosPerfil.Descripcion, Perfil_Suplementos_Lineas.Suplemento_Incluido, 
                                  Perfil_Suplementos_Lineas.SumarPrecioAlAnyadir, Perfil_Suplementos_Lineas.RestarPrecioAlQuitar, VistaJalsavelndaArticulosPerfil.PVP1, VistaJalsavelndaArticulosPerfil.PVP2, VistaJalsavelndaArticulosPerfil.PVP3,
                                  VistaJalsavelndaArticulosPerfil.PVP4, VistaJalsavelndaArticulosPerfil.PVP5, VistaJalsavelndaArticulosPerfil.TieneAlergenos, VistaJalsavelndaArticulosPerfil.Ruta_Grafico as RutaGrafico, VistaJalsavelndaArticulosPerfil.Descripcion_Ampliada,
                                   VistaJalsavelndaArticulosPerfil.Descripcion_Adicional, VistaJalsavelndaArticulosPerfil.RutaGrafico_SyleNex
         FROM Perfil_Suplementos_Lineas INNER Join
                       VistaJalsavelndaArticulosPerfil On Perfil_Suplementos_Lineas.Cod_Articulo = VistaJalsavelndaArticulosPerfil.Cod_Articulo
         WHERE Perfil = {CodServerPerfilConsultado} )As TblResult"

        zdataAdapterPerfiles.Fill(DsResult.VistaJalsavelndaSuplementos, "*", sqlSuplementos)

        ' The list is reused for supplement profile codes; an article whose supplement profile has
        ' no lines is reset to 0.
        codigosExistentes.Clear()

        For Each perfilSupRow As VistaJalsavelndaSuplementosRow In DsResult.VistaJalsavelndaSuplementos
            If Not codigosExistentes.Contains(perfilSupRow.CodigoPerfilSupl) Then
                codigosExistentes.Add(perfilSupRow.CodigoPerfilSupl)
            End If
        Next

        For Each artPerfRow As VistaJalsavelndaArticulosPerfilRow In DsResult.VistaJalsavelndaArticulosPerfil
            If Not codigosExistentes.Contains(artPerfRow.CodigoAsocPerfilSuplementos) Then
                artPerfRow.CodigoAsocPerfilSuplementos = 0
            End If
        Next

        DsResult.VistaJalsavelndaArticulosPerfil.AcceptChanges()

        ' Only allergen rows for language 1 are loaded.
        zdataAdapterPerfiles.Fill(DsResult.VistaJalsavelndaAlergenos, "*", "VistaJalsavelndaAlergenos", "Codigo_Idioma =1")

        ' Icons are shrunk to fit 64x64. TamanyoFicheroParaIgnorarRecorte stays 0, so any
        ' non-empty icon file is resized.
        Dim ctrlSyncImgsIcons As New ControlSyncImagenes
        ctrlSyncImgsIcons.MaxHeight = 64
        ctrlSyncImgsIcons.MaxWidth = 64


        ' Outside web mode, icon paths are kept as loaded.
        If DatosJalsavelnda_WEB Then
            For Each alergRow As VistaJalsavelndaAlergenosRow In DsResult.VistaJalsavelndaAlergenos.Select("Ruta_Icono <>''")
                If _RutasIconosAlergenosOriginalServer.ContainsKey(alergRow.Ruta_Icono) Then
                    alergRow.Ruta_Icono = _RutasIconosAlergenosOriginalServer(alergRow.Ruta_Icono)
                Else
                    Dim rutaFichDest = CopiarAdjuntoPerfil(alergRow.Cod_Alergia, alergRow.Ruta_Icono, ctrlSyncImgsIcons, DirInfoJalsavelndaAlergenos)
                    If rutaFichDest.Length > 0 Then
                        Dim rutaOriginal = alergRow.Ruta_Icono
                        alergRow.Ruta_Icono = $"{RutaIconosAlergenosServer}/{rutaFichDest}"
                        _RutasIconosAlergenosOriginalServer.Add(rutaOriginal, alergRow.Ruta_Icono)
                    Else
                        alergRow.Ruta_Icono = ""
                    End If
                End If

            Next
        End If

        DsResult.VistaJalsavelndaAlergenos.AcceptChanges()

        ' Menu groups and dishes are filtered by profile, with the code quoted as a string.
        zdataAdapterPerfiles.Fill(DsResult.VistaJalsavelndaGruposDeMenuPerfil, "*", "VistaJalsavelndaGruposDeMenuPerfil", $"Perfil = '{CodServerPerfilConsultado}'")
        zdataAdapterPerfiles.Fill(DsResult.VistaJalsavelndaPlatosMenuPerfil, "*", "VistaJalsavelndaPlatosMenuPerfil", $"Perfil = '{CodServerPerfilConsultado}'")

        ' Same description fallback as for articles, outside web mode only.
        If Not DatosJalsavelnda_WEB Then
            For Each platosMenu As DsArticulosJalsavelnda.VistaJalsavelndaPlatosMenuPerfilRow In DsResult.VistaJalsavelndaPlatosMenuPerfil.Select("Descripcion_Ampliada =''")
                platosMenu.Descripcion_Ampliada = platosMenu.Descripcion
            Next

            For Each platosMenu As DsArticulosJalsavelnda.VistaJalsavelndaPlatosMenuPerfilRow In DsResult.VistaJalsavelndaPlatosMenuPerfil.Select("Descripcion_Adicional =''")
                platosMenu.Descripcion_Adicional = platosMenu.Descripcion
            Next
        End If
        If DatosJalsavelnda_WEB Then
            ' sustituir imagen B2B por la SyleNex
            For Each pltMenuRow As DsArticulosJalsavelnda.VistaJalsavelndaPlatosMenuPerfilRow In DsResult.VistaJalsavelndaPlatosMenuPerfil.Select("RutaGrafico_SyleNex <> Ruta_Grafico")
                pltMenuRow.Ruta_Grafico = pltMenuRow.RutaGrafico_SyleNex
            Next
        End If

        ' Dishes reuse the article cache, so a dish image already copied for an article keeps that
        ' article's address; images not yet copied are named after CodPLU.
        For Each artRow As DsArticulosJalsavelnda.VistaJalsavelndaPlatosMenuPerfilRow In DsResult.VistaJalsavelndaPlatosMenuPerfil.Select("Ruta_Grafico <>''")
            If originalServer.ContainsKey(artRow.Ruta_Grafico) Then
                artRow.Ruta_Grafico = originalServer(artRow.Ruta_Grafico)
            Else
                Dim rutaFichDest = CopiarAdjuntoPerfil(artRow.CodPLU, artRow.Ruta_Grafico, ctrlSyncImgs, DirInfoJalsavelndaAdjuntos)
                If rutaFichDest.Length > 0 Then
                    Dim rutaOriginal = artRow.Ruta_Grafico
                    artRow.Ruta_Grafico = $"{RutaGraficoServerArticulos}/{rutaFichDest}"
                    originalServer.Add(rutaOriginal, artRow.Ruta_Grafico)
                Else
                    artRow.Ruta_Grafico = ""
                End If
            End If
        Next
        DsResult.VistaJalsavelndaPlatosMenuPerfil.AcceptChanges()

        ' Accepting the whole dataset leaves the stored copy with no pending changes.
        DsResult.AcceptChanges()

        ' The dictionary is locked while the dataset is stored under key 1, the key Perfil reads.
        SyncLock Me.AdjuntosPerfiles
            Me.AdjuntosPerfiles.Add(1, DsResult)
        End SyncLock
    End Sub



    ''' <summary>
    ''' It holds nothing that needs releasing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

    ''' <summary>
    ''' A loader whose images go under directorio (a folder per profile: perfilN\plus, caras,
    ''' alergenos); etiquetaPerfil prefixes the images' published addresses; web selects the data of
    ''' the web menu (SyleNex images, associated subdepartments, allergen icons).
    ''' </summary>
    Public Sub New(ByVal directorio As DirectoryInfo, ByVal etiquetaPerfil As String, ByVal web As Boolean)
        ' Sets the root, the initial label, the mode and empty caches; nothing is loaded until
        ' LoadProfile runs.
        RootDirectory = directorio
        rutaGraficoServerPerfiles = etiquetaPerfil
        DatosJalsavelnda_WEB = web
        AdjuntosPerfiles = New Dictionary(Of Integer, DsArticulosJalsavelnda)
        _RutasGraficosPerfilesOriginalServer = New Dictionary(Of String, String)
        _RutasGraficosPerfilesCarasOriginalServer = New Dictionary(Of String, String)
        _RutasIconosAlergenosOriginalServer = New Dictionary(Of String, String)
    End Sub

    ''' <summary>
    ''' The profile's image folders (created when missing) and the published address of each.
    ''' </summary>
    Private Sub GenerarAdjuntosJalsavelnda(codPerfil As Integer)
        ' Take root R, label "img/" and profile 7: this creates folders R\perfil7\plus, caras and
        ' alergenos, with addresses "img/perfil7/plus", "img/perfil7/caras" and
        ' "img/perfil7/alergenos". An empty label gives "perfil7/plus" and so on.
        Dim carpetaPerfil As String = String.Format("perfil{0}", codPerfil)
        ' Trailing slashes are trimmed and exactly one is added, so "img" and "img/" give the same
        ' prefix.
        Dim etiqueta As String = If(String.IsNullOrEmpty(rutaGraficoServerPerfiles), "", rutaGraficoServerPerfiles.TrimEnd("/"c) & "/")
        ' CreateSubdirectory returns the existing folder when it is present, so a reload writes
        ' over earlier copies in place.
        DirInfoJalsavelndaGenerados = RootDirectory.CreateSubdirectory(carpetaPerfil)
        DirInfoJalsavelndaAdjuntos = DirInfoJalsavelndaGenerados.CreateSubdirectory("plus")
        DirInfoJalsavelndaAdjuntosCaras = DirInfoJalsavelndaGenerados.CreateSubdirectory("caras")
        DirInfoJalsavelndaAlergenos = DirInfoJalsavelndaGenerados.CreateSubdirectory("alergenos")
        RutaGraficoServerArticulos = String.Format("{0}{1}/plus", etiqueta, carpetaPerfil)
        RutaGraficoServerArticulosAmpliados = RutaGraficoServerArticulos
        RutaIconosAlergenosServer = String.Format("{0}{1}/alergenos", etiqueta, carpetaPerfil)
        rutaGraficoServerPerfiles = String.Format("{0}{1}/caras", etiqueta, carpetaPerfil)
    End Sub

    ''' <summary>
    ''' Copies an image into destino under the code's name, reduced to the settings' maximum size
    ''' (when one is set and the file is larger than TamanyoFicheroParaIgnorarRecorte). Returns the
    ''' copy's file name, or "" when the image cannot be read.
    ''' </summary>
    Private Function CopiarAdjuntoPerfil(codigo As Decimal, rutaOrigen As String, ctrl As ControlSyncImagenes, destino As DirectoryInfo) As String
        Try
            ' A missing or empty source path returns "", which callers turn into an empty image
            ' path.
            If String.IsNullOrEmpty(rutaOrigen) OrElse Not File.Exists(rutaOrigen) Then Return ""
            ' The copy is named after the code, with the source's extension; code 12 and
            ' "D:\img\pan.jpg" give "12.jpg". The invariant culture keeps the name independent of
            ' the machine's culture.
            Dim nombre As String = codigo.ToString(Globalization.CultureInfo.InvariantCulture) & Path.GetExtension(rutaOrigen)
            Dim rutaDestino As String = Path.Combine(destino.FullName, nombre)
            Dim origen As New FileInfo(rutaOrigen)
            ' A plain overwriting copy is made when no size limit is set or when the file is no
            ' larger than the threshold.
            If ctrl.MaxWidth <= 0 OrElse ctrl.MaxHeight <= 0 OrElse origen.Length <= ctrl.TamanyoFicheroParaIgnorarRecorte Then
                origen.CopyTo(rutaDestino, True)
            Else
                Using imagen As System.Drawing.Image = System.Drawing.Image.FromFile(rutaOrigen)
                    ' The scale never exceeds 1, so images are only shrunk. Fitting 200x100 into
                    ' 64x64 gives min(0.32, 0.64) = 0.32 and a 64x32 copy; Max(1, ...) keeps each
                    ' side at least one pixel.
                    Dim escala As Double = Math.Min(1.0, Math.Min(ctrl.MaxWidth / imagen.Width, ctrl.MaxHeight / imagen.Height))
                    Using reducida As New System.Drawing.Bitmap(imagen, Math.Max(1, CInt(imagen.Width * escala)), Math.Max(1, CInt(imagen.Height * escala)))
                        ' The copy is saved in the source's format, so it matches the extension
                        ' kept in the name.
                        reducida.Save(rutaDestino, imagen.RawFormat)
                    End Using
                End Using
            End If
            ctrl.FechaUltimaSyncronizacion = DateTime.Now
            ' The null-conditional comparison covers the case where the caras folder is not set
            ' yet.
            If destino.FullName = DirInfoJalsavelndaAdjuntosCaras?.FullName Then HuboCambiosEnCara1 = True
            Return nombre
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' The portion's five prices with its five discounts applied.
    ''' </summary>
    Private Shared Sub RecalcularPreciosProporcionConDescuento(fila As ProprocionesJalsavelndaRow)
        fila.PrecioConDto1 = zDecimales.FPrecio(fila.PVP1 - fila.PVP1 * fila.Dto1 / 100D)
        fila.PrecioConDto2 = zDecimales.FPrecio(fila.PVP2 - fila.PVP2 * fila.Dto2 / 100D)
        fila.PrecioConDto3 = zDecimales.FPrecio(fila.PVP3 - fila.PVP3 * fila.Dto3 / 100D)
        fila.PrecioConDto4 = zDecimales.FPrecio(fila.PVP4 - fila.PVP4 * fila.Dto4 / 100D)
        fila.PrecioConDto5 = zDecimales.FPrecio(fila.PVP5 - fila.PVP5 * fila.Dto5 / 100D)
    End Sub

    ''' <summary>
    ''' The loaded profile's rows of a table that the filter selects, in the given order; tables that
    ''' carry a language (Codigo_Idioma) give only that language's rows.
    ''' </summary>
    Private Function Filas(tabla As DataTable, idioma As Integer, filtro As String, Optional orden As String = "") As DataRow()
        ' Filter "" with idioma 2 becomes "(1=1) AND Codigo_Idioma = 2"; tables without that
        ' column ignore idioma. A table loaded for a single language, as the allergens are,
        ' matches no rows for another idioma.
        If tabla.Columns.Contains("Codigo_Idioma") Then filtro = String.Format("({0}) AND Codigo_Idioma = {1}", If(filtro = "", "1=1", filtro), idioma)
        Return tabla.Select(filtro, orden)
    End Function

    Private ReadOnly Property Perfil As DsArticulosJalsavelnda
        Get
            ' The dictionary indexer throws KeyNotFoundException if LoadProfile has not stored a
            ' dataset yet.
            Return AdjuntosPerfiles(1)
        End Get
    End Property

    ''' <summary>The profile's departments.</summary>
    Public Function ObtenerDepartamentos(idioma As Integer) As VistaJalsavelndaDepartamentosPerfilRow()
        Return Filas(Perfil.VistaJalsavelndaDepartamentosPerfil, idioma, "").Cast(Of VistaJalsavelndaDepartamentosPerfilRow).ToArray()
    End Function

    ''' <summary>The subdepartments associated with a department.</summary>
    Public Function ObtenerDepartamentosAsociados(idioma As Integer, departamento As Object) As VistaJalsavelndaDepAsociadosPerfilRow()
        ' The department value is quoted as a string in the filter.
        Return Filas(Perfil.VistaJalsavelndaDepAsociadosPerfil, idioma, String.Format("Cod_Departamento = '{0}'", departamento)).Cast(Of VistaJalsavelndaDepAsociadosPerfilRow).ToArray()
    End Function

    ''' <summary>The groups of a comment profile.</summary>
    Public Function ObtenerGruposComentario(idioma As Integer, perfilComentarios As Integer) As VistaJalsavelndaGruposComentarioRow()
        Return Filas(Perfil.VistaJalsavelndaGruposComentario, idioma, String.Format("PerfilComentarios = {0}", perfilComentarios)).Cast(Of VistaJalsavelndaGruposComentarioRow).ToArray()
    End Function

    ''' <summary>The comments of a group of a comment profile.</summary>
    Public Function ObtenerComentarios(idioma As Integer, perfilComentarios As Integer, grupo As Integer) As VistaJalsavelndaComentariosRow()
        Return Filas(Perfil.VistaJalsavelndaComentarios, idioma, String.Format("PerfilComentarios = {0} AND Codigo_Grupo = {1}", perfilComentarios, grupo)).Cast(Of VistaJalsavelndaComentariosRow).ToArray()
    End Function

    ''' <summary>The articles of a department, in screen order.</summary>
    Public Function ObtenerArticulosDepartamento(idioma As Integer, departamento As Decimal) As VistaJalsavelndaArticulosPerfilRow()
        ' Rows are sorted by Posicion_Pantalla, loaded from Articulos_Perfil.
        Return Filas(Perfil.VistaJalsavelndaArticulosPerfil, idioma, String.Format("Cod_Depto_Venta = {0}", departamento), "Posicion_Pantalla").Cast(Of VistaJalsavelndaArticulosPerfilRow).ToArray()
    End Function

    ''' <summary>The supplements of a supplement profile, in line order.</summary>
    Public Function ObtenerSuplementos(idioma As Integer, perfilSuplementos As Decimal) As VistaJalsavelndaSuplementosRow()
        ' Supplement rows are sorted by Linea.
        Return Filas(Perfil.VistaJalsavelndaSuplementos, idioma, String.Format("CodigoPerfilSupl = {0}", perfilSuplementos), "Linea").Cast(Of VistaJalsavelndaSuplementosRow).ToArray()
    End Function

    ''' <summary>The allergens of an article.</summary>
    Public Function ObtenerAlergenos(idioma As Integer, articulo As Decimal) As VistaJalsavelndaAlergenosRow()
        Return Filas(Perfil.VistaJalsavelndaAlergenos, idioma, String.Format("Cod_Articulo = {0}", articulo)).Cast(Of VistaJalsavelndaAlergenosRow).ToArray()
    End Function

    ''' <summary>The portions of an article, in portion order.</summary>
    Public Function ObtenerProporciones(idioma As Integer, articulo As Decimal) As ProprocionesJalsavelndaRow()
        ' Rows are sorted by NumProporcion, so portion 1 comes first.
        Return Filas(Perfil.ProprocionesJalsavelnda, idioma, String.Format("CodigoArticulo = {0}", articulo), "NumProporcion").Cast(Of ProprocionesJalsavelndaRow).ToArray()
    End Function

    ''' <summary>The groups of a menu.</summary>
    Public Function ObtenerGruposMenu(idioma As Integer, menu As Integer) As VistaJalsavelndaGruposDeMenuPerfilRow()
        ' Groups are sorted by IndiceGrupo.
        Return Filas(Perfil.VistaJalsavelndaGruposDeMenuPerfil, idioma, String.Format("CodigoMenu = {0}", menu), "IndiceGrupo").Cast(Of VistaJalsavelndaGruposDeMenuPerfilRow).ToArray()
    End Function

    ''' <summary>The dishes of a group of a menu, in line order.</summary>
    Public Function ObtenerPlatosMenu(idioma As Integer, menu As Integer, grupo As Integer) As VistaJalsavelndaPlatosMenuPerfilRow()
        Return Filas(Perfil.VistaJalsavelndaPlatosMenuPerfil, idioma, String.Format("CodigoMenu = {0} AND IndiceGrupo = {1}", menu, grupo), "Linea").Cast(Of VistaJalsavelndaPlatosMenuPerfilRow).ToArray()
    End Function
End Class
