Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Windows.Forms
Imports CapaDatosCocina.DsMonitorCocina
Imports ClienteRESTCocina
Imports CapaUtil

Partial Public Class ClsMonitorCocina

    ''' <summary>
    ''' The ClsCocina instance that IniciarMonitor creates and hosts as the WCF service object. Its
    ''' ComandaAnyadida, ComandaModificada, EliminarComanda, AvisoCocina and
    ''' ComandaLineaEstadoModificadoExterno events are handled at the end of this class and passed
    ''' on to the screen. Setting the field to Nothing in Finalizar detaches those handlers, because
    ''' it is declared WithEvents.
    ''' </summary>
    Private WithEvents mComunicacionCocina As ClsCocina
    ''' <summary>
    ''' The dataset this class shares with ClsCocina, which receives it in IniciarMonitor. Rows that
    ''' the service adds or changes are the rows that Grabar saves and the screen shows. Finalizar
    ''' disposes it after a last save.
    ''' </summary>
    ReadOnly mDsMonitorCocina As DsMonitorCocina
    ''' <summary>
    ''' The CabeceraComanda table of the shared dataset. ComandasAMostrar and DameIndex read it in
    ''' the same configured order, so the indexes the two return match.
    ''' </summary>
    Private WithEvents mDtComandas As CabeceraComandaDataTable
    ''' <summary>
    ''' The ComandasLineas table. Its RowChanged handler saves the dataset and refreshes the summary
    ''' after most edits to a line.
    ''' </summary>
    Private WithEvents mDtLineasComandas As ComandasLineasDataTable
    ''' <summary>
    ''' Stays Nothing until IniciarMonitor runs for the first time. The Is Nothing test there keeps
    ''' a later call from building a second host.
    ''' </summary>
    Private mServei As ServiceHost = Nothing
    ReadOnly mDrConfiguracion As DsConfigCocina.ConfiguracionMonitorRow
    ''' <summary>
    ''' BorrarComanda hands each comanda to this object before deleting it in cascade.
    ''' </summary>
    ReadOnly mHistorico As ClsHistorico = New ClsHistorico
    ''' <summary>
    ''' Backing field for ResumenDePlatos. While it is False, CargarResumenPlatos returns without
    ''' touching the summary tables.
    ''' </summary>
    Dim mResumenDePlatos As Boolean = False

    ''' <summary>
    ''' The values match the numbers stored in Tipo_Comanda. BorrarComanda converts a row's
    ''' Tipo_Comanda to this type with CType.
    ''' </summary>
    Public Enum TipoComandaMostrada
        NoAsignado = -1
        Barra = 0
        Mesa = 1
        ServicioADomicilio = 2
    End Enum

    ''' <summary>
    ''' Each base connection has its own bit (1, 2, 4, 8, 1024), so several of them can be combined
    ''' in one value. For example, RESTAvisosTPV Or ConexionSQLConsulta gives 9. The alias names
    ''' that follow add no new bits, so a test for MonitorEstados is the same test as one for
    ''' RESTMonitorDeEntrega.
    ''' </summary>
    <Flags>
    Public Enum TipoConexion As Integer
        Indefinida = 0
        RESTAvisosTPV = 1
        RESTMonitorDeEntrega = 2
        WCFComunicacionEstado = 4
        ConexionSQLConsulta = 8
        AvisosRecibidosTPV = 1024
        ' The names the kitchen display (Cocina) gives the same connections; Teclados (the kitchen
        ' keyboards' warnings) has no connection of its own here.
        TPV = RESTAvisosTPV
        MensajesTPV = RESTAvisosTPV
        MonitorCocina = RESTAvisosTPV
        MonitorEntrega = RESTMonitorDeEntrega
        MonitorEstados = RESTMonitorDeEntrega
        MonitorEstadoLinea = WCFComunicacionEstado
        EstadosLinea = WCFComunicacionEstado
        MonitorConsulta = ConexionSQLConsulta
        ConsultaMonitor = ConexionSQLConsulta
        MonitorExterno = ConexionSQLConsulta
        Avisos = AvisosRecibidosTPV
        ''' <summary>
        ''' 16 is a bit that no base value above uses, so combining Teclados with any other member
        ''' never overlaps it.
        ''' </summary>
        Teclados = 16
    End Enum

    ''' <summary>
    ''' Cargar raises this once for every loaded header and the service handler raises it for each
    ''' new comanda. NumeroDeComandas is the total number of headers, not the position of this one.
    ''' </summary>
    Public Event ComandaAnyadida(ByVal dr As CabeceraComandaRow, NumeroDeComandas As Integer)
    ''' <summary>
    ''' The key values arrive as separate arguments because the header row has already been deleted
    ''' when the event is raised.
    ''' </summary>
    Public Event ComandaBorrada(Terminal As Decimal, numComandaCocina As Decimal, numeroDeComandas As Integer, notificarComandaParcialmentePasada As Boolean, tipoComandaBorrada As TipoComandaMostrada)
    ''' <summary>
    ''' reordenar carries mReordenarAlModificar, which is True only when comandas are sorted by
    ''' modification time.
    ''' </summary>
    Public Event ComandaModificada(ByVal drComanda As CabeceraComandaRow, reordenar As Boolean)
    ''' <summary>
    ''' The path comes from the configuration row: the new-comanda, modification or warning sound,
    ''' depending on which handler raises it.
    ''' </summary>
    Public Event LanzarSonido(ByVal RutaSonido As String)

    ''' <summary>
    ''' The sort expression the constructor picks from OrdenacionComandas. Both the paging and the
    ''' index lookup use it.
    ''' </summary>
    ReadOnly mColumnaOrdenacionComandas As String
    ''' <summary>
    ''' Set only for option 2 (HoraModificacion), the one order in which editing a comanda changes
    ''' its position.
    ''' </summary>
    ReadOnly mReordenarAlModificar As Boolean
    ''' <summary>
    ''' The emitter id that GenerarDatasetEnvio writes into every header, level and line row it
    ''' sends out.
    ''' </summary>
    ReadOnly mIdMonitorParaTPV As String
    ''' <summary>
    ''' Decides whether SalidaPlatosComanda marks lines as printed or as warned, and whether it
    ''' sends a message to the TPV.
    ''' </summary>
    ReadOnly mTipoAvisostpv As EnumAvisosTPV = EnumAvisosTPV.Desactivado

    ''' <summary>
    ''' Keeps references to the shared dataset and to the configuration row, then works out the
    ''' fixed settings from that row once. The configuration is read without a Nothing check here.
    ''' </summary>
    Public Sub New(Ds As DsMonitorCocina, config As DsConfigCocina.ConfiguracionMonitorRow)
        mDsMonitorCocina = Ds
        mDtComandas = mDsMonitorCocina.CabeceraComanda
        mDtLineasComandas = mDsMonitorCocina.ComandasLineas
        mDrConfiguracion = config

        ' OrdenacionComandas indexes a four-item array, so it must be between 0 and 3; any other
        ' value throws.
        Dim vl As Integer = mDrConfiguracion.OrdenacionComandas
        ' For example, option 1 gives "HoraAlta,Num_Comanda": comandas sort by arrival time, and
        ' ties are broken by comanda number. Option 3 lists the highest number first.
        Dim arrOpcionesOrdenacion As String() = {"Num_Comanda", "HoraAlta,Num_Comanda", "HoraModificacion", "Num_comanda DESC"}
        mColumnaOrdenacionComandas = arrOpcionesOrdenacion(vl)
        ' An empty NombreParaTPV falls back to the fixed name "Monitor de Cocina".
        mIdMonitorParaTPV = If(config.NombreParaTPV.Length = 0, "Monitor de Cocina", config.NombreParaTPV)
        mReordenarAlModificar = (vl = 2)
        ' The stored integer is converted directly to the enum, with no range check.
        mTipoAvisostpv = CType(config.AvisosTPVTipo, EnumAvisosTPV)
    End Sub

    ''' <summary>
    ''' Setting the property to True reloads the summary at once. Setting it to False only stops
    ''' later refreshes and leaves the data already loaded in place.
    ''' </summary>
    Public Property ResumenDePlatos() As Boolean
        Set(value As Boolean)
            mResumenDePlatos = value
            If value Then
                CargarResumenPlatos()
            End If
        End Set
        Get
            Return mResumenDePlatos
        End Get
    End Property

    ''' <summary>
    ''' Falls back to 2 rows when there is no configuration row.
    ''' </summary>
    Public ReadOnly Property NumFilas As Integer
        Get
            Return If(mDrConfiguracion Is Nothing, 2, mDrConfiguracion.NumFilasEnPantalla)
        End Get
    End Property

    Public ReadOnly Property ResumenDePlatosExpandido As Boolean
        Get
            Return If(mDrConfiguracion Is Nothing, False, mDrConfiguracion.ExpandirResumen)
        End Get
    End Property

    ''' <summary>
    ''' Sends the pending changes of ten dataset tables in two passes. Deletions go first, from the
    ''' child tables up to CabeceraComanda. Insertions and updates follow, from CabeceraComanda down
    ''' to the child tables. This way a parent row is written before its children and removed only
    ''' after them. Any exception stops the remaining updates, is written to the trace and makes the
    ''' function return False. Tables updated before the failure keep their changes.
    ''' </summary>
    Private Function Grabar() As Boolean
        Try

            Dim zTableAdapterSuplementosComentarios As New zTableAdapter()
            ' Select with an empty filter and DataViewRowState.Deleted returns only the rows
            ' marked deleted, so this pass sends removals alone.
            zTableAdapterSuplementosComentarios.Update(mDsMonitorCocina.SuplementosComentarios.Select("", "", DataViewRowState.Deleted))
            zTableAdapterSuplementosComentarios.Dispose()

            Dim zTableAdapterLineasSuplementos As New zTableAdapter()
            zTableAdapterLineasSuplementos.Update(mDsMonitorCocina.LineasSuplementos.Select("", "", DataViewRowState.Deleted))
            zTableAdapterLineasSuplementos.Dispose()

            Dim zTableAdapterSuplementosPack As New zTableAdapter()
            zTableAdapterSuplementosPack.Update(mDsMonitorCocina.SuplementosPack.Select("", "", DataViewRowState.Deleted))
            zTableAdapterSuplementosPack.Dispose()

            Dim zTableAdapterLineasPack As New zTableAdapter()
            zTableAdapterLineasPack.Update(mDsMonitorCocina.LineasPack.Select("", "", DataViewRowState.Deleted))
            zTableAdapterLineasPack.Dispose()

            Dim zTableAdapterFastFood As New zTableAdapter()
            zTableAdapterFastFood.Update(mDsMonitorCocina.LineasFastFood.Select("", "", DataViewRowState.Deleted))
            zTableAdapterFastFood.Dispose()

            Dim zTableAdapterLineasComentarios As New zTableAdapter()
            zTableAdapterLineasComentarios.Update(mDsMonitorCocina.LineasComentarios.Select("", "", DataViewRowState.Deleted))
            zTableAdapterLineasComentarios.Dispose()

            Dim zTableAdapterLineasTraspasos As New zTableAdapter()
            zTableAdapterLineasTraspasos.Update(mDsMonitorCocina.LineasTraspasos.Select("", "", DataViewRowState.Deleted))
            zTableAdapterLineasTraspasos.Dispose()

            Dim zTableAdapterComandaLinea As New zTableAdapter()
            zTableAdapterComandaLinea.Update(mDsMonitorCocina.ComandasLineas.Select("", "", DataViewRowState.Deleted))
            zTableAdapterComandaLinea.Dispose()

            Dim zTableAdapterComandaNiveles As New zTableAdapter()
            zTableAdapterComandaNiveles.Update(mDsMonitorCocina.ComandaNiveles.Select("", "", DataViewRowState.Deleted))
            zTableAdapterComandaNiveles.Dispose()

            Dim zTableAdapterCabeceraComanda As New zTableAdapter()
            zTableAdapterCabeceraComanda.Update(mDsMonitorCocina.CabeceraComanda.Select("", "", DataViewRowState.Deleted))
            zTableAdapterCabeceraComanda.Dispose()

            ' Added, ModifiedCurrent and ModifiedOriginal pick out new and edited rows; unchanged
            ' rows are not sent.
            zTableAdapterCabeceraComanda.Update(mDsMonitorCocina.CabeceraComanda.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.ModifiedOriginal))
            zTableAdapterCabeceraComanda.Dispose()

            Dim zTableAdapterComandaNiveles1 As New zTableAdapter()
            zTableAdapterComandaNiveles1.Update(mDsMonitorCocina.ComandaNiveles.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.ModifiedOriginal))
            zTableAdapterComandaNiveles1.Dispose()

            Dim zTableAdapter2 As New zTableAdapter()
            zTableAdapter2.Update(mDsMonitorCocina.ComandasLineas.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.ModifiedOriginal))
            zTableAdapter2.Dispose()

            Dim zTableAdapterLineasTraspasos1 As New zTableAdapter()
            zTableAdapterLineasTraspasos1.Update(mDsMonitorCocina.LineasTraspasos.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.ModifiedOriginal))
            zTableAdapterLineasTraspasos1.Dispose()

            Dim zTableAdapterLineasComentarios1 As New zTableAdapter()
            zTableAdapterLineasComentarios1.Update(mDsMonitorCocina.LineasComentarios.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.ModifiedOriginal))
            zTableAdapterLineasComentarios1.Dispose()

            Dim zTableAdapterLineasFastFood As New zTableAdapter()
            zTableAdapterLineasFastFood.Update(mDsMonitorCocina.LineasFastFood.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.ModifiedOriginal))
            zTableAdapterLineasFastFood.Dispose()

            Dim zTableAdapterLineasSuplementos1 As New zTableAdapter()
            zTableAdapterLineasSuplementos1.Update(mDsMonitorCocina.LineasSuplementos.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.ModifiedOriginal))
            zTableAdapterLineasSuplementos1.Dispose()

            Dim zTableAdapterSuplementosComentarios1 As New zTableAdapter()
            zTableAdapterSuplementosComentarios1.Update(mDsMonitorCocina.SuplementosComentarios.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.ModifiedOriginal))
            zTableAdapterSuplementosComentarios1.Dispose()

            Dim zTableAdapterLineasPack1 As New zTableAdapter()
            zTableAdapterLineasPack1.Update(mDsMonitorCocina.LineasPack.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.ModifiedOriginal))
            zTableAdapterLineasPack1.Dispose()

            Dim zTableAdapterSuplementosPack1 As New zTableAdapter()
            zTableAdapterSuplementosPack1.Update(mDsMonitorCocina.SuplementosPack.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.ModifiedOriginal))
            zTableAdapterSuplementosPack1.Dispose()
        Catch ex As Exception
            System.Diagnostics.Trace.TraceError("Error al grabar los datos del monitor de cocina: " & ex.ToString())
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Replaces a line with the substitute line that IdLineaSubstituta points to. The substitute's
    ''' units and level are copied onto drACambiar. Its sublines, kept under the negative of
    ''' drACambiar.IdLinea, move to the positive id. The substitute row is then deleted and the
    ''' dataset saved. If the substitute no longer exists, only the link is cleared.
    ''' </summary>
    Public Sub RealizarCambio(drACambiar As ComandasLineasRow)
        Dim dr As ComandasLineasRow = mDsMonitorCocina.ComandasLineas.FindByIdLinea(drACambiar.IdLineaSubstituta)

        'Cambiando el orden de estos puede fallar 
        If dr Is Nothing Then
            drACambiar.IdLineaSubstituta = 0
            Return
        End If
        ' Reads the level before the link is cleared, while dr is still the substitute.
        Dim nuevoNivel As Byte = dr.Nivel_LineaSustituta
        drACambiar.Unidades = dr.Unidades

        drACambiar.IdLineaSubstituta = 0
        ' Resetting NumImpresion to 0 lets the line be selected again by the "NumImpresion=0"
        ' filters in GenerarDatasetEnvioPlatosPasados and MarcarPasadoAImprimido.
        drACambiar.NumImpresion = 0

        ' When the level changes, a ComandaNiveles row is made for the new level if missing, and
        ' the old level row is dropped if nothing is left in it. For example, if the line moves
        ' from level 1 to 2 and was the only positive-id line on level 1, the select finds nothing
        ' and the level 1 row is deleted.
        If nuevoNivel <> drACambiar.Nivel Then
            Dim oldNivel As Byte = drACambiar.Nivel
            Dim drNivelNuevo = mDsMonitorCocina.ComandaNiveles.FindByTerminalNumComandaNivel(drACambiar.Terminal, drACambiar.Num_Comanda, nuevoNivel)
            If drNivelNuevo Is Nothing Then
                mDsMonitorCocina.ComandaNiveles.AddComandaNivelesRow(drACambiar.Terminal, drACambiar.Num_Comanda, mDsMonitorCocina.NivelPlatos.FindByCodigo(nuevoNivel))
            End If

            drACambiar.Nivel = nuevoNivel
            drACambiar.Nivel_LineaSustituta = nuevoNivel
            ' This runs after Nivel is set to the new level, so the moved line itself no longer
            ' counts toward the old level. Only lines with IdLinea above 0 are counted.
            Dim dra = mDsMonitorCocina.ComandasLineas.Select(String.Format("Terminal ={0} AND Num_Comanda ={1} AND Nivel = {2} and IdLinea >0 ", drACambiar.Terminal, drACambiar.Num_Comanda, oldNivel))
            If dra.Length < 1 Then
                Dim dr4 As DataRow = mDsMonitorCocina.ComandaNiveles.FindByTerminalNumComandaNivel(drACambiar.Terminal, drACambiar.Num_Comanda, oldNivel)
                If dr4 IsNot Nothing Then dr4.Delete()
            End If
        End If

        ' The old sublines must be deleted first. The rows AnyadirSublineas adds point to the same
        ' IdLinea, so deleting afterwards would remove them as children too.
        BorrarSubLineas(drACambiar)
        AnyadirSublineas(drACambiar.IdLinea)

        ' The substitute row is deleted only after its units, level and sublines have been taken.
        dr.Delete()
        Grabar()
        '***Necesario seguir
        Grabar()

    End Sub

    ''' <summary>
    ''' For each of the seven subline tables, copies every row whose IdLineaComanda is -idLineaIn
    ''' into a new row under idLineaIn and deletes the original. For example, with idLineaIn = 57,
    ''' rows stored under -57 end up under 57. Only the columns listed are carried over; any other
    ''' column takes its default. Each row array is taken before its loop, so new rows are never
    ''' visited again.
    ''' </summary>
    Private Sub AnyadirSublineas(idLineaIn As Integer)
        'Comentarios
        Dim drsComentarios As DataRow() = mDsMonitorCocina.LineasComentarios.Select(String.Format("IdLineaComanda = {0}", -idLineaIn))
        For i As Integer = 0 To drsComentarios.Length - 1
            Dim drComentario As LineasComentariosRow = drsComentarios(i)
            Dim drCom As LineasComentariosRow = mDsMonitorCocina.LineasComentarios.NewLineasComentariosRow()
            drCom.IdLineaComanda = idLineaIn

            drCom.Linea = drComentario.Linea
            drCom.Unidades = drComentario.Unidades
            drCom.Descripcion = drComentario.Descripcion
            mDsMonitorCocina.LineasComentarios.AddLineasComentariosRow(drCom)
            drComentario.Delete()
        Next
        'FastFoods
        Dim drsFastFoods As DataRow() = mDsMonitorCocina.LineasFastFood.Select(String.Format("IdLineaComanda = {0}", -idLineaIn))
        For i As Integer = 0 To drsFastFoods.Length - 1
            Dim drFastFoods As LineasFastFoodRow = drsFastFoods(i)
            Dim drFast As LineasFastFoodRow = mDsMonitorCocina.LineasFastFood.NewLineasFastFoodRow()
            drFast.IdLineaComanda = idLineaIn

            drFast.Linea = drFastFoods.Linea
            drFast.Unidades = drFastFoods.Unidades
            drFast.Descripcion = drFastFoods.Descripcion
            drFast.Destacar = drFastFoods.Destacar
            mDsMonitorCocina.LineasFastFood.AddLineasFastFoodRow(drFast)
            drFastFoods.Delete()
        Next
        'Suplementos
        Dim drsSuplementos As DataRow() = mDsMonitorCocina.LineasSuplementos.Select(String.Format("IdLineaComanda = {0}", -idLineaIn))
        For i As Integer = 0 To drsSuplementos.Length - 1
            Dim drSuplemento As LineasSuplementosRow = drsSuplementos(i)
            Dim drSum As LineasSuplementosRow = mDsMonitorCocina.LineasSuplementos.NewLineasSuplementosRow()
            drSum.IdLineaComanda = idLineaIn

            drSum.Linea = drSuplemento.Linea
            drSum.Unidades = drSuplemento.Unidades
            drSum.Descripcion = drSuplemento.Descripcion
            ' Deleting before adding does no harm here, since drsSuplementos was fetched earlier
            ' and the new row has a different IdLineaComanda.
            drSuplemento.Delete()
            mDsMonitorCocina.LineasSuplementos.AddLineasSuplementosRow(drSum)
        Next
        'Comentarios de los Suplementos
        Dim drsSumComentarios As DataRow() = mDsMonitorCocina.SuplementosComentarios.Select(String.Format("IdLineaComanda = {0}", -idLineaIn))
        For i As Integer = 0 To drsSumComentarios.Length - 1
            Dim sum As SuplementosComentariosRow = drsSumComentarios(i)
            Dim nuevoSum As SuplementosComentariosRow = mDsMonitorCocina.SuplementosComentarios.NewSuplementosComentariosRow()
            nuevoSum.IdLineaComanda = idLineaIn

            nuevoSum.Linea = sum.Linea
            ' Linea_Suplemento is copied so that the comment stays linked to the same supplement
            ' line.
            nuevoSum.Linea_Suplemento = sum.Linea_Suplemento
            nuevoSum.Unidades = sum.Unidades
            nuevoSum.Descripcion = sum.Descripcion
            mDsMonitorCocina.SuplementosComentarios.AddSuplementosComentariosRow(nuevoSum)
            sum.Delete()

        Next

        Dim drsPack As DataRow() = mDsMonitorCocina.LineasPack.Select(String.Format("IdLineaComanda = {0}", -idLineaIn))
        For i As Integer = 0 To drsPack.Length - 1
            Dim drPack As LineasPackRow = drsPack(i)
            Dim drNuevoPack As LineasPackRow = mDsMonitorCocina.LineasPack.NewLineasPackRow()
            drNuevoPack.IdLineaComanda = idLineaIn
            drNuevoPack.Linea = drPack.Linea
            drNuevoPack.Unidades = drPack.Unidades
            drNuevoPack.Descripcion = drPack.Descripcion
            drPack.Delete()
            mDsMonitorCocina.LineasPack.AddLineasPackRow(drNuevoPack)
        Next
        Dim drsSuplemetoPack As DataRow() = mDsMonitorCocina.SuplementosPack.Select(String.Format("IdLineaComanda = {0}", -idLineaIn))
        For i As Integer = 0 To drsSuplemetoPack.Length - 1
            Dim drSupPack As SuplementosPackRow = drsSuplemetoPack(i)
            Dim drNuevoSupPack As SuplementosPackRow = mDsMonitorCocina.SuplementosPack.NewSuplementosPackRow()
            drNuevoSupPack.IdLineaComanda = idLineaIn
            drNuevoSupPack.Linea = drSupPack.Linea
            ' Linea_Pack is copied so that the supplement stays linked to the same pack line.
            drNuevoSupPack.Linea_Pack = drSupPack.Linea_Pack
            drNuevoSupPack.Unidades = drSupPack.Unidades
            drNuevoSupPack.Descripcion = drSupPack.Descripcion

            mDsMonitorCocina.SuplementosPack.AddSuplementosPackRow(drNuevoSupPack)
            drSupPack.Delete()
        Next
        'Traspasos
        Dim drsTraspaso As DataRow() = mDsMonitorCocina.LineasTraspasos.Select(String.Format("IdLineaComanda = {0}", -idLineaIn))
        ' Transfer rows also carry over the comanda number, table reference, salon, movement type
        ' and description.
        For i As Integer = 0 To drsTraspaso.Length - 1
            Dim drTraspaso As LineasTraspasosRow = drsTraspaso(i)
            Dim newdrTraspaso As LineasTraspasosRow = mDsMonitorCocina.LineasTraspasos.NewLineasTraspasosRow()


            newdrTraspaso.IdLineaComanda = idLineaIn
            newdrTraspaso.Linea = drTraspaso.Linea
            newdrTraspaso.NumeroComandaCocina = drTraspaso.NumeroComandaCocina
            newdrTraspaso.NumReferenciaMesa = drTraspaso.NumReferenciaMesa
            newdrTraspaso.NumSalon = drTraspaso.NumSalon
            newdrTraspaso.TipoMovimiento = drTraspaso.TipoMovimiento
            newdrTraspaso.Descripcion = drTraspaso.Descripcion
            mDsMonitorCocina.LineasTraspasos.AddLineasTraspasosRow(newdrTraspaso)
            drTraspaso.Delete()


        Next

    End Sub

    ''' <summary>
    ''' Fills the level catalogue, the headers, the levels, the lines and then every subline table
    ''' from storage. It raises ComandaAnyadida for each header and refreshes the summary. Any
    ''' exception returns False without logging, and tables already filled keep their rows.
    ''' </summary>
    Public Function Cargar() As Boolean
        Try
            Dim zTableAdapterNivelesPlatos As New zTableAdapter()
            zTableAdapterNivelesPlatos.Fill(mDsMonitorCocina.NivelPlatos, "*", "NivelPlatos", "", "", False, True, "")
            zTableAdapterNivelesPlatos.Dispose()

            zTableAdapterNivelesPlatos.Fill(mDsMonitorCocina.CabeceraComanda, "*", "CabeceraComanda", "", "", False, True, "")
            zTableAdapterNivelesPlatos.Dispose()

            Dim zTableAdapter2 As New zTableAdapter()
            zTableAdapter2.Fill(mDsMonitorCocina.ComandaNiveles, "*", "ComandaNiveles", "", "", False, True, "")
            zTableAdapter2.Dispose()

            Dim zTableAdapter3 As New zTableAdapter()
            zTableAdapter3.Fill(mDsMonitorCocina.ComandasLineas, "*", "ComandasLineas", "", "", False, True, "")
            zTableAdapter3.Dispose()

            '***Cargando el resto de las tablas
            '****LineasComentarios
            Dim zTableAdapterLineasComentarios As New zTableAdapter()
            zTableAdapterLineasComentarios.Fill(mDsMonitorCocina.LineasComentarios, "*", "LineasComentarios", "", "", False, True, "")
            zTableAdapterLineasComentarios.Dispose()
            '****lineasfastfoods
            Dim zTableAdapterLineasFastFood As New zTableAdapter()
            zTableAdapterLineasFastFood.Fill(mDsMonitorCocina.LineasFastFood, "*", "LineasFastFood", "", "", False, True, "")
            zTableAdapterLineasFastFood.Dispose()
            '****lineasuplementos
            Dim zTableAdapterLineasSuplementos As New zTableAdapter()
            zTableAdapterLineasSuplementos.Fill(mDsMonitorCocina.LineasSuplementos, "*", "LineasSuplementos", "", "", False, True, "")
            zTableAdapterLineasSuplementos.Dispose()
            '****suplementoscomentario
            Dim zTableAdapterSuplementosComentarios As New zTableAdapter()
            zTableAdapterSuplementosComentarios.Fill(mDsMonitorCocina.SuplementosComentarios, "*", "SuplementosComentarios", "", "", False, True, "")
            zTableAdapterSuplementosComentarios.Dispose()
            '****Packs
            Dim zTableAdapterLineasPack As New zTableAdapter()
            zTableAdapterLineasPack.Fill(mDsMonitorCocina.LineasPack, "*", "LineasPack", "", "", False, True, "")
            zTableAdapterLineasPack.Dispose()
            '****suplementospack
            Dim zTableAdapterSuplementosPack As New zTableAdapter()
            zTableAdapterSuplementosPack.Fill(mDsMonitorCocina.SuplementosPack, "*", "SuplementosPack", "", "", False, True, "")
            zTableAdapterSuplementosPack.Dispose()
            '****LineasTraspasos
            Dim zTableAdapterLineasTraspasos As New zTableAdapter()
            zTableAdapterLineasTraspasos.Fill(mDsMonitorCocina.LineasTraspasos, "*", "LineasTraspasos", "", "", False, True, "")
            zTableAdapterLineasTraspasos.Dispose()


            ' The headers are raised in Num_Comanda order whatever sort option is set. Each event
            ' carries the same total count.
            Dim dra() As DataRow = mDtComandas.Select("", "Num_Comanda")
            Dim numComandas As Integer = dra.Length
            For Each row As CabeceraComandaRow In dra
                RaiseEvent ComandaAnyadida(row, numComandas)
            Next
            CargarResumenPlatos()

        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Reloads the level catalogue on every call. On the first call it builds a net.tcp WCF host
    ''' around a single ClsCocina that shares this dataset and configuration. It then applies the
    ''' configured summary setting and opens the host.
    ''' </summary>
    Public Sub IniciarMonitor()

        Dim zTableAdapterNivelesPlatos As New zTableAdapter()
        zTableAdapterNivelesPlatos.Fill(mDsMonitorCocina.NivelPlatos, "*", "NivelPlatos", "", "", False, True, "")
        zTableAdapterNivelesPlatos.Dispose()

        If mServei Is Nothing Then

            ' The one base address is also the address of the endpoint added below, through
            ' lUris(0).
            Dim lUris As New List(Of System.Uri)() From {New Uri("net.tcp://localhost:9013")}
            Dim mencabre As Integer = 0
            ' Handing ServiceHost an object instead of a type makes every incoming call use this
            ' single instance, so its events reach the handlers of this class.
            mComunicacionCocina = New ClsCocina(mDsMonitorCocina, mDrConfiguracion)
            mServei = New ServiceHost(mComunicacionCocina, lUris.ToArray())

            If mencabre <> 0 Then
                Dim smb As New System.ServiceModel.Description.ServiceMetadataBehavior()
                smb.HttpGetEnabled = True
                smb.HttpGetUrl = New System.Uri("http://localhost:6000/")
                mServei.Description.Behaviors.Add(smb)
            End If

            ' 67108864 bytes is 64 MiB. The same limit is used for arrays, message size and
            ' buffers, well above the WCF defaults, so large datasets can arrive in one message.
            Dim max As New Xml.XmlDictionaryReaderQuotas With {.MaxArrayLength = 67108864}


            ' TimeSpan(48, 0, 10) is 48 hours and 10 seconds. Connections may stay idle that long
            ' before being dropped, while opening and closing must finish within 10 seconds.
            Dim nettcp As New System.ServiceModel.NetTcpBinding With {
                .MaxReceivedMessageSize = 67108864,
                .MaxBufferSize = 67108864,
                .MaxBufferPoolSize = 67108864,
                .ReceiveTimeout = New TimeSpan(48, 0, 10),
                .OpenTimeout = New TimeSpan(0, 0, 10),
                .SendTimeout = New TimeSpan(48, 0, 10),
                .CloseTimeout = New TimeSpan(0, 0, 10),
                .ReaderQuotas = max}
            nettcp.Security.Mode = SecurityMode.None

            ' The contract is given by its full name as a string, so it must match the ICocina
            ' interface name exactly.
            mServei.AddServiceEndpoint("CapaDatosCocina.ICocina", nettcp, lUris(0))
        End If
        ' The summary is loaded through the property before Open, so it is ready before the first
        ' service call arrives.
        ResumenDePlatos = mDrConfiguracion.MostrarResumen
        mServei.Open()
        ' Mono's ServiceHost.Open leaves an ambient transaction on the calling thread; the monitor's
        ' later SQL on this thread is in none.
        System.Transactions.Transaction.Current = Nothing

    End Sub

    ''' <summary>
    ''' Returns one page of headers in the configured order. The array always holds Tamanyo slots,
    ''' and slots past the last comanda stay Nothing. For example, with 7 comandas, start 4 and size
    ''' 4: indfin = Min(7, 6) = 6, so slots 0 to 2 get rows 4 to 6 and slot 3 is Nothing. A start
    ''' beyond the end returns an all-Nothing array.
    ''' </summary>
    Public Function ComandasAMostrar(IndiceInicialVisible As Integer, Tamanyo As Integer) As DsMonitorCocina.CabeceraComandaRow()
        Dim drret(Tamanyo - 1) As DsMonitorCocina.CabeceraComandaRow
        Dim dra() As DsMonitorCocina.CabeceraComandaRow = mDtComandas.Select("", mColumnaOrdenacionComandas)
        Dim indfin As Integer = Math.Min(IndiceInicialVisible + Tamanyo - 1, dra.Length - 1)
        For i As Integer = IndiceInicialVisible To indfin
            drret(i - IndiceInicialVisible) = dra(i)
        Next
        Return drret
    End Function

    ''' <summary>
    ''' Does nothing for Nothing, deleted or detached rows. Otherwise it moves the comanda to the
    ''' history, deletes it with all its descendants, saves, notifies the screen and refreshes the
    ''' summary. Terminal, number and type are read before the delete because the fields of a
    ''' deleted row can no longer be read.
    ''' </summary>
    Public Sub BorrarComanda(drABorrar As CabeceraComandaRow, comprobarComandaPasada As Boolean)
        If drABorrar IsNot Nothing AndAlso drABorrar.RowState <> DataRowState.Deleted AndAlso drABorrar.RowState <> DataRowState.Detached Then
            mHistorico.PasarAlHistorico(mDsMonitorCocina, drABorrar)
            Dim term As Decimal = drABorrar.Terminal
            Dim numComanda As Decimal = drABorrar.Num_Comanda
            ' Checked only when comprobarComandaPasada is True, thanks to AndAlso. It is True when
            ' any positive-id line of this comanda is still below the Servida state.
            Dim notificarParcialmentePasada As Boolean = comprobarComandaPasada AndAlso mDsMonitorCocina.ComandasLineas.Select(String.Format("Num_Comanda = {0} AND Terminal = {1} AND EstadoLinea < {2} AND IdLinea > 0", drABorrar.Num_Comanda, drABorrar.Terminal, CInt(EstadoLinea.Servida))).Length > 0
            Dim tipoComandaBorrada As TipoComandaMostrada = CType(drABorrar.Tipo_Comanda, TipoComandaMostrada)
            BorrarDatarowEnCascada(drABorrar)
            Grabar()
            ' Select() without arguments skips deleted rows, so the count already excludes the
            ' comanda just removed.
            RaiseEvent ComandaBorrada(term, numComanda, mDtComandas.Select().Length, notificarParcialmentePasada, tipoComandaBorrada)
            CargarResumenPlatos()
        End If
    End Sub

    ''' <summary>
    ''' Deletes every descendant of a line through the dataset relations but keeps the line itself.
    ''' </summary>
    Public Sub BorrarSubLineas(drABorrar As ComandasLineasRow)
        If drABorrar IsNot Nothing AndAlso drABorrar.RowState <> DataRowState.Deleted AndAlso drABorrar.RowState <> DataRowState.Detached Then
            For Each relation As DataRelation In drABorrar.Table.ChildRelations
                For Each dr As DataRow In drABorrar.GetChildRows(relation)
                    BorrarDatarowEnCascada(dr)
                Next dr
            Next relation
        End If
    End Sub


    ''' <summary>
    ''' Builds the label of a comanda. With a reference above 0, type 0 gives "Tab 12", type 2 gives
    ''' "SDO 12" and any other type gives "Mesa 12". A reference of 0 or less always gives "Barra",
    ''' whatever the type.
    ''' </summary>
    Public Shared Function ObtenerCadenaIdDeLaComanda(mComandaMostrada As DsMonitorCocina.CabeceraComandaRow) As String
        If (mComandaMostrada.NumeroReferencia > 0) Then
            Dim pdes As String
            Select Case mComandaMostrada.Tipo_Comanda
                Case 0
                    pdes = "Tab"
                Case 2
                    pdes = "SDO"
                Case Else
                    pdes = "Mesa"
            End Select
            Return String.Format("{0} {1}", pdes, mComandaMostrada.NumeroReferencia)
        Else
            Return "Barra"
        End If
    End Function
    ''' <summary>
    ''' Depth-first: the children of each relation are deleted before the row itself. Every
    ''' descendant is marked Deleted one by one, so the deletion pass of Grabar sends each of them.
    ''' </summary>
    Private Sub BorrarDatarowEnCascada(drABorrar As DataRow)
        For Each relation As DataRelation In drABorrar.Table.ChildRelations
            For Each dr As DataRow In drABorrar.GetChildRows(relation)
                BorrarDatarowEnCascada(dr)
            Next dr
        Next relation
        drABorrar.Delete()
    End Sub

    ''' <summary>
    ''' Stops the host, detaches this class from the service and table events, saves what is pending
    ''' and disposes the shared dataset. Grabar uses the dataset directly, so clearing the table
    ''' fields before it does not stop the save.
    ''' </summary>
    Public Sub Finalizar()
        Try
            ' A closed or faulted host cannot be closed normally, so it is aborted instead.
            If mServei.State <> CommunicationState.Closed AndAlso mServei.State <> CommunicationState.Faulted Then
                ' The close finishes in the background. If EndClose throws, the callback aborts
                ' the host.
                mServei.BeginClose(Sub(asr As IAsyncResult)
                                       Try
                                           mServei.EndClose(asr)
                                       Catch
                                           mServei.Abort()
                                       End Try
                                   End Sub, Nothing)
            Else
                mServei.Abort()
            End If
        Catch commEx As CommunicationException
            mServei.Abort()
        Catch generalEx As Exception
            mServei.Abort()
        End Try
        ' Clearing these WithEvents fields detaches their handlers, so neither service events nor
        ' the RowChanged save run during the final Grabar.
        mComunicacionCocina = Nothing
        mDtComandas = Nothing
        mDtLineasComandas = Nothing
        Grabar()
        mDsMonitorCocina.Dispose()

    End Sub

    ''' <summary>
    ''' Refills the two summary tables from storage, but only while the summary is on. Any error is
    ''' ignored.
    ''' </summary>
    Private Sub CargarResumenPlatos()
        If mResumenDePlatos Then
            Try
                ' When the configuration counts only announced lines and does not ask for
                ' unannounced ones in the summary, the SoloCantadas views are used; otherwise the
                ' full views are used.
                If mDrConfiguracion.EstadoLineaCantada And Not mDrConfiguracion.MostrarNoCantadasEnResumen Then
                    Dim zTableAdapterVistaResumenPlatos As New zTableAdapter()
                    zTableAdapterVistaResumenPlatos.Fill(mDsMonitorCocina.VistaResumen, "*", "VistaResumenSoloCantadas", "", "", False, True, "")
                    Dim zTableAdapterVistaResumenPlatosDetalles As New zTableAdapter()
                    zTableAdapterVistaResumenPlatosDetalles.Fill(mDsMonitorCocina.VistaResumenPlatosDetalle, "*", "VistaResumenPlatosDetalleSoloCantadas", "", "", False, True, "")
                Else
                    Dim zTableAdapterVistaResumenPlatos As New zTableAdapter()
                    zTableAdapterVistaResumenPlatos.Fill(mDsMonitorCocina.VistaResumen, "*", "VistaResumen", "", "", False, True, "")
                    Dim zTableAdapterVistaResumenPlatosDetalles As New zTableAdapter()
                    zTableAdapterVistaResumenPlatosDetalles.Fill(mDsMonitorCocina.VistaResumenPlatosDetalle, "*", "VistaResumenPlatosDetalle", "", "", False, True, "")
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Finds a comanda's position in the same order that ComandasAMostrar uses, so a caller can
    ''' work out the page index from it. It returns -1 when the comanda is not present.
    ''' </summary>
    Public Function DameIndex(terminal As Decimal, numcomanda As Decimal) As Integer
        Dim dra() As DsMonitorCocina.CabeceraComandaRow = mDtComandas.Select("", mColumnaOrdenacionComandas)
        For i As Integer = 0 To dra.Length - 1
            If dra(i).Terminal = terminal And numcomanda = dra(i).Num_Comanda Then
                Return i
            End If
        Next
        Return -1
    End Function


    ''' <summary>
    ''' CargarResumenPlatos refills the summary with Fill, so Grabar runs first to store the change
    ''' the summary should show.
    ''' </summary>
    Private Sub mComunicacionCocina_ComandaAnyadida(drComanda As DsMonitorCocina.CabeceraComandaRow) Handles mComunicacionCocina.ComandaAnyadida
        Grabar()
        RaiseEvent ComandaAnyadida(drComanda, mDtComandas.Select().Length)
        RaiseEvent LanzarSonido(mDrConfiguracion.RutaSonidoNuevaComanda)

        CargarResumenPlatos()
    End Sub

    ''' <summary>
    ''' The same order as for a new comanda: save, notify with the reorder flag, play the sound,
    ''' refresh the summary.
    ''' </summary>
    Private Sub mComunicacionCocina_ComandaModificada(drComanda As DsMonitorCocina.CabeceraComandaRow) Handles mComunicacionCocina.ComandaModificada
        Grabar()
        RaiseEvent ComandaModificada(drComanda, mReordenarAlModificar)
        RaiseEvent LanzarSonido(mDrConfiguracion.RutaSonidoModificacionComanda)
        CargarResumenPlatos()
    End Sub

    ''' <summary>
    ''' The service passes the number before the terminal, while the lookup takes terminal first. An
    ''' unknown comanda gives Nothing, and BorrarComanda then does nothing. Passing False means
    ''' ComandaBorrada never reports a partly served comanda here.
    ''' </summary>
    Private Sub mComunicacionCocina_EliminarComanda(numComanda As Integer, numTerminal As Integer) Handles mComunicacionCocina.EliminarComanda
        Dim drComanda As DsMonitorCocina.CabeceraComandaRow = mDsMonitorCocina.CabeceraComanda.FindByTerminalNum_Comanda(numTerminal, numComanda)
        BorrarComanda(drComanda, False)

    End Sub

    ''' <summary>
    ''' A warning from the service only plays the configured warning sound.
    ''' </summary>
    Private Sub Avisos() Handles mComunicacionCocina.AvisoCocina
        RaiseEvent LanzarSonido(mDrConfiguracion.RutaSonidoAviso)
    End Sub

    ''' <summary>
    ''' Passes the changed line row from the service straight on to the screen.
    ''' </summary>
    Public Event EstadoLineaComandaModificadoExterno(drLinea As ComandasLineasRow)
    Public Sub mComunicacionCocina_ComandaLineaEstadoModificadoExterno(drLinea As ComandasLineasRow) Handles mComunicacionCocina.ComandaLineaEstadoModificadoExterno
        RaiseEvent EstadoLineaComandaModificadoExterno(drLinea)
    End Sub

    Dim mNumeroDeGrabaciones As Integer = 0
    ''' <summary>
    ''' Saves and refreshes the summary after an edit to a line, except in two cases. When
    ''' EstadoLinea changed, it skips if the old or new state is EmitidaTicket or the new state is
    ''' Impreso. When EstadoLinea is the same, it skips if MinutosDesdeAltaHastaPasado changed. Rows
    ''' with no original version always save. Only DataRowAction.Change is handled, so adds, deletes
    ''' and commits pass without a save.
    ''' </summary>
    Private Sub mDtLineasComandas_RowChanged(sender As Object, e As DataRowChangeEventArgs) Handles mDtLineasComandas.RowChanged
        If e.Action = DataRowAction.Change Then
            If e.Row.HasVersion(DataRowVersion.Original) Then
                If CType(e.Row("EstadoLinea", DataRowVersion.Original), Short) <> CType(e.Row("EstadoLinea", DataRowVersion.Current), Short) Then
                    If CType(e.Row("EstadoLinea", DataRowVersion.Original), Short) = EstadoLinea.EmitidaTicket Or
                        CType(e.Row("EstadoLinea", DataRowVersion.Current), Short) = EstadoLinea.EmitidaTicket Or
                        CType(e.Row("EstadoLinea", DataRowVersion.Current), Short) = EstadoLinea.Impreso Then
                        Return
                    End If
                Else
                    If CInt(e.Row("MinutosDesdeAltaHastaPasado", DataRowVersion.Original)) <> CInt(e.Row("MinutosDesdeAltaHastaPasado", DataRowVersion.Current)) Then
                        Return
                    End If

                End If
            End If
            mNumeroDeGrabaciones += 1
            Grabar()
            CargarResumenPlatos()
        End If
    End Sub

    ''' <summary>
    ''' Builds the outgoing DsEmisionCocina for the given lines: one header, one level row per
    ''' distinct level, one row per line, then subline and sub-subline rows from the child tables.
    ''' An empty drs returns an empty dataset with no header. Otherwise dsMonitor is disposed before
    ''' returning, so the caller must not use it afterwards.
    ''' </summary>
    Public Shared Function GenerarDatasetEnvio(dsMonitor As DsMonitorCocina, drcab As DsMonitorCocina.CabeceraComandaRow, drs() As DsMonitorCocina.ComandasLineasRow, idMonitorParaTPV As String) As DsEmisionCocina
        Dim dsSalida As New DsEmisionCocina()
        If drs.Length < 1 Then Return dsSalida
        Dim drCabeceraSalida As DsEmisionCocina.CabeceraRow = dsSalida.Cabecera.AddCabeceraRow(idMonitorParaTPV, drcab.Num_Comanda, drcab.Terminal, drcab.Salon_Barra,
                                                                   drcab.NumeroReferencia, drcab.NombreSalon, drcab.NombreEmpleadoApertura,
                                                                                               drcab.Comensales, CInt(drcab.Tipo_Comanda), drcab.HoraAlta, drcab.SuTurno, drcab.HoraModificacion, DateTime.Now)
        For Each dr As ComandasLineasRow In drs
            ' Levels are keyed by emitter, comanda number and level, so only the first line of
            ' each level creates the level row.
            Dim drNivelSalida As DsEmisionCocina.NivelesRow = dsSalida.Niveles.FindByIdEmisorNumComandaNivel(idMonitorParaTPV, drCabeceraSalida.Num_Comanda, dr.Nivel)
            If drNivelSalida Is Nothing Then
                Dim nom As String
                Dim nivelP As DsMonitorCocina.NivelPlatosRow = dsMonitor.NivelPlatos.FindByCodigo(dr.Nivel)
                If nivelP Is Nothing OrElse String.IsNullOrEmpty(nivelP.Descripcion) Then
                    ' A level without a description gets a generated name. For example, level 3
                    ' gives "NIVEL 3 ", with a trailing space.
                    nom = String.Format("NIVEL {0:0} ", dr.Nivel)
                Else
                    nom = nivelP.Descripcion
                End If
                drNivelSalida = dsSalida.Niveles.AddNivelesRow(idMonitorParaTPV, drCabeceraSalida.Num_Comanda, CInt(dr.Nivel), nom, 0)
            End If
            Dim drLineaSalida As DsEmisionCocina.LineasRow = dsSalida.Lineas.AddLineasRow(idMonitorParaTPV, dr.IdLinea, drNivelSalida.Nivel, dr.Unidades, dr.Descripcion, dr.HoraAlta, dr.MinutosDesdeAltaHastaPasado, CInt(dr.EstadoLinea))
            For Each relation As DataRelation In dsMonitor.ComandasLineas.ChildRelations
                ' Only child tables that have a Unidades column become sublines. Their own
                ' children are read as Unidades and Descripcion without this check, so every
                ' grandchild table must have both columns.
                If relation.ChildTable.Columns.Contains("Unidades") Then
                    For Each drSub As DataRow In dr.GetChildRows(relation, DataRowVersion.Current)
                        Dim drSubLineaSalida As DsEmisionCocina.SubLineasRow = dsSalida.SubLineas.AddSubLineasRow(
                                drLineaSalida, CDec(drSub("Unidades")), CStr(drSub("Descripcion")))
                        For Each relation2 As DataRelation In drSub.Table.ChildRelations
                            For Each drsubsub As DataRow In drSub.GetChildRows(relation2, DataRowVersion.Current)
                                dsSalida.SubSubLineas.AddSubSubLineasRow(
                                drSubLineaSalida, CDec(drsubsub("Unidades")), CStr(drsubsub("Descripcion")))
                            Next
                        Next

                    Next
                End If
            Next

        Next
        dsMonitor.Dispose()
        Return dsSalida
    End Function


    ''' <summary>
    ''' Saves, copies the dataset and accepts changes on the copy, so all its rows count as
    ''' unchanged. It then selects this comanda's lines that are in a state from Servida up to but
    ''' not including EmitidaTicket and not yet printed. The copy is what GenerarDatasetEnvio
    ''' disposes, so the shared dataset stays usable.
    ''' </summary>
    Public Function GenerarDatasetEnvioPlatosPasados(drcab As DsMonitorCocina.CabeceraComandaRow) As DsEmisionCocina
        Dim dsSalidaEmisionCocina As New DsEmisionCocina()
        Grabar()
        Dim dsMonitor = CType(mDsMonitorCocina.Copy, DsMonitorCocina)
        dsMonitor.AcceptChanges()
        Dim drsLineasPasadas As ComandasLineasRow() = dsMonitor.ComandasLineas.Select(String.Format("EstadoLinea >= {0} And EstadoLinea < {1} And Num_Comanda = {2} AND Terminal = {3} and NumImpresion=0", CShort(EstadoLinea.Servida), CShort(EstadoLinea.EmitidaTicket), drcab.Num_Comanda, drcab.Terminal))
        Return GenerarDatasetEnvio(dsMonitor, drcab, drsLineasPasadas, mIdMonitorParaTPV)
    End Function

    ''' <summary>
    ''' Uses the same filter as GenerarDatasetEnvioPlatosPasados and sets NumImpresion to 1, so
    ''' those lines are not sent again. Only lines that are exactly Servida become Impreso; other
    ''' states in the range stay as they are.
    ''' </summary>
    Public Sub MarcarPasadoAImprimido(drcab As DsMonitorCocina.CabeceraComandaRow)

        Dim drsLineasPasadas As DataRow() = mDsMonitorCocina.ComandasLineas.Select(String.Format("EstadoLinea >= {0} And EstadoLinea < {1} And Num_Comanda = {2} AND Terminal = {3} and NumImpresion=0", CShort(EstadoLinea.Servida), CShort(EstadoLinea.EmitidaTicket), drcab.Num_Comanda, drcab.Terminal))
        For Each dr As ComandasLineasRow In drsLineasPasadas
            dr.NumImpresion = 1
            If dr.EstadoLinea = EstadoLinea.Servida Then
                dr.EstadoLinea = EstadoLinea.Impreso
            End If
        Next
        ' The RowChanged handler skips the save when a line becomes Impreso, so this final Grabar
        ' is what stores that change.
        Grabar()

    End Sub
    ''' <summary>
    ''' Sets every line of the comanda in a state from Servida up to but not including Avisada to
    ''' Avisada and clears NumImpresion. Nothing is saved here directly; each assignment goes
    ''' through the RowChanged handler, which saves unless one of its skip rules applies.
    ''' </summary>
    Public Sub MarcarPasadoAAvisado(drcab As DsMonitorCocina.CabeceraComandaRow)
        Dim drsLineasPasadas As DataRow() = mDsMonitorCocina.ComandasLineas.Select(String.Format("EstadoLinea >= {0} And EstadoLinea < {1} And Num_Comanda = {2} AND Terminal = {3}", CShort(EstadoLinea.Servida), CShort(EstadoLinea.Avisada), drcab.Num_Comanda, drcab.Terminal))
        For Each dr As ComandasLineasRow In drsLineasPasadas
            dr.NumImpresion = 0
            dr.EstadoLinea = EstadoLinea.Avisada
        Next
    End Sub

    ''' <summary>
    ''' Does anything only when printers per salon are configured and the control shows a comanda.
    ''' If the salon has a printer, it may ask for confirmation, sends the served lines and, unless
    ''' warnings go out on dish output, marks them printed. In EnSalidaDePlatos mode it marks the
    ''' lines as warned and sends a TPV message, even when no printer was found.
    ''' </summary>
    Public Sub SalidaPlatosComanda(c As CtrlComandaCocina, EmisorAvisosFormMonitor As ClienteRestAPIAdapter, PedirConfirmacion As Boolean)
        If ClsGestorImpresorasXSalon.DameInstancia().HayImpresorasXSalonConfiguradas AndAlso c IsNot Nothing AndAlso Not c.SinDatos Then
            Dim impresoraXSalon As IAvisosDeCocina
            Dim idSalon As Decimal

            If c.ComandaMostrada.Tipo_Comanda = BrabeRo.MonitorCocina.TipoComanda.ServicioDomicilio Then
                'SI ES MODALIDAD SERVICIO A DOMICILIO SIEMPRE ENVIO LA COMANDA A LA IMPRESORA DE LA COCINA DEFASULT
                idSalon = 99
            Else
                idSalon = c.ComandaMostrada.Salon_Barra
            End If

            impresoraXSalon = ClsGestorImpresorasXSalon.DameInstancia().ImpresoraDelSalon(idSalon)


            If impresoraXSalon IsNot Nothing Then


                If PedirConfirmacion Then
                    ' Uses the same filter that GenerarDatasetEnvioPlatosPasados applies, so the
                    ' question only appears when there are lines to send.
                    Dim comandasParciales As DataRow() = mDsMonitorCocina.ComandasLineas.Select(String.Format("EstadoLinea >= {0} And EstadoLinea < {1} And Num_Comanda = {2} AND Terminal = {3} and NumImpresion=0", CShort(EstadoLinea.Servida), CShort(EstadoLinea.EmitidaTicket), c.ComandaMostrada.Num_Comanda, c.ComandaMostrada.Terminal))
                    Dim existenComandasParciales As Boolean = (comandasParciales.Length > 0)

                    If existenComandasParciales Then
                        ' Any answer other than Yes leaves the method, so nothing is printed and
                        ' no TPV message is sent.
                        Dim DR As DialogResult = zInterCU.MessageBoxQuestion("¿Quiere hacer la salida de platos antes de borrar esta comanda?", MessageBoxDefaultButton.Button1, CType(1, zMsgBox.EstiloBasico), 0, False)
                        If DR <> DialogResult.Yes Then
                            Exit Sub
                        End If
                    End If
                End If

                ' When no line qualifies, an empty DsEmisionCocina is sent.
                impresoraXSalon.Emitir(GenerarDatasetEnvioPlatosPasados(c.ComandaMostrada))
                ' In EnSalidaDePlatos mode the lines are not marked printed here;
                ' MarcarPasadoAAvisado below moves them to Avisada instead.
                If mTipoAvisostpv <> EnumAvisosTPV.EnSalidaDePlatos Then

                    MarcarPasadoAImprimido(c.ComandaMostrada)
                    c.AplicarScroll(Nothing)
                End If

            End If
            If mTipoAvisostpv = EnumAvisosTPV.EnSalidaDePlatos Then
                Dim strComanda = ObtenerCadenaIdDeLaComanda(c.ComandaMostrada)

                MarcarPasadoAAvisado(c.ComandaMostrada)
                c.AplicarScroll(Nothing)
                ' The message reads, for example, "Mesa 12 -> Salida de platos". The employee code
                ' is that of the employee who opened the comanda or of the last sender, depending
                ' on MostrarEmpleadoApertura.
                EmisorAvisosFormMonitor.EmitirMensajeSimple(c.ComandaMostrada, strComanda & " -> Salida de platos", Convert.ToInt32(If(Me.mDrConfiguracion.MostrarEmpleadoApertura, c.ComandaMostrada.CodEmpleadoApertura, c.ComandaMostrada.CodEmpleadoUltimoEnvio)))


            End If

        End If
    End Sub


End Class
