' Keeps the kitchen monitor's in-memory DsMonitorCocina in step with what arrives through ICocina.
' ActualizarComanda turns each DsCocina send into order headers and versioned order lines.
' TraspasarLineas moves lines between orders, the Aviso methods store notices, and DameComandas
' and DameEstadoComanda return DsEmisionCocina snapshots. Every method reads and writes the one
' DataSet held in mDsMonitor. After a change, an event is raised with the affected header. The
' query methods work on an accepted copy and leave the live rows as they are.
Imports System.ServiceModel
Imports CapaUtil

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single,
                 ConcurrencyMode:=ConcurrencyMode.Single,
                 IncludeExceptionDetailInFaults:=True)>
Partial Public Class ClsCocina
    Implements ICocina

    ''' <summary>
    ''' One instance serves every client and calls run one at a time, so all of them read
    ''' and write this one DataSet.
    ''' </summary>
    Private ReadOnly mDsMonitor As DsMonitorCocina
    ''' <summary>
    ''' Read from the configuration byte, where 0 is Tachar, 1 is Intermitente and 2 is
    ''' CambioDirecto. It picks how a change send rewrites the newest stored version of a line. A
    ''' change whose trimmed description differs is handled as Tachar whatever this holds.
    ''' </summary>
    Private ReadOnly mComportamientoCambios As enumComportamientoCambio
    ''' <summary>
    ''' When False, BorrarComanda raises nothing.
    ''' </summary>
    Private ReadOnly mBorrarMesasFacturadas As Boolean
    ''' <summary>
    ''' Maximum length of LineasTraspasos.Descripcion, read once from the schema so that every
    ''' transfer note can be fitted to the column before it is added.
    ''' </summary>
    Private ReadOnly mMaxLenghtDescripcionTraspaso As Integer
    Private ReadOnly mActualizarEmpledaoEnComanda As Integer
    ''' <summary>
    ''' Emitter name written into every outgoing DsEmisionCocina row. It falls back to "Monitor de
    ''' Cocina" when the configured name is empty.
    ''' </summary>
    Private ReadOnly mIdMonitorParaTPV As String


    ''' <summary>
    ''' The DataSet passed in is kept by reference and becomes the shared state, so changes made
    ''' here are seen by anything else holding ds.
    ''' </summary>
    Public Sub New(ds As DsMonitorCocina, drConfiguracion As DsConfigCocina.ConfiguracionMonitorRow)
        mDsMonitor = ds
        ' CType maps the configured number straight onto the enum. A number outside 0 to 2 matches
        ' no Case in the change handlers, so a change with an unchanged description is then
        ' ignored.
        mComportamientoCambios = CType(drConfiguracion.ComportamientoCambios, enumComportamientoCambio)
        mBorrarMesasFacturadas = drConfiguracion.BorrarMesasFacturadas
        mMaxLenghtDescripcionTraspaso = mDsMonitor.LineasTraspasos.DescripcionColumn.MaxLength

        mIdMonitorParaTPV = If(drConfiguracion.NombreParaTPV.Length = 0, "Monitor de Cocina", drConfiguracion.NombreParaTPV)
    End Sub
    ''' <summary>
    ''' Removal only notifies listeners through EliminarComanda and touches no row. The function has
    ''' no Return, so the caller gets 0 on both paths.
    ''' </summary>
    Public Function BorrarComanda(numComanda As Integer, numTerminal As Integer) As Integer Implements ICocina.BorrarComanda
        If mBorrarMesasFacturadas Then
            RaiseEvent EliminarComanda(numComanda, numTerminal)
        End If
    End Function

    ''' <summary>
    ''' Each event is raised after the shared DataSet has already been changed. The header events
    ''' carry the header that was added or changed. AvisoCocina carries nothing and follows notices
    ''' that are not tied to a live order.
    ''' </summary>
    Public Event EliminarComanda(numComanda As Integer, numTerminal As Integer)
    Public Event ComandaModificada(drComanda As DsMonitorCocina.CabeceraComandaRow)
    Public Event ComandaAnyadida(drComanda As DsMonitorCocina.CabeceraComandaRow)
    Public Event ComandaLineaEstadoModificadoExterno(drLinea As DsMonitorCocina.ComandasLineasRow)
    Public Event AvisoCocina()

    ''' <summary>
    ''' Applies one kitchen send for printer NumImpresora. It returns -1 when no header targets that
    ''' printer, when the first header is a complaint, or when a new order arrives without a Normal
    ''' header. Otherwise it creates or updates the order header, replays each line by send type,
    ''' raises ComandaAnyadida or ComandaModificada, and returns 1.
    ''' </summary>
    Public Function ActualizarComanda(datos As DsCocina, NumImpresora As Integer) As Integer Implements ICocina.ActualizarComanda
        Dim drs As DsCocina.Cocina_CabeceraRow() = datos.Cocina_Cabecera.Select($"Impresora = '{NumImpresora}'")
        If drs.Length < 1 Then
            Return -1
        End If
        ' This first header alone decides whether the send is a complaint and which order
        ' (Terminal, Num_Comanda_Cocina) is looked up.
        Dim dr As DsCocina.Cocina_CabeceraRow = drs(0)
        Dim drComanda As DsMonitorCocina.CabeceraComandaRow

        If Convert.ToInt32(dr.Tipo_Envio) = zClsImpresion.TiposEnvioCocina.Reclamacion Then
            ' A complaint only stores notices, one per line of this header selected by its Id. No
            ' order line is changed.
            AvisoConComandaActiva(datos.Cocina_Lineas.Select($"Id = {dr.Id}"), Convert.ToInt32(dr.Tipo), Convert.ToInt32(dr.Terminal), Convert.ToInt32(dr.Num_Comanda_Cocina), Convert.ToInt32(dr.Empleado_Envio), dr.Nombre_Empleado_Envio, Convert.ToInt32(dr.Numero_Referencia), Convert.ToInt32(dr.Salon_Barra), dr.Nombre_Salon)
            Return -1
        End If

        Dim EsComandaAnyadida = False

        ' Orders are keyed by terminal plus kitchen order number, so the same number sent from two
        ' terminals gives two separate orders.
        drComanda = mDsMonitor.CabeceraComanda.FindByTerminalNum_Comanda(dr.Terminal, dr.Num_Comanda_Cocina)

        If drComanda Is Nothing Then
            ' For an order the monitor does not hold yet, drs is narrowed to Normal headers. The
            ' replay loop below walks this narrower list, so change or cancellation headers for
            ' that order are dropped.
            drs = datos.Cocina_Cabecera.Select($"Impresora = '{NumImpresora}' and Tipo_Envio = {CInt(zClsImpresion.TiposEnvioCocina.Normal)}")
            If drs.Length < 1 Then
                Return -1
            End If
            dr = drs(0)

            EsComandaAnyadida = True
            drComanda = AnyadirCabecera(dr)
        Else
            ' The modification stamp is refreshed on every send, even when none of the fields
            ' below differ.
            drComanda.HoraModificacion = DameFechaConSegundos()
            ' Any conversion failure in the field copies below is swallowed. The header is then
            ' left partly updated, while the lines are still applied.
            Try
                If drComanda.SuTurno <> Convert.ToInt16(dr.SuTurno) Then
                    drComanda.SuTurno = Convert.ToInt16(dr.SuTurno)
                End If
                ' Type and display name are rewritten only when the salon code changes. A send
                ' with the same salon but a new Tipo keeps the old name.
                If drComanda.Salon_Barra <> dr.Salon_Barra Then
                    drComanda.Salon_Barra = dr.Salon_Barra
                    drComanda.Tipo_Comanda = Convert.ToByte(dr.Tipo)
                    Select Case dr.Tipo
                        Case 0
                            drComanda.NombreSalon = "BARRA"

                            ' For bar orders, a numeric Nota_Cabecera2 is stored as IdVending.
                            ' Non-numeric text leaves the previous value in place.
                            If Not String.IsNullOrEmpty(dr.Nota_Cabecera2) Then
                                Dim IntAux As Integer = 0
                                If Integer.TryParse(dr.Nota_Cabecera2, IntAux) Then
                                    drComanda.IdVending = IntAux
                                End If
                            End If
                        Case 1
                            drComanda.NombreSalon = dr.Nombre_Salon
                        Case 2
                            drComanda.NombreSalon = "COMANDA SDO"
                        Case Else
                            drComanda.NombreSalon = ""
                    End Select
                End If

                drComanda.CodEmpleadoUltimoEnvio = dr.Empleado_Envio
                drComanda.NombreEmpleadoUltimoEnvio = dr.Nombre_Empleado_Envio
            Catch ex As Exception
            End Try

        End If

        ' Every header kept in drs is replayed with its own send type, so one call can mix normal,
        ' change and cancellation entries for the order.
        For Each drCabecera As DsCocina.Cocina_CabeceraRow In drs
            Dim TipoEnvio As zClsImpresion.TiposEnvioCocina = CType(Convert.ToInt32(drCabecera.Tipo_Envio), zClsImpresion.TiposEnvioCocina)

            ' Lines are joined to their header by Id. Menu rows with the same Id, Linea_Cocina and
            ' Nivel mark the line as a menu, and those menu rows are then applied instead of the
            ' line.
            For Each drl As DsCocina.Cocina_LineasRow In datos.Cocina_Lineas.Select($"Id = {drCabecera.Id}")
                Dim filtro = $"Id = {drl.Id} AND Linea_Cocina = {drl.Linea} AND Nivel = {drl.Nivel}"
                If TipoEnvio = zClsImpresion.TiposEnvioCocina.Cambio Then
                    filtro &= " AND Linea < 0"
                End If
                Dim drsmenu As DsCocina.Cocina_MenuRow() = datos.Cocina_Menu.Select(filtro)
                If drsmenu.Length < 1 Then
                    If Not (TipoEnvio = zClsImpresion.TiposEnvioCocina.Cambio And drl.Linea > 0) Then
                        ActualizarLineaComanda(drComanda.Terminal, drComanda.Num_Comanda, drl, TipoEnvio, datos)
                    End If

                Else
                    ' Each menu row is applied on its own; the enclosing line is not applied
                    ' itself.
                    For Each drm In drsmenu
                        ActualizarLineasMenu(drComanda.Terminal, drComanda.Num_Comanda, drm, TipoEnvio, datos)
                    Next
                End If
            Next

        Next

        ' ComandaAnyadida follows a header created in this call and ComandaModificada follows any
        ' other. Both fire even when no line was changed.
        If EsComandaAnyadida Then
            RaiseEvent ComandaAnyadida(drComanda)
        Else
            RaiseEvent ComandaModificada(drComanda)
        End If

        Return 1
    End Function

    ''' <summary>
    ''' Applies one plain line to the stored lines of an order. A stored line is identified by
    ''' Terminal, Num_Comanda, Linea and LineaMenu (0 for plain lines) and can have several
    ''' versions, with the highest NumCambio being the newest. A row with negative IdLinea is a
    ''' substitute, linked from its positive row through IdLineaSubstituta.
    ''' </summary>
    Private Sub ActualizarLineaComanda(Terminal As Decimal, NumComanda As Decimal, drActualizacion As DsCocina.Cocina_LineasRow, TipoEnvio As zClsImpresion.TiposEnvioCocina, Datos As DsCocina)
        Select Case TipoEnvio
            Case zClsImpresion.TiposEnvioCocina.Anulacion
                ' Only the newest version with IdLinea >= 0 is touched, because the loop exits
                ' after one row. When no such row exists the cancellation, including a unit
                ' change, has no effect.
                For Each dr As DsMonitorCocina.ComandasLineasRow In mDsMonitor.ComandasLineas.Select(String.Format("Terminal ={0} AND Num_Comanda ={1} AND Linea = {2} AND LineaMenu = {3} AND idLinea >= 0", Terminal, NumComanda, drActualizacion.Linea, 0), "NumCambio DESC")
                    ' A cancellation that only lowers units is handed to the Cambio branch instead
                    ' of striking the line.
                    If drActualizacion.EsCambioDeUnidades Then
                        'Devolver
                        ActualizarLineaComanda(Terminal, NumComanda, drActualizacion, zClsImpresion.TiposEnvioCocina.Cambio, Datos)
                        Return
                    End If
                    dr.EstadoLinea = CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Anulada
                    ' Example: a line added at 12:00:10 and cancelled at 12:07:50 spans 7.67
                    ' minutes, stored as 7 after Math.Floor.
                    Dim Ts As TimeSpan = Date.Now.Subtract(dr.HoraAlta)
                    dr.MinutosDesdeAltaHastaPasado = Math.Floor(Ts.TotalMinutes)
                    ' Cancelling the version also deletes its substitute row with all sub-rows.
                    ' The link is cleared first, so the struck version points at nothing.
                    If dr.IdLineaSubstituta <> 0 Then
                        Dim drAuxiliar As DsMonitorCocina.ComandasLineasRow = mDsMonitor.ComandasLineas.FindByIdLinea(dr.IdLineaSubstituta)
                        dr.IdLineaSubstituta = 0
                        dr.EstadoLinea = CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Anulada
                        If drAuxiliar IsNot Nothing Then
                            BorrarDatarowEnCascada(drAuxiliar)
                        End If
                    End If
                    Exit For
                Next

            Case zClsImpresion.TiposEnvioCocina.Cambio
                ' IdLinea > 0 skips substitute rows, so the change is matched only against real
                ' versions, newest first.
                Dim drsLinea As DataRow() = mDsMonitor.ComandasLineas.Select(String.Format("Terminal ={0} AND Num_Comanda ={1} AND Linea = {2} AND LineaMenu = {3} AND IdLinea > 0", Terminal, NumComanda, Math.Abs(drActualizacion.Linea), 0), "NumCambio DESC")
                ' A change for a line the monitor never stored is added as a fresh version 0,
                ' together with its level row and sub-rows.
                If drsLinea.Length < 1 Then
                    Dim drNueva As DsMonitorCocina.ComandasLineasRow = CrearLineaMonitorCocina(Terminal, NumComanda, drActualizacion)
                    mDsMonitor.ComandasLineas.AddComandasLineasRow(drNueva)
                    If mDsMonitor.ComandaNiveles.FindByTerminalNumComandaNivel(Terminal, NumComanda, drNueva.Nivel) Is Nothing Then
                        mDsMonitor.ComandaNiveles.AddComandaNivelesRow(Terminal, NumComanda, mDsMonitor.NivelPlatos.FindByCodigo(drNueva.Nivel))
                    End If
                    AnyadirSublineas(drActualizacion.Id, drActualizacion.Linea, drNueva.IdLinea, Datos)
                    Return
                End If
                For Each dr As DsMonitorCocina.ComandasLineasRow In drsLinea
                    Dim drNuevaLinea As DsMonitorCocina.ComandasLineasRow
                    Dim NuevoComportamiento As enumComportamientoCambio = mComportamientoCambios
                    ' A different trimmed description forces Tachar, so the old version is kept,
                    ' marked Anulada, next to the new one.
                    If dr.Descripcion.Trim() <> drActualizacion.Descripcion.Trim() Then
                        NuevoComportamiento = enumComportamientoCambio.Tachar
                    End If
                    Select Case NuevoComportamiento

                        Case enumComportamientoCambio.CambioDirecto
                            ' Replaces the newest version in place. The new row keeps the old
                            ' IdLinea and NumCambio, and the old row and its sub-rows are deleted
                            ' before the add so that the key is free again.
                            drNuevaLinea = CrearLineaCambioMonitorCocina(Terminal, NumComanda, drActualizacion, 0, dr.NumCambio)
                            drNuevaLinea.IdLinea = dr.IdLinea
                            Dim CodigoEstado As Byte = dr.Nivel
                            BorrarSubLineasEnCascada(dr)
                            dr.Delete()
                            mDsMonitor.ComandasLineas.AddComandasLineasRow(drNuevaLinea)
                            AnyadirSublineas(drActualizacion.Id, drActualizacion.Linea, drNuevaLinea.IdLinea, Datos)
                            ' When the level moves, the new level gets its ComandaNiveles row. The
                            ' old level row is dropped once no current line of the order remains
                            ' on it. Select skips deleted rows, so the removed version is not
                            ' counted.
                            If CodigoEstado <> drNuevaLinea.Nivel Then
                                'Comprobar si se cambia el ultimo elemento de esta linea
                                If mDsMonitor.ComandaNiveles.FindByTerminalNumComandaNivel(Terminal, NumComanda, drNuevaLinea.Nivel) Is Nothing Then
                                    mDsMonitor.ComandaNiveles.AddComandaNivelesRow(Terminal, NumComanda, mDsMonitor.NivelPlatos.FindByCodigo(drNuevaLinea.Nivel))
                                End If
                                Dim drs As DsMonitorCocina.ComandasLineasRow() = mDsMonitor.ComandasLineas.Select($"Terminal ={Terminal} AND Num_Comanda ={NumComanda} AND Nivel = {CodigoEstado}")
                                If drs.Length < 1 Then
                                    Dim drNout As DsMonitorCocina.ComandaNivelesRow = CType(mDsMonitor.ComandaNiveles.FindByTerminalNumComandaNivel(Terminal, NumComanda, CodigoEstado), DsMonitorCocina.ComandaNivelesRow)
                                    If drNout IsNot Nothing Then
                                        drNout.Delete()
                                    End If
                                End If
                            End If
                        Case enumComportamientoCambio.Intermitente
                            'Se borran las subactualizaciones de suplementos, packs, comentarios y se eliminan
                            Dim drImpaciente As DsMonitorCocina.ComandasLineasRow = CType(mDsMonitor.ComandasLineas.FindByIdLinea(-dr.IdLinea), DsMonitorCocina.ComandasLineasRow)
                            If drImpaciente IsNot Nothing Then
                                BorrarDatarowEnCascada(drImpaciente)
                            End If
                            drNuevaLinea = CrearLineaCambioMonitorCocina(Terminal, NumComanda, drActualizacion, -dr.IdLinea, dr.NumCambio + 1)
                            ' The substitute takes the level of the version it stands for, so no
                            ' ComandaNiveles row is needed here.
                            drNuevaLinea.Nivel = dr.Nivel
                            mDsMonitor.ComandasLineas.AddComandasLineasRow(drNuevaLinea)
                            dr.IdLineaSubstituta = -dr.IdLinea
                            AnyadirSublineas(drActualizacion.Id, drActualizacion.Linea, drNuevaLinea.IdLinea, Datos)
                        Case enumComportamientoCambio.Tachar
                            ' The newest version stays, marked Anulada, and a new version
                            ' NumCambio + 1 is added. The old level row is kept because the struck
                            ' version still sits on it.
                            dr.EstadoLinea = CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Anulada
                            drNuevaLinea = CrearLineaCambioMonitorCocina(Terminal, NumComanda, drActualizacion, 0, dr.NumCambio + 1)
                            ' Nav is the level sent now. When it differs from the stored level,
                            ' the new version moves to it and its ComandaNiveles row is created if
                            ' missing.
                            Dim Nav As Byte = Convert.ToByte(drActualizacion.Nivel)
                            If Nav <> dr.Nivel Then
                                drNuevaLinea.Nivel = Nav
                            End If

                            mDsMonitor.ComandasLineas.AddComandasLineasRow(drNuevaLinea)
                            AnyadirSublineas(drActualizacion.Id, drActualizacion.Linea, drNuevaLinea.IdLinea, Datos)
                            If Nav <> dr.Nivel Then
                                If mDsMonitor.ComandaNiveles.FindByTerminalNumComandaNivel(Terminal, NumComanda, Nav) Is Nothing Then
                                    mDsMonitor.ComandaNiveles.AddComandaNivelesRow(Terminal, NumComanda, mDsMonitor.NivelPlatos.FindByCodigo(Nav))
                                End If
                            End If
                    End Select
                    ' Only the newest version is processed; older versions stay as they are.
                    Exit For
                Next

            Case zClsImpresion.TiposEnvioCocina.Normal
                If drActualizacion.EsCambioDeUnidades Then
                    ' Necesitamos registrar un cambio con el que quede el estado anterior
                    ActualizarLineaComanda(Terminal, NumComanda, drActualizacion, zClsImpresion.TiposEnvioCocina.Cambio, Datos)
                    Return
                End If

                Dim dnew As DsMonitorCocina.ComandasLineasRow = CrearLineaMonitorCocina(Terminal, NumComanda, drActualizacion)
                ' A ConstraintException on the add means stored rows already hold the same key
                ' values. The handler below then treats the send as a resend or as a new version.
                Try
                    mDsMonitor.ComandasLineas.AddComandasLineasRow(dnew)
                    AnyadirSublineas(drActualizacion.Id, drActualizacion.Linea, dnew.IdLinea, Datos)
                    If mDsMonitor.ComandaNiveles.FindByTerminalNumComandaNivel(Terminal, NumComanda, dnew.Nivel) Is Nothing Then
                        mDsMonitor.ComandaNiveles.AddComandaNivelesRow(Terminal, NumComanda, mDsMonitor.NivelPlatos.FindByCodigo(dnew.Nivel))
                    End If

                Catch ex As ConstraintException
                    'Dejar sin efecto la linea actualizada
                    Dim Dr As DsMonitorCocina.ComandasLineasRow = CType(mDsMonitor.ComandasLineas.Select(String.Format("Terminal ={0} AND Num_Comanda ={1} AND Linea = {2} AND LineaMenu = {3} AND IdLinea >0", Terminal, NumComanda, Math.Abs(drActualizacion.Linea), 0), "NumCambio DESC")(0), DsMonitorCocina.ComandasLineasRow)
                    ' A resend is ignored when the newest version is not cancelled and has the
                    ' same description.
                    If Dr.EstadoLinea <> CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Anulada AndAlso Dr.Descripcion = dnew.Descripcion Then
                        Exit Sub
                    End If
                    'Eliminar linea Cruz
                    If Dr.IdLineaSubstituta <> 0 Then
                        ' Substitutes carry the negated id of their line, so the current
                        ' substitute is looked up by -Dr.IdLinea and deleted with its sub-rows.
                        Dim drAuxiliar As DsMonitorCocina.ComandasLineasRow = mDsMonitor.ComandasLineas.FindByIdLinea(-Dr.IdLinea)
                        If drAuxiliar IsNot Nothing Then
                            BorrarDatarowEnCascada(drAuxiliar)
                        End If
                    End If

                    ' The retried row differs from the rejected one only in NumCambio, set one
                    ' past the newest stored version; for example, newest 4 gives 5.
                    dnew.NumCambio = Dr.NumCambio + 1
                    mDsMonitor.ComandasLineas.AddComandasLineasRow(dnew)
                    AnyadirSublineas(drActualizacion.Id, drActualizacion.Linea, dnew.IdLinea, Datos)

                    If mDsMonitor.ComandaNiveles.FindByTerminalNumComandaNivel(Terminal, NumComanda, dnew.Nivel) Is Nothing Then
                        mDsMonitor.ComandaNiveles.AddComandaNivelesRow(Terminal, NumComanda, mDsMonitor.NivelPlatos.FindByCodigo(dnew.Nivel))
                    End If

                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Mirrors ActualizarLineaComanda for one menu entry. Stored rows are matched on Linea =
    ''' Linea_Cocina of the menu row and LineaMenu = its own Linea. Sub-rows come from
    ''' AnyadirSubLineasMenu, which copies comments only.
    ''' </summary>
    Private Sub ActualizarLineasMenu(Terminal As Decimal, NumComanda As Decimal, drActualizacion As DsCocina.Cocina_MenuRow, tipoenvio As zClsImpresion.TiposEnvioCocina, Datos As DsCocina)
        Select Case tipoenvio
            Case zClsImpresion.TiposEnvioCocina.Anulacion

                ' Only the newest version with IdLinea > 0 is touched, because the loop exits
                ' after one row.
                For Each dr As DsMonitorCocina.ComandasLineasRow In mDsMonitor.ComandasLineas.Select(String.Format("Terminal ={0} AND Num_Comanda ={1} AND Linea = {2} AND LineaMenu = {3} AND IdLinea > 0", Terminal, NumComanda, drActualizacion.Linea_Cocina, drActualizacion.Linea), "NumCambio DESC")
                    If drActualizacion.EsCambioDeUnidades Then
                        'Devolver
                        ActualizarLineasMenu(Terminal, NumComanda, drActualizacion, zClsImpresion.TiposEnvioCocina.Cambio, Datos)
                        Return
                    End If
                    ' Only the state and the substitute link are changed here.
                    dr.EstadoLinea = CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Anulada
                    If dr.IdLineaSubstituta <> 0 Then
                        Dim drAuxiliar As DsMonitorCocina.ComandasLineasRow = mDsMonitor.ComandasLineas.FindByIdLinea(dr.IdLineaSubstituta)
                        dr.IdLineaSubstituta = 0
                        If drAuxiliar IsNot Nothing Then
                            BorrarDatarowEnCascada(drAuxiliar)
                        End If

                    End If
                    Exit For
                Next

            Case zClsImpresion.TiposEnvioCocina.Cambio
                Dim drsLinea As DataRow() = mDsMonitor.ComandasLineas.Select(String.Format("Terminal ={0} AND Num_Comanda ={1} AND Linea = {2} AND LineaMenu = {3} AND IdLinea > 0", Terminal, NumComanda, Math.Abs(drActualizacion.Linea_Cocina), Math.Abs(drActualizacion.Linea)), "NumCambio DESC")
                ' An unknown menu entry is stored as a fresh version 0 with its comments.
                If drsLinea.Length < 1 Then
                    Dim drNueva As DsMonitorCocina.ComandasLineasRow = CrearLineaMenuMonitorCocina(Terminal, NumComanda, drActualizacion)
                    mDsMonitor.ComandasLineas.AddComandasLineasRow(drNueva)
                    AnyadirSubLineasMenu(drActualizacion.Id, drActualizacion.Linea_Cocina, drActualizacion.Linea, drNueva.IdLinea, Datos)
                    Return
                End If
                For Each dr As DsMonitorCocina.ComandasLineasRow In drsLinea
                    Dim drNuevaLinea As DsMonitorCocina.ComandasLineasRow
                    Dim NuevoComportamiento As enumComportamientoCambio = mComportamientoCambios
                    If dr.Descripcion.Trim() <> drActualizacion.Descripcion.Trim() Then
                        NuevoComportamiento = enumComportamientoCambio.Tachar
                    End If
                    Select Case NuevoComportamiento
                        Case enumComportamientoCambio.CambioDirecto
                            ' Same in-place replacement as for plain lines: the old IdLinea and
                            ' NumCambio are kept, and the old row is deleted before the new one is
                            ' added.
                            drNuevaLinea = CrearLineaMenuCambioMonitorCocina(Terminal, NumComanda, drActualizacion, 0, dr.NumCambio)
                            drNuevaLinea.IdLinea = dr.IdLinea
                            Dim CodigoEstado As Byte = dr.Nivel
                            BorrarSubLineasEnCascada(dr)
                            dr.Delete()
                            mDsMonitor.ComandasLineas.AddComandasLineasRow(drNuevaLinea)
                            AnyadirSubLineasMenu(drActualizacion.Id, drActualizacion.Linea_Cocina, drActualizacion.Linea, drNuevaLinea.IdLinea, Datos)

                            ' Level bookkeeping as for plain lines: the new level is added if
                            ' missing, and the old level is dropped when no current line of the
                            ' order remains on it.
                            If CodigoEstado <> drNuevaLinea.Nivel Then
                                'Comprobar si se cambia el ultimo elemento de esta linea
                                If mDsMonitor.ComandaNiveles.FindByTerminalNumComandaNivel(Terminal, NumComanda, drNuevaLinea.Nivel) Is Nothing Then
                                    mDsMonitor.ComandaNiveles.AddComandaNivelesRow(Terminal, NumComanda, mDsMonitor.NivelPlatos.FindByCodigo(drNuevaLinea.Nivel))
                                End If
                                Dim drs As DsMonitorCocina.ComandasLineasRow() = mDsMonitor.ComandasLineas.Select($"Terminal ={Terminal} AND Num_Comanda ={NumComanda} AND Nivel = {CodigoEstado}")
                                If drs.Length < 1 Then
                                    Dim drNout As DsMonitorCocina.ComandaNivelesRow = CType(mDsMonitor.ComandaNiveles.FindByTerminalNumComandaNivel(Terminal, NumComanda, CodigoEstado), DsMonitorCocina.ComandaNivelesRow)
                                    If drNout IsNot Nothing Then
                                        drNout.Delete()
                                    End If
                                End If
                            End If
                        Case enumComportamientoCambio.Intermitente
                            ' drNuevaLinea is added to the table only after the earlier substitute
                            ' with id -dr.IdLinea has been deleted.
                            drNuevaLinea = CrearLineaMenuCambioMonitorCocina(Terminal, NumComanda, drActualizacion, -dr.IdLinea, dr.NumCambio + 1)
                            Dim drImpaciente As DsMonitorCocina.ComandasLineasRow = CType(mDsMonitor.ComandasLineas.FindByIdLinea(-dr.IdLinea), DsMonitorCocina.ComandasLineasRow)
                            If drImpaciente IsNot Nothing Then
                                BorrarDatarowEnCascada(drImpaciente)
                            End If
                            dr.IdLineaSubstituta = -dr.IdLinea
                            mDsMonitor.ComandasLineas.AddComandasLineasRow(drNuevaLinea)
                            AnyadirSubLineasMenu(drActualizacion.Id, drActualizacion.Linea_Cocina, drActualizacion.Linea, drNuevaLinea.IdLinea, Datos)
                        Case enumComportamientoCambio.Tachar
                            ' The old version is marked Anulada and a new version NumCambio + 1 is
                            ' added with the sent comments.
                            dr.EstadoLinea = CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Anulada
                            drNuevaLinea = CrearLineaMenuCambioMonitorCocina(Terminal, NumComanda, drActualizacion, 0, dr.NumCambio + 1)
                            mDsMonitor.ComandasLineas.AddComandasLineasRow(drNuevaLinea)
                            AnyadirSubLineasMenu(drActualizacion.Id, drActualizacion.Linea_Cocina, drActualizacion.Linea, drNuevaLinea.IdLinea, Datos)
                    End Select
                    Exit For
                Next

            Case zClsImpresion.TiposEnvioCocina.Normal
                If drActualizacion.EsCambioDeUnidades Then
                    ActualizarLineasMenu(Terminal, NumComanda, drActualizacion, zClsImpresion.TiposEnvioCocina.Cambio, Datos)
                    Return
                End If
                Dim dnew As DsMonitorCocina.ComandasLineasRow = CrearLineaMenuMonitorCocina(Terminal, NumComanda, drActualizacion)
                Try
                    mDsMonitor.ComandasLineas.AddComandasLineasRow(dnew)
                    AnyadirSubLineasMenu(drActualizacion.Id, drActualizacion.Linea_Cocina, drActualizacion.Linea, dnew.IdLinea, Datos)
                    If mDsMonitor.ComandaNiveles.FindByTerminalNumComandaNivel(Terminal, NumComanda, dnew.Nivel) Is Nothing Then
                        mDsMonitor.ComandaNiveles.AddComandaNivelesRow(Terminal, NumComanda, mDsMonitor.NivelPlatos.FindByCodigo(dnew.Nivel))
                    End If

                Catch ex As ConstraintException
                    'Dejar sin efecto la linea actualizada
                    Dim Dr As DsMonitorCocina.ComandasLineasRow = CType(mDsMonitor.ComandasLineas.Select(String.Format("Terminal ={0} AND Num_Comanda ={1} AND Linea = {2} AND LineaMenu = {3} AND IdLinea >0", Terminal, NumComanda, Math.Abs(drActualizacion.Linea_Cocina), Math.Abs(drActualizacion.Linea)), "NumCambio DESC")(0), DsMonitorCocina.ComandasLineasRow)
                    ' A resend with the same description on a newest version that is not cancelled
                    ' is ignored. Otherwise a new version one past the newest is added.
                    If Dr.EstadoLinea <> CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Anulada AndAlso Dr.Descripcion = dnew.Descripcion Then
                        Exit Sub
                    End If
                    dnew.NumCambio = Dr.NumCambio + 1
                    mDsMonitor.ComandasLineas.AddComandasLineasRow(dnew)
                    AnyadirSubLineasMenu(drActualizacion.Id, drActualizacion.Linea_Cocina, drActualizacion.Linea, dnew.IdLinea, Datos)
                    If mDsMonitor.ComandaNiveles.FindByTerminalNumComandaNivel(Terminal, NumComanda, dnew.Nivel) Is Nothing Then
                        mDsMonitor.ComandaNiveles.AddComandaNivelesRow(Terminal, NumComanda, mDsMonitor.NivelPlatos.FindByCodigo(dnew.Nivel))
                    End If
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Copies the comments of one menu entry, matched on Id, Linea_Cocina and Linea_Menu, under the
    ''' stored line idNuevaLinea. Math.Abs turns change-send numbers such as -3 into 3.
    ''' </summary>
    Private Sub AnyadirSubLineasMenu(idIn As Decimal, LineaIn As Decimal, Linea_MenuIn As Decimal, idNuevaLinea As Integer, datos As DsCocina)
        For Each drcomentario As DsCocina.Cocina_Comentarios_MenuRow In datos.Cocina_Comentarios_Menu.Select($"Id = {idIn} AND Linea_Cocina = {LineaIn} AND Linea_Menu = {Linea_MenuIn}")
            Dim LC As DsMonitorCocina.LineasComentariosRow = CType(mDsMonitor.LineasComentarios.NewLineasComentariosRow(), DsMonitorCocina.LineasComentariosRow)
            LC.IdLineaComanda = idNuevaLinea
            LC.Linea = Math.Abs(drcomentario.Linea)
            LC.Unidades = drcomentario.Unidades
            LC.Descripcion = drcomentario.Descripcion
            mDsMonitor.LineasComentarios.AddLineasComentariosRow(LC)
        Next
    End Sub

    ''' <summary>
    ''' Dado el identificador de una linea de envio a cocina, se copian todos sus modificadores.
    ''' </summary>
    Private Sub AnyadirSublineas(idIn As Decimal, LineaIn As Decimal, idNuevaLinea As Integer, datos As DsCocina)

        ' Each kind of sub-row is selected by send Id and kitchen line number and attached to
        ' idNuevaLinea. Line numbers go through Math.Abs, so change sends store the same numbers
        ' as normal sends.
        For Each drcomentario As DsCocina.Cocina_Comentarios_LineasRow In datos.Cocina_Comentarios_Lineas.Select($"Id = {idIn} AND Linea_Cocina = {LineaIn}")
            Dim LC As DsMonitorCocina.LineasComentariosRow = CType(mDsMonitor.LineasComentarios.NewLineasComentariosRow(), DsMonitorCocina.LineasComentariosRow)
            LC.IdLineaComanda = idNuevaLinea
            LC.Linea = Math.Abs(drcomentario.Linea)
            LC.Unidades = drcomentario.Unidades
            LC.Descripcion = drcomentario.Descripcion
            mDsMonitor.LineasComentarios.AddLineasComentariosRow(LC)
        Next

        For Each drLinea As DsCocina.Cocina_FastfoodRow In datos.Cocina_Fastfood.Select($"Id = {idIn} AND Linea_Cocina = {LineaIn}")
            Dim drNueva As DsMonitorCocina.LineasFastFoodRow = CType(mDsMonitor.LineasFastFood.NewLineasFastFoodRow(), DsMonitorCocina.LineasFastFoodRow)
            drNueva.IdLineaComanda = idNuevaLinea
            drNueva.Linea = Math.Abs(drLinea.Linea)
            drNueva.Unidades = drLinea.Unidades
            drNueva.Descripcion = drLinea.Descripcion
            drNueva.Destacar = drLinea.Destacar
            mDsMonitor.LineasFastFood.AddLineasFastFoodRow(drNueva)
        Next

        For Each drs As DsCocina.Cocina_SuplementosRow In datos.Cocina_Suplementos.Select($"Id = {idIn} AND Linea_Cocina = {LineaIn}")
            Dim drsNuevo As DsMonitorCocina.LineasSuplementosRow = CType(mDsMonitor.LineasSuplementos.NewLineasSuplementosRow(), DsMonitorCocina.LineasSuplementosRow)
            drsNuevo.IdLineaComanda = idNuevaLinea
            drsNuevo.Linea = Math.Abs(drs.Linea)
            drsNuevo.Unidades = drs.Unidades
            drsNuevo.Descripcion = drs.Descripcion
            mDsMonitor.LineasSuplementos.AddLineasSuplementosRow(drsNuevo)
        Next

        ' Supplement comments point at their supplement through idNuevaLinea and the supplement's
        ' absolute line number, and are added after the supplements loop.
        For Each drs As DsCocina.Cocina_Comentarios_SuplementosRow In datos.Cocina_Comentarios_Suplementos.Select($"Id = {idIn} AND Linea_Cocina = {LineaIn}")
            mDsMonitor.SuplementosComentarios.AddSuplementosComentariosRow(idNuevaLinea, Math.Abs(drs.Linea_Suplementos), Math.Abs(drs.Linea), drs.Unidades, drs.Descripcion)
        Next

        For Each drpack As DsCocina.Cocina_PacksRow In datos.Cocina_Packs.Select($"Id = {idIn} AND Linea_Cocina = {LineaIn}")
            Dim drNuevoPack As DsMonitorCocina.LineasPackRow = CType(mDsMonitor.LineasPack.NewLineasPackRow(), DsMonitorCocina.LineasPackRow)
            drNuevoPack.IdLineaComanda = idNuevaLinea
            drNuevoPack.Linea = Math.Abs(drpack.Linea)
            drNuevoPack.Unidades = drpack.Unidades
            drNuevoPack.Descripcion = drpack.Descripcion
            mDsMonitor.LineasPack.AddLineasPackRow(drNuevoPack)
        Next


        ' Pack supplements likewise point at their pack through idNuevaLinea and the absolute pack
        ' line, and are added after the packs.
        For Each drSuplPack As DsCocina.Cocina_Suplementos_PacksRow In datos.Cocina_Suplementos_Packs.Select($"Id = {idIn} AND Linea_Cocina = {LineaIn}")
            mDsMonitor.SuplementosPack.AddSuplementosPackRow(idNuevaLinea, Math.Abs(drSuplPack.Linea_pack), Math.Abs(drSuplPack.Linea), drSuplPack.Unidades, drSuplPack.Descripcion)
        Next

    End Sub

    ''' <summary>
    ''' Deletes every descendant of drABorrar through all child relations but leaves the row itself.
    ''' This lets CambioDirecto clear a version's sub-rows before deleting the version.
    ''' </summary>
    Private Sub BorrarSubLineasEnCascada(drABorrar As Data.DataRow)
        For Each relacion As DataRelation In drABorrar.Table.ChildRelations
            For Each datarowhijo As DataRow In drABorrar.GetChildRows(relacion)
                BorrarDatarowEnCascada(datarowhijo)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Depth-first delete: at every level the descendants are deleted before their parent.
    ''' GetChildRows returns an array, so deleting inside the loop does not disturb the iteration.
    ''' </summary>
    Private Sub BorrarDatarowEnCascada(drABorrar As Data.DataRow)
        For Each relacion As DataRelation In drABorrar.Table.ChildRelations
            For Each datarowhijo As DataRow In drABorrar.GetChildRows(relacion)
                BorrarDatarowEnCascada(datarowhijo)
            Next
        Next
        drABorrar.Delete()
    End Sub

    ''' <summary>
    ''' Builds the display name from Tipo: 0 gives "BARRA", 1 the salon name, 2 a fixed text, and
    ''' any other value an empty name. For Tipo 0 it parses Nota_Cabecera2 into the last column,
    ''' where a failed TryParse leaves 0. HoraAlta has minute precision and HoraModificacion keeps
    ''' seconds.
    ''' </summary>
    Private Function AnyadirCabecera(drActualizacion As DsCocina.Cocina_CabeceraRow) As DsMonitorCocina.CabeceraComandaRow
        Dim ComandaTBS As Integer = 0
        Dim Nombre As String
        Select Case drActualizacion.Tipo
            Case 0
                Nombre = "BARRA"
                If Not String.IsNullOrEmpty(drActualizacion.Nota_Cabecera2) Then
                    Integer.TryParse(drActualizacion.Nota_Cabecera2, ComandaTBS)
                End If
            Case 1
                Nombre = drActualizacion.Nombre_Salon
            Case 2
                Nombre = "COMANDA SDO"
            Case Else
                Nombre = ""
        End Select
        Return mDsMonitor.CabeceraComanda.AddCabeceraComandaRow(drActualizacion.Terminal, drActualizacion.Num_Comanda_Cocina, drActualizacion.Salon_Barra, drActualizacion.Numero_Referencia, Nombre, drActualizacion.Nombre_Empleado_Apertura, CType(drActualizacion.Comensales, Int16), CType(drActualizacion.Tipo, Byte), DameFecha, CType(drActualizacion.SuTurno, Int16), DameFechaConSegundos, drActualizacion.Empleado_Apertura, drActualizacion.Empleado_Envio, drActualizacion.Nombre_Empleado_Envio, ComandaTBS)
    End Function

    ''' <summary>
    ''' Plain lines are stored with LineaMenu 0, version 0 and no substitute.
    ''' </summary>
    Private Function CrearLineaMonitorCocina(Terminal As Decimal, Num_Comanda As Decimal, drBase As DsCocina.Cocina_LineasRow) As DsMonitorCocina.ComandasLineasRow
        Return CrearLineaMonitorCocina(Terminal, Num_Comanda, drBase.Linea, 0, 0, drBase.Nivel, drBase.UnidadesEnComanda, drBase.Descripcion, 0)
    End Function

    ''' <summary>
    ''' Menu entries store the kitchen line in Linea and their own number in LineaMenu, also as
    ''' version 0 with no substitute.
    ''' </summary>
    Private Function CrearLineaMenuMonitorCocina(Terminal As Decimal, Num_Comanda As Decimal, drBase As DsCocina.Cocina_MenuRow) As DsMonitorCocina.ComandasLineasRow
        Return CrearLineaMonitorCocina(Terminal, Num_Comanda, drBase.Linea_Cocina, drBase.Linea, 0, drBase.Nivel, drBase.UnidadesEnComanda, drBase.Descripcion, 0)
    End Function

    ''' <summary>
    ''' The change variants pass the version number and substitute id chosen by the caller.
    ''' </summary>
    Private Function CrearLineaMenuCambioMonitorCocina(Terminal As Decimal, Num_Comanda As Decimal, drBase As DsCocina.Cocina_MenuRow, idLineaSubstituta As Integer, NumCambio As Integer) As DsMonitorCocina.ComandasLineasRow
        Return CrearLineaMonitorCocina(Terminal, Num_Comanda, drBase.Linea_Cocina, drBase.Linea, NumCambio, drBase.Nivel, drBase.UnidadesEnComanda, drBase.Descripcion, idLineaSubstituta)
    End Function

    Private Function CrearLineaCambioMonitorCocina(Terminal As Decimal, Num_Comanda As Decimal, drBase As DsCocina.Cocina_LineasRow, idLineaSubstituta As Integer, NumCambio As Integer) As DsMonitorCocina.ComandasLineasRow
        Return CrearLineaMonitorCocina(Terminal, Num_Comanda, drBase.Linea, 0, NumCambio, drBase.Nivel, drBase.UnidadesEnComanda, drBase.Descripcion, idLineaSubstituta)
    End Function

    ''' <summary>
    ''' Written to LineasTraspasos: SalidaDeComanda on the version that left and EntradaEnComanda on
    ''' the version that arrived.
    ''' </summary>
    Public Enum enumTipoTraspaso As Short
        EntradaEnComanda
        SalidaDeComanda
    End Enum

    Public Enum enumTipoVisualizacion As Short
        Normal
        Anulada
        Traspasada
    End Enum

    ''' <summary>
    ''' The underlying values 0, 1 and 2 are what the configuration byte holds.
    ''' </summary>
    Private Enum enumComportamientoCambio As Byte
        Tachar
        Intermitente
        CambioDirecto
    End Enum

    ''' <summary>
    ''' A free notice not bound to an order: order number, salon and reference are 0, type is -1 and
    ''' the labels are empty. The function has no Return, so it gives 0.
    ''' </summary>
    Public Function Aviso(Mensaje As String, numTerminal As Integer, codEmpleado As Integer, NombreEmpleado As String) As Integer Implements ICocina.Aviso
        mDsMonitor.AvisoDeComanda.AddAvisoDeComandaRow(New Decimal(numTerminal), 0, 0, 0, -1, "", "", codEmpleado, NombreEmpleado, DameFecha(), Mensaje, False)
        RaiseEvent AvisoCocina()
    End Function

    ''' <summary>
    ''' Stores a complaint as one notice per line, with the text "Reclamación: {units}x
    ''' {description}". Units use the format 0.###, so 2 shows as "2" and 1.5 as "1.5". Empty input
    ''' returns 0 at once.
    ''' </summary>
    Public Function AvisoConComandaActiva(drs As DsCocina.Cocina_LineasRow(), Tipo As Integer, numTerminal As Integer, numComanda As Integer, codEmpleado As Integer, NombreEmpleado As String, numMesaTaburete As Integer, codSalon As Decimal, nombreSalon As String) As Integer
        If drs.Length < 1 Then Return 0

        Dim stringTipo As String = ""
        Dim drCabecera As DsMonitorCocina.CabeceraComandaRow
        ' Tipo sets the labels. Bar overrides the salon name and is labelled Taburete only for a
        ' positive seat number. Type 1 keeps the given salon name, and type 2 replaces it. Other
        ' values keep the name as passed with an empty label.
        Select Case Tipo
            Case 0 'Barra
                nombreSalon = "***BARRA***"
                If numMesaTaburete > 0 Then
                    stringTipo = "Taburete"
                End If
            Case 1 'Mesa
                stringTipo = "Mesa"
            Case 2 'Servicio a domicilio
                nombreSalon = "SERVICIO A DOMICILIO"
                stringTipo = "Comanda"
        End Select
        'Buscar la comanda, si no está que usuario ha sido
        drCabecera = mDsMonitor.CabeceraComanda.FindByTerminalNum_Comanda(numTerminal, numComanda)

        ' If the order is live, the notices carry its number and ComandaModificada is raised for
        ' it. Otherwise they are stored with order 0 and only AvisoCocina fires.
        If drCabecera IsNot Nothing Then
            ' All notices from one call share the same minute-precision time.
            Dim Fecha As DateTime = DameFecha()
            For Each drl As DsCocina.Cocina_LineasRow In drs
                Dim StringDescripcion As String = $"Reclamación: {drl.Unidades:0.###}x {drl.Descripcion}"

                mDsMonitor.AvisoDeComanda.AddAvisoDeComandaRow(numTerminal, numComanda, codSalon, numMesaTaburete, Tipo, stringTipo, nombreSalon, codEmpleado, NombreEmpleado, Fecha, StringDescripcion.ToString(), False)
            Next
            RaiseEvent ComandaModificada(drCabecera)
        Else
            Dim Fecha As DateTime = DameFecha()
            For Each drl As DsCocina.Cocina_LineasRow In drs
                Dim StringDescripcion As String = $"Reclamación: {drl.Unidades:0.###}x {drl.Descripcion}"

                mDsMonitor.AvisoDeComanda.AddAvisoDeComandaRow(numTerminal, 0, codSalon, numMesaTaburete, Tipo, stringTipo, nombreSalon, codEmpleado, NombreEmpleado, Fecha, StringDescripcion, False)
            Next
            RaiseEvent AvisoCocina()
        End If
    End Function

    ''' <summary>
    ''' Same labelling and order lookup as the overload above, but stores a single free-text notice.
    ''' </summary>
    Public Function AvisoConComandaActiva(Tipo As Integer, Mensaje As String, numTerminal As Integer, numComanda As Integer, codEmpleado As Integer, NombreEmpleado As String, numMesaTaburete As Integer, codSalon As Decimal, nombreSalon As String) As Integer Implements ICocina.AvisoConComandaActiva

        Dim stringTipo As String = ""
        Dim drCabecera As DsMonitorCocina.CabeceraComandaRow
        Select Case Tipo
            Case 0 'Barra
                nombreSalon = "***BARRA***"
                If numMesaTaburete > 0 Then
                    stringTipo = "Taburete"
                End If
            Case 1 'Mesa
                stringTipo = "Mesa"
            Case 2 'Servicio a domicilio
                nombreSalon = "SERVICIO A DOMICILIO"
                stringTipo = "Comanda"
        End Select
        'Buscar la comanda, si no está que usuario ha sido
        drCabecera = mDsMonitor.CabeceraComanda.FindByTerminalNum_Comanda(numTerminal, numComanda)

        If drCabecera IsNot Nothing Then
            mDsMonitor.AvisoDeComanda.AddAvisoDeComandaRow(numTerminal, numComanda, codSalon, numMesaTaburete, Tipo, stringTipo, nombreSalon, codEmpleado, NombreEmpleado, DameFecha(), Mensaje, False)

            RaiseEvent ComandaModificada(drCabecera)
        Else
            mDsMonitor.AvisoDeComanda.AddAvisoDeComandaRow(numTerminal, 0, codSalon, numMesaTaburete, Tipo, stringTipo, nombreSalon, codEmpleado, NombreEmpleado, DameFecha(), Mensaje, False)

            RaiseEvent AvisoCocina()
        End If
    End Function

    ''' <summary>
    ''' Truncates to the minute: 13:45:37.250 becomes 13:45:00.
    ''' </summary>
    Private Function DameFecha() As Date
        Dim ahora As Date = Date.Now
        Return New DateTime(ahora.Year, ahora.Month, ahora.Day, ahora.Hour, ahora.Minute, 0)
    End Function
    ''' <summary>
    ''' Drops fractions of a second: 13:45:37.250 becomes 13:45:37.
    ''' </summary>
    Private Function DameFechaConSegundos() As Date
        Dim ahora As Date = Date.Now
        Return New DateTime(ahora.Year, ahora.Month, ahora.Day, ahora.Hour, ahora.Minute, ahora.Second)
    End Function
    ''' <summary>
    ''' Moves listed lines from one order to another. Each origin version is copied into the
    ''' destination or merged with the newest version there. The origin is then marked Traspasado
    ''' and the destination takes its former state, and LineasTraspasos rows record the move.
    ''' Nothing happens when the origin order is unknown; a missing destination order is created
    ''' first.
    ''' </summary>
    Public Sub TraspasarLineas(InfoTrasp As ICocina.InfoTrapaso) Implements ICocina.TraspasarLineas
        Dim drCabOrigen As DsMonitorCocina.CabeceraComandaRow = mDsMonitor.CabeceraComanda.FindByTerminalNum_Comanda(InfoTrasp.InfoComandaOrigen.Terminal, InfoTrasp.InfoComandaOrigen.Numero)

        If drCabOrigen Is Nothing Then Return

        Dim drCabDestino As DsMonitorCocina.CabeceraComandaRow
        Dim EsComandaAnyadida As Boolean

        ' When the whole order moves, the origin header also takes the destination's turn,
        ' reference, salon, type and name. Conversion errors are swallowed and the lines are still
        ' moved.
        If InfoTrasp.EsTodaLaComada Then
            drCabOrigen.HoraModificacion = DameFechaConSegundos()
            Try
                With InfoTrasp.InfoComandaDestino
                    If drCabOrigen.SuTurno <> CShort(.SuTurno) Then
                        drCabOrigen.SuTurno = CShort(.SuTurno)
                    End If
                    drCabOrigen.NumeroReferencia = .NumeroReferencia
                    drCabOrigen.Salon_Barra = .SalonCodigo
                    drCabOrigen.Tipo_Comanda = .TipoComanda
                    drCabOrigen.NombreSalon = .SalonDescripcion
                End With
            Catch ex As Exception
            End Try

        End If

        drCabDestino = mDsMonitor.CabeceraComanda.FindByTerminalNum_Comanda(InfoTrasp.InfoComandaDestino.Terminal, InfoTrasp.InfoComandaDestino.Numero)
        EsComandaAnyadida = drCabDestino Is Nothing

        ' A destination header created here is removed again after the loop if no line reached it.
        If EsComandaAnyadida Then
            With InfoTrasp.InfoComandaDestino
                drCabDestino = mDsMonitor.CabeceraComanda.AddCabeceraComandaRow(.Terminal, .Numero, .SalonCodigo, .NumeroReferencia, .GenerarDescripcionSalonComanda, .EmpleadoNombre, CType(.Comensales, Short), .TipoComanda, DameFecha(), CType(.SuTurno, Short), DameFechaConSegundos(), .EmpleadoCodigo, .EmpleadoCodigo, .EmpleadoNombre, 0)
            End With
        End If

        If drCabDestino IsNot Nothing Then

            'Recorro las lineas que contienen los datos de traspaso. LinOrigen,LinMenuOrigen,LinDestino,LinMenuDestino
            For Each infoTraspLin As ICocina.InfoTrapaso.LinTraspaso In InfoTrasp.Lineas
                Dim drOrigenGenerica As DsMonitorCocina.ComandasLineasRow
                Dim drDestinoOrigen As DsMonitorCocina.ComandasLineasRow
                ' Takes the newest origin version with IdLinea >= 0. When none exists, this
                ' transfer entry is skipped.
                Dim dr() As DataRow = mDsMonitor.ComandasLineas.Select($"Terminal = {InfoTrasp.InfoComandaOrigen.Terminal} AND Num_Comanda ={InfoTrasp.InfoComandaOrigen.Numero} AND Linea = {infoTraspLin.LinOrigen} AND LineaMenu = {infoTraspLin.LinMenuOrgen} AND idLinea >= 0", "NumCambio DESC") 'Búsqueda de linea origen del traspaso
                If dr.Length > 0 Then
                    Dim NumCambioAux As Integer
                    drOrigenGenerica = CType(dr(0), DsMonitorCocina.ComandasLineasRow)


                    Dim drDestinoExistente() As DataRow = mDsMonitor.ComandasLineas.Select(String.Format("Terminal = {0} AND Num_Comanda ={1} AND Linea = {2} AND LineaMenu = {3} AND idLinea >= 0", InfoTrasp.InfoComandaDestino.Terminal, InfoTrasp.InfoComandaDestino.Numero, infoTraspLin.LinDestino, infoTraspLin.LinMenuDestino), "NumCambio DESC")             'Busco la última linea editada en destino
                    If drDestinoExistente.Length > 0 Then
                        ' The next version number is one past the highest NumCambio at the
                        ' destination position, substitute rows included; for example, newest 2
                        ' gives 3.
                        NumCambioAux = 1 + CType(mDsMonitor.ComandasLineas.Select(String.Format("Terminal = {0} AND Num_Comanda ={1} AND Linea = {2} AND LineaMenu = {3}", InfoTrasp.InfoComandaDestino.Terminal, InfoTrasp.InfoComandaDestino.Numero, infoTraspLin.LinDestino, infoTraspLin.LinMenuDestino), "NumCambio DESC")(0), DsMonitorCocina.ComandasLineasRow).NumCambio
                        drDestinoOrigen = CType(drDestinoExistente(0), DsMonitorCocina.ComandasLineasRow)
                        ' A destination version that is struck or already moved out gets a fresh
                        ' copy of the origin as a new version. A live one is reused as the target,
                        ' and its state is overwritten below.
                        If drDestinoOrigen.EstadoLinea = CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Anulada Or drDestinoOrigen.EstadoLinea = CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Traspasado Then
                            'La linea es continuación de la última del destino, aporto nuevos datos  
                            drDestinoOrigen = CopiarLineaTraspaso(drOrigenGenerica, InfoTrasp.InfoComandaDestino.Terminal, InfoTrasp.InfoComandaDestino.Numero, infoTraspLin, 0, NumCambioAux)
                        End If

                        If Not InfoTrasp.EsTodaLaComada Then
                            'Hay que copiar los cambios de cruz

                            If drOrigenGenerica.IdLineaSubstituta <> 0 Then
                                'Existe una linea substituta 
                                Dim drOrigenAux As DsMonitorCocina.ComandasLineasRow = drDestinoOrigen
                                ' In a partial move, an origin substitute is rebuilt at the
                                ' destination. The origin substitute is deleted, and the origin is
                                ' copied as a new version. The destination's current substitute,
                                ' or else the destination version itself, is copied as the new
                                ' substitute one version higher. The old destination rows are then
                                ' deleted.
                                Dim drLineaImpacienteAtraspasar As DsMonitorCocina.ComandasLineasRow = CType(mDsMonitor.ComandasLineas.FindByIdLinea(drOrigenGenerica.IdLineaSubstituta), DsMonitorCocina.ComandasLineasRow)
                                If drLineaImpacienteAtraspasar IsNot Nothing Then
                                    'Il faut traspasser la ligne substituante.
                                    drOrigenGenerica.IdLineaSubstituta = 0
                                    BorrarDatarowEnCascada(drLineaImpacienteAtraspasar)
                                End If
                                Dim drDestinoLineaImpaciente As DsMonitorCocina.ComandasLineasRow
                                If drOrigenAux.IdLineaSubstituta <> 0 Then
                                    drDestinoLineaImpaciente = mDsMonitor.ComandasLineas.FindByIdLinea(drOrigenAux.IdLineaSubstituta)
                                Else
                                    drDestinoLineaImpaciente = drOrigenAux
                                End If

                                ' When the origin substitute was found, its link was cleared
                                ' above, so this copy creates no second substitute.
                                drDestinoOrigen = CopiarLineaTraspaso(drOrigenGenerica, InfoTrasp.InfoComandaDestino.Terminal, InfoTrasp.InfoComandaDestino.Numero, infoTraspLin, 0, NumCambioAux)
                                ' Passing drDestinoOrigen.IdLinea makes this copy the substitute
                                ' with IdLinea equal to minus that id; for example, 40 gives -40.
                                CopiarLineaTraspaso(drDestinoLineaImpaciente, InfoTrasp.InfoComandaDestino.Terminal, InfoTrasp.InfoComandaDestino.Numero, infoTraspLin, drDestinoOrigen.IdLinea, drDestinoOrigen.NumCambio + 1)
                                drDestinoOrigen.IdLineaSubstituta = -drDestinoOrigen.IdLinea
                                BorrarDatarowEnCascada(drOrigenAux)
                                ' drDestinoLineaImpaciente can be drOrigenAux, already deleted
                                ' above. Deleting an Added row leaves it Detached, while other
                                ' rows become Deleted, so both states are checked before deleting
                                ' again.
                                If drDestinoLineaImpaciente.RowState <> DataRowState.Deleted AndAlso drDestinoLineaImpaciente.RowState <> DataRowState.Detached Then
                                    BorrarDatarowEnCascada(drDestinoLineaImpaciente)
                                End If

                            End If


                        End If
                    Else
                        drDestinoOrigen = CopiarLineaTraspaso(drOrigenGenerica, InfoTrasp.InfoComandaDestino.Terminal, InfoTrasp.InfoComandaDestino.Numero, infoTraspLin, 0, 0)
                    End If
                    ' The destination takes the origin's state before the origin is marked
                    ' Traspasado, so the moved line keeps whatever state it had.
                    Dim NuevoEstado As Short = drOrigenGenerica.EstadoLinea
                    drOrigenGenerica.EstadoLinea = CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Traspasado
                    drDestinoOrigen.EstadoLinea = NuevoEstado

                    If Not InfoTrasp.EsTodaLaComada Then
                        'Ponemos información en las lineas que los traspasos
                        With InfoTrasp.InfoComandaDestino
                            ' History rows are numbered per line: one past the highest Linea
                            ' already stored for that line, or 1 for the first.
                            Dim NumCambioLineaTraspaso As Decimal = 1
                            Dim drs = mDsMonitor.LineasTraspasos.Select($"IdLineaComanda = {drOrigenGenerica.IdLinea}", "Linea DESC")
                            If drs.Length > 0 Then
                                NumCambioLineaTraspaso = CType(drs(0), DsMonitorCocina.LineasTraspasosRow).Linea + 1
                            End If

                            Dim str As New Text.StringBuilder
                            str.Append("Traspasada a ")

                            ' The destination salon is named only when it differs from the origin
                            ' header's salon. The reference is always appended in parentheses, for
                            ' example "(12)".
                            If CDec(.SalonCodigo) <> drCabOrigen.Salon_Barra Then
                                str.Append(.GenerarDescripcionSalonComanda())
                                str.Append(" ")
                            End If
                            Dim strReferencia As String = "(" & .NumeroReferencia.ToString("0") & ")"
                            ' When the text and the reference do not fit in MaxLength, the
                            ' text is cut and a space is added before the reference in
                            ' parentheses. A column without a limit (MaxLength -1) cuts nothing.
                            If mMaxLenghtDescripcionTraspaso > 0 AndAlso str.Length + strReferencia.Length > mMaxLenghtDescripcionTraspaso Then
                                ' Example with MaxLength 20: "Traspasada a Terraza " (21
                                ' characters) plus "(12)" (4) makes 25. Remove(15, 6) leaves
                                ' "Traspasada a Te", and the result is "Traspasada a Te (12)",
                                ' exactly 20.
                                str.Remove(mMaxLenghtDescripcionTraspaso - strReferencia.Length - 1, str.Length + strReferencia.Length + 1 - mMaxLenghtDescripcionTraspaso)
                                str.Append(" ")
                            End If

                            str.Append(strReferencia)

                            mDsMonitor.LineasTraspasos.AddLineasTraspasosRow(drOrigenGenerica, NumCambioLineaTraspaso, .NumeroReferencia, .SalonCodigo, str.ToString(), .Numero, CType(enumTipoTraspaso.SalidaDeComanda, Short))
                        End With
                    End If
                    ' The arrival note is written for partial and whole moves alike, on the
                    ' destination version. It names the origin salon only when that differs from
                    ' the destination header's salon.
                    With InfoTrasp.InfoComandaOrigen
                        Dim NumCambioLineaTraspaso As Decimal = 1
                        Dim drs = mDsMonitor.LineasTraspasos.Select($"IdLineaComanda = {drDestinoOrigen.IdLinea}", "Linea DESC")
                        If drs.Length > 0 Then
                            NumCambioLineaTraspaso = CType(drs(0), DsMonitorCocina.LineasTraspasosRow).Linea + 1
                        End If

                        Dim str As New Text.StringBuilder
                        str.Append("Traspasada desde ")
                        If CDec(.SalonCodigo) <> drCabDestino.Salon_Barra Then
                            str.Append(.GenerarDescripcionSalonComanda())
                            str.Append(" ")
                        End If
                        Dim strReferencia As String = "(" & .NumeroReferencia.ToString("0") & ")"
                        If mMaxLenghtDescripcionTraspaso > 0 AndAlso str.Length + strReferencia.Length > mMaxLenghtDescripcionTraspaso Then
                            str.Remove(mMaxLenghtDescripcionTraspaso - strReferencia.Length - 1, str.Length + strReferencia.Length + 1 - mMaxLenghtDescripcionTraspaso)
                            str.Append(" ")
                        End If


                        str.Append(strReferencia)

                        mDsMonitor.LineasTraspasos.AddLineasTraspasosRow(drDestinoOrigen, NumCambioLineaTraspaso, .NumeroReferencia, .SalonCodigo, str.ToString(), .Numero, CType(enumTipoTraspaso.EntradaEnComanda, Short))
                    End With
                End If
            Next

            If EsComandaAnyadida Then
                ' The header is removed when no level row links to it, which is the case when no
                ' line was copied, since every copy ensures a level row. Deleting a row added in
                ' this call detaches it, and ComandaAnyadida is still raised with that row.
                If drCabDestino.GetChildRows("FK_ComandaNiveles_CabeceraComanda").Length < 1 Then
                    drCabDestino.Delete()
                End If
                RaiseEvent ComandaAnyadida(drCabDestino)
            Else
                RaiseEvent ComandaModificada(drCabDestino)
            End If

            ' The origin order is reported as changed even when no line moved.
            RaiseEvent ComandaModificada(drCabOrigen)
        End If
    End Sub

    ''' <summary>
    ''' Copies one stored version and all its sub-rows into the destination order at the destination
    ''' line numbers, with version numCambio. With idLineaCambio 0 the copy is a normal version and
    ''' any origin substitute moves along. With a non-zero id the copy becomes the substitute of
    ''' that line.
    ''' </summary>
    Private Function CopiarLineaTraspaso(drOrigen As DsMonitorCocina.ComandasLineasRow, termDestino As Integer, numDestino As Integer, lindest As ICocina.InfoTrapaso.LinTraspaso, idLineaCambio As Integer, numCambio As Integer) As DsMonitorCocina.ComandasLineasRow


        ' The destination level row is ensured first; TraspasarLineas uses these rows to decide
        ' whether a new destination header keeps anything.
        If mDsMonitor.ComandaNiveles.FindByTerminalNumComandaNivel(termDestino, numDestino, drOrigen.Nivel) Is Nothing Then
            mDsMonitor.ComandaNiveles.AddComandaNivelesRow(termDestino, numDestino, mDsMonitor.NivelPlatos.FindByCodigo(drOrigen.Nivel))
        End If

        ' HoraAlta, elapsed minutes, print count and state are carried over unchanged. The
        ' substitute id is copied as is and adjusted below.
        Dim drLineaCopia As DsMonitorCocina.ComandasLineasRow = mDsMonitor.ComandasLineas.AddComandasLineasRow(termDestino, numDestino, lindest.LinDestino, lindest.LinMenuDestino, numCambio, drOrigen.Nivel, drOrigen.Unidades, drOrigen.Descripcion, False, False, drOrigen.HoraAlta, drOrigen.MinutosDesdeAltaHastaPasado, drOrigen.IdLineaSubstituta, drOrigen.NumImpresion, drOrigen.EstadoLinea, drOrigen.Nivel)

        ' Substitute copies get IdLinea and IdLineaSubstituta both equal to -idLineaCambio. The id
        ' changes before any sub-row is added, so every copied sub-row points at the final id.
        If idLineaCambio <> 0 Then
            drLineaCopia.IdLinea = -idLineaCambio
            drLineaCopia.IdLineaSubstituta = -idLineaCambio
        End If

        For Each drLinComentario As DsMonitorCocina.LineasComentariosRow In mDsMonitor.LineasComentarios.Select($"IdLineaComanda = {drOrigen.IdLinea} ")
            mDsMonitor.LineasComentarios.AddLineasComentariosRow(drLineaCopia, drLinComentario.Linea, drLinComentario.Unidades, drLinComentario.Descripcion)
        Next

        For Each drFastFood As DsMonitorCocina.LineasFastFoodRow In mDsMonitor.LineasFastFood.Select($"IdLineaComanda = {drOrigen.IdLinea} ")
            mDsMonitor.LineasFastFood.AddLineasFastFoodRow(drLineaCopia, drFastFood.Linea, drFastFood.Unidades, drFastFood.Descripcion, drFastFood.Destacar)
        Next

        For Each drSupl As DsMonitorCocina.LineasSuplementosRow In mDsMonitor.LineasSuplementos.Select($"IdLineaComanda = {drOrigen.IdLinea} ")
            Dim drNuevoSup = mDsMonitor.LineasSuplementos.AddLineasSuplementosRow(drLineaCopia, drSupl.Linea, drSupl.Unidades, drSupl.Descripcion)
            ' Supplement comments are found by the origin line id and supplement number. They are
            ' re-attached through drLineaCopia.IdLinea and the new supplement's number.
            For Each DrSuplementoComentario As DsMonitorCocina.SuplementosComentariosRow In mDsMonitor.SuplementosComentarios.Select($"IdLineaComanda = {drSupl.IdLineaComanda} and Linea_Suplemento ={drSupl.Linea}")
                mDsMonitor.SuplementosComentarios.AddSuplementosComentariosRow(drLineaCopia.IdLinea, drNuevoSup.Linea, DrSuplementoComentario.Linea, DrSuplementoComentario.Unidades, DrSuplementoComentario.Descripcion)
            Next
        Next

        For Each drPack As DsMonitorCocina.LineasPackRow In mDsMonitor.LineasPack.Select($"IdLineaComanda = {drOrigen.IdLinea} ")
            Dim drNuevoPack As DsMonitorCocina.LineasPackRow = mDsMonitor.LineasPack.AddLineasPackRow(drLineaCopia, drPack.Linea, drPack.Unidades, drPack.Descripcion)
            For Each drSuplpack As DsMonitorCocina.SuplementosPackRow In mDsMonitor.SuplementosPack.Select($"IdLineaComanda = {drPack.IdLineaComanda} and Linea_Pack = {drPack.Linea}")
                mDsMonitor.SuplementosPack.AddSuplementosPackRow(drLineaCopia.IdLinea, drNuevoPack.Linea, drSuplpack.Linea, drSuplpack.Unidades, drSuplpack.Descripcion)
            Next
        Next

        If idLineaCambio <> 0 Then
            Return drLineaCopia
        Else
            ' Only a normal copy moves the origin's substitute. The substitute is copied as the
            ' substitute of the new row one version higher and linked, then the origin substitute
            ' is deleted. Example: copy 40 at version 3 gets substitute -40 at version 4, and its
            ' IdLineaSubstituta becomes -40. The recursion stops after one level, because that
            ' call has a non-zero idLineaCambio.
            If drOrigen.IdLineaSubstituta <> 0 Then
                Dim drLineaImpacienteAtraspasar As DsMonitorCocina.ComandasLineasRow = CType(mDsMonitor.ComandasLineas.FindByIdLinea(drOrigen.IdLineaSubstituta), DsMonitorCocina.ComandasLineasRow)
                If drLineaImpacienteAtraspasar IsNot Nothing Then
                    Dim drImpDestino As DsMonitorCocina.ComandasLineasRow = CopiarLineaTraspaso(drLineaImpacienteAtraspasar, termDestino, numDestino, lindest, drLineaCopia.IdLinea, drLineaCopia.NumCambio + 1)
                    drLineaCopia.IdLineaSubstituta = drImpDestino.IdLinea
                    drOrigen.IdLineaSubstituta = 0
                    BorrarDatarowEnCascada(drLineaImpacienteAtraspasar)
                End If
            End If
        End If
        Return drLineaCopia
    End Function

    ''' <summary>
    ''' Builds the emission dataset for one order from a private copy. AcceptChanges on the copy
    ''' drops deleted rows and resets row states without touching the live DataSet. An unknown order
    ''' gives an empty DsEmisionCocina, and any exception gives Nothing.
    ''' </summary>
    Public Function DameEstadoComanda(numComanda As Integer, numTerminal As Integer) As DsEmisionCocina Implements ICocina.DameEstadoComanda
        Try
            Dim Ds As DsMonitorCocina = mDsMonitor.Copy
            Ds.AcceptChanges()

            Dim drCabecera As DsMonitorCocina.CabeceraComandaRow = Ds.CabeceraComanda.FindByTerminalNum_Comanda(numTerminal, numComanda)


            If drCabecera Is Nothing Then Return New DsEmisionCocina

            ' Substitute rows (idLinea <= 0) and lines with EstadoLinea 10 or more are left out.
            ' The rest are ordered by level, then by id.
            Dim drLineas As DsMonitorCocina.ComandasLineasRow() = CType(Ds.ComandasLineas.Select($"idLinea >0 and Num_Comanda = {drCabecera.Num_Comanda} AND Terminal = {drCabecera.Terminal} And EstadoLinea < 10", "Nivel,idLinea"), DsMonitorCocina.ComandasLineasRow())

            Return ClsMonitorCocina.GenerarDatasetEnvio(Ds, drCabecera, drLineas, mIdMonitorParaTPV)
        Catch ex As Exception
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Snapshot of every stored order: one Cabecera per header, one Niveles row per level in use,
    ''' and one Lineas row per stored line of any state or id sign, plus two levels of sub-rows. Any
    ''' exception gives Nothing.
    ''' </summary>
    Public Function DameComandas() As DsEmisionCocina Implements ICocina.DameComandas
        Try
            Dim Ds As DsMonitorCocina = mDsMonitor.Copy
            Ds.AcceptChanges()

            Dim DsEnvio As New DsEmisionCocina

            For Each drCab As DsMonitorCocina.CabeceraComandaRow In Ds.CabeceraComanda.Select
                ' Each header is stamped with the current time as it is emitted.
                Dim drCabEnvio As DsEmisionCocina.CabeceraRow = DsEnvio.Cabecera.AddCabeceraRow(mIdMonitorParaTPV, drCab.Num_Comanda, drCab.Terminal, drCab.Salon_Barra, drCab.NumeroReferencia, drCab.NombreSalon, drCab.NombreEmpleadoApertura, drCab.Comensales, drCab.Tipo_Comanda, drCab.HoraAlta, drCab.SuTurno, drCab.HoraModificacion, DateTime.Now)

                For Each drLinea As DsMonitorCocina.ComandasLineasRow In Ds.ComandasLineas.Select($"Num_Comanda = {drCab.Num_Comanda} AND Terminal = {drCab.Terminal}")
                    ' Level rows are created on first use. A level with no NivelPlatos row or an
                    ' empty description is named like "NIVEL 3 ".
                    Dim drNiveles As DsEmisionCocina.NivelesRow = DsEnvio.Niveles.FindByIdEmisorNumComandaNivel(mIdMonitorParaTPV, drCabEnvio.Num_Comanda, drLinea.Nivel)

                    If drNiveles Is Nothing Then
                        Dim drEstadoLinea As DsMonitorCocina.NivelPlatosRow = Ds.NivelPlatos.FindByCodigo(drLinea.Nivel)
                        Dim DescripcionEstado As String
                        If drEstadoLinea Is Nothing OrElse String.IsNullOrEmpty(drEstadoLinea.Descripcion) Then
                            DescripcionEstado = $"NIVEL {drLinea.Nivel:0} "
                        Else
                            DescripcionEstado = drEstadoLinea.Descripcion
                        End If
                        drNiveles = DsEnvio.Niveles.AddNivelesRow(mIdMonitorParaTPV, drCabEnvio.Num_Comanda, drLinea.Nivel, DescripcionEstado, 0)
                    End If

                    Dim drLineaEnvio As DsEmisionCocina.LineasRow = DsEnvio.Lineas.AddLineasRow(mIdMonitorParaTPV, drLinea.IdLinea, drNiveles.Nivel, drLinea.Unidades, drLinea.Descripcion, drLinea.HoraAlta, drLinea.MinutosDesdeAltaHastaPasado, drLinea.EstadoLinea)

                    ' Every child table of ComandasLineas that has a Unidades column becomes
                    ' SubLineas, and the children of those rows become SubSubLineas. Only units
                    ' and description are kept.
                    For Each relacion As DataRelation In drLinea.Table.ChildRelations
                        If relacion.ChildTable.Columns.Contains("Unidades") Then

                            For Each drSubLinea As DataRow In drLinea.GetChildRows(relacion, DataRowVersion.Current)
                                Dim drSubLineaEnvio As DsEmisionCocina.SubLineasRow = DsEnvio.SubLineas.AddSubLineasRow(drLineaEnvio, CDec(drSubLinea("Unidades")), CStr(drSubLinea("Descripcion")))

                                For Each relacionHija As DataRelation In drSubLinea.Table.ChildRelations
                                    For Each drSubSublinea As DataRow In drSubLinea.GetChildRows(relacionHija, DataRowVersion.Current)
                                        DsEnvio.SubSubLineas.AddSubSubLineasRow(drSubLineaEnvio, CDec(drSubSublinea("Unidades")), CStr(drSubSublinea("Descripcion")))
                                    Next
                                Next

                            Next
                        End If
                    Next

                Next
                Ds.Dispose()
            Next
            Return DsEnvio
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

End Class
