' Validates and carries out the lifecycle rules for publications in the central and client
' databases: whether a new total, partial, config or template publication may be published, and
' whether an existing one may be deleted. Read paths first pass the stored list through
' NormalizaPublicacionesAFuturo, which turns deferred publications whose date has passed into
' present ones. They then pass it through NormalizaLimpiaPublicaciones, which asks PuedoBorrar
' about each present entry and removes those it allows. PuedoBorrar picks the specific check by
' publication type and by the deferred flag. Every check returns an empty string to mean allowed
' and an error text otherwise.
Option Explicit On

Public Class AccionesPublicaciones

    ''' <summary>
    ''' Minimum age of one day that a present publication must reach before the automatic cleanup in
    ''' NormalizaLimpiaPublicaciones may delete it; callers of PuedoBorrar pass their own margin
    ''' instead.
    ''' </summary>
    Public Shared MargenPermanenciaPublicacion As New TimeSpan(1, 0, 0, 0)

    ''' <summary>
    ''' Si la empresa debe publicar config para poder publicar total
    ''' </summary>
    Private Shared GestionPaquetesConfiguracion As Boolean = False


    ''' <summary>
    ''' Checks a request to start a total, partial or config publication against the cleaned central
    ''' list. The cleaning may already delete expired publications and persist deferred flag changes
    ''' in the database before any rule is applied.
    ''' </summary>
    Public Shared Function PuedoPublicarTPC(ByVal TipoPublicacion As CmdDTO001_CentralPublicar.TipoAccion, ByVal Marca As String, ByVal Aplicacion As String, ByVal Empresa As Integer,
                                   ByVal FechaPublicacion As Date, ByVal EsAFuturo As Boolean, ByVal VersionDatos As Integer) As String
        'Generar Header
        Dim Header As New CmdBdpParamHeader(Marca, Aplicacion, Empresa)
        Dim lista As List(Of BD_Publicacion)
        Dim MsgError As String
        'Leer lista de publicaciones
        '**********************************************************************
        Dim Resul As (List(Of BD_Publicacion), String) = NormalizaLimpiaPublicaciones(True, MiAplicacion.Instancia.BaseDatos.CentralListaPublicaciones(Header))
        lista = Resul.Item1
        MsgError = Resul.Item2

        If (MsgError <> "") Then
            Return (MsgError)
        End If

        '1) No existe publicacion posterior a la que se publica
        '3) Calcular el numero de publicaciones tipo config activas en tiempo y calculo por cada registro existente en la lista a partir de la ultima
        'regla 1
        Dim PermitirBorrarConfigUltima As Boolean = (TipoPublicacion = CmdDTO001_CentralPublicar.TipoAccion.IniciarPublicacionConfig) AndAlso Not EsAFuturo
        Dim PermitirBorrarTotalUltima As Boolean = (TipoPublicacion = CmdDTO001_CentralPublicar.TipoAccion.IniciarPublicacionTotal) AndAlso Not EsAFuturo

        Dim NumeroConfig As Integer = 0
        Dim NumeroTotal As Integer = 0
        ' Counts only present config and total publications; partials and templates fall through
        ' the Select without being counted.
        For Each PublicacionCentral As BD_Publicacion In lista
            'Las publicaciones A Futuro no cuentan
            If (PublicacionCentral.EsAFuturo) Then
                Continue For
            End If

            Dim TipoInt As CmdDTO001_CentralPublicar.TipoPublicacion = CmdDTO001_CentralPublicar.Convierte(PublicacionCentral.TipoPublicacion)
            Select Case TipoInt
                Case CmdDTO001_CentralPublicar.TipoPublicacion.Config
                    NumeroConfig += 1
                Case CmdDTO001_CentralPublicar.TipoPublicacion.Total
                    NumeroTotal += 1
            End Select

        Next

        'regla 3: Comprobar si existe al menos un incremental
        If (GestionPaquetesConfiguracion AndAlso (NumeroConfig = 0)) Then
            If (PermitirBorrarConfigUltima) Then
                Return ("")
            End If
            Return ("SE NECESITA COMO MÍNIMO UNA PUBLICACIÓN DE CONFIGURACIÓN ACCESIBLE")
        End If

        ' Example: the cleaned list holds only deferred totals, so NumeroTotal is 0; a present
        ' IniciarPublicacionTotal is allowed, while a partial, or a deferred total, gets the
        ' error.
        If (NumeroTotal = 0) Then
            If (PermitirBorrarTotalUltima) Then
                Return ("")
            End If
            Return ("SE NECESITA COMO MÍNIMO UNA PUBLICACIÓN TOTAL ACCESIBLE")
        End If

        'regla 3.B: No existe otra plantilla con fecha posterior a la actual.
        If (TipoPublicacion <> CmdDTO001_CentralPublicar.TipoAccion.IniciarPublicacionConfig) Then
            For Each LastPub In lista.OrderBy(Function(x) x.FechaPublicacion).Reverse
                If (FechaPublicacion < LastPub.FechaPublicacion) Then
                    Return ("ERROR: EXISTE OTRA PUBLICACIÓN CON FECHA POSTERIOR")
                End If
                Exit For
            Next
        End If

        Return ("")
    End Function

    ''' <summary>
    ''' Walks the present publications newest first. HayParcial is set by each partial and cleared
    ''' by each total that is passed over, so it is True at the target total only when a partial
    ''' lies between it and the next newer total. Example with T3, P2, T1 newest first: deleting T1
    ''' fails because P2 depends on it. With T3, T2, deleting T2 passes the order checks because it
    ''' is the second total seen.
    ''' </summary>
    Public Shared Function PuedoBorrarAPresenteTotalParcial(ByVal Publicacion As BD_Publicacion, ByVal ListaPublicaciones As List(Of BD_Publicacion), ByVal MargenPermanencia As TimeSpan) As String
        Dim HayParcial As Boolean = False       'Se utiliza para borrar parciales
        Dim ContadorTotales As Integer = 0
        Dim ContadorParciales As Integer = 0
        For Each PublicacionCliente In ListaPublicaciones.OrderBy(Function(x) x.FechaPublicacion).Reverse
            'Las publicaciones A FUTURO no se analizan
            If (PublicacionCliente.EsAFuturo) Then
                Continue For
            End If

            Select Case PublicacionCliente.TipoPublicacion
                ' Matches the raw type code rather than going through Convierte; entries with any
                ' other code are neither counted nor able to match the target.
                Case "T"
                    'Si hay parciales posteriores no me la puedo cargar
                    ContadorTotales += 1
                    If Publicacion.Id = PublicacionCliente.Id Then
                        If (HayParcial) Then
                            Return ("ERROR: EXISTEN PUBLICACIONES PARCIALES ACTIVAS QUE DEPENDEN DE ESTA PUBLICACIÓN")
                        End If
                        ' A ContadorTotales of 1 means the target is the newest present total,
                        ' which must always stay.
                        If (ContadorTotales <= 1) Then
                            Return ("ERROR: NO SE PERMITE BORRAR LA PUBLICACIÓN TOTAL MÁS RECIENTE")
                        End If
                        ' Example with a one-day margin: a publication 20 hours old gives 20 h <=
                        ' 24 h and is refused; the message shows TotalDays, here 1.
                        If (Date.Now - Publicacion.FechaPublicacion <= MargenPermanencia) Then
                            Return ($"ERROR: LA PUBLICACIÓN NO DISPONEN DE LA ANTIGUEDAD MÍNIMA DE {MargenPermanencia.TotalDays} DÍAS PARA SER BORRADA")
                        End If
                        Return ("")
                    End If
                    HayParcial = False

                Case "P"
                    ContadorParciales += 1
                    HayParcial = True
                    If Publicacion.Id = PublicacionCliente.Id Then
                        ' The newest present partial is kept regardless of any totals that lie
                        ' after it.
                        If (ContadorParciales <= 1) Then
                            Return ("ERROR: NO SE PERMITE BORRAR LA PUBLICACIÓN PARCIAL MÁS RECIENTE")
                        End If
                        If (Date.Now - Publicacion.FechaPublicacion <= MargenPermanencia) Then
                            Return ($"ERROR: LA PUBLICACIÓN NO DISPONEN DE LA ANTIGUEDAD MÍNIMA DE {MargenPermanencia.TotalDays} DÍAS PARA SER BORRADA")
                        End If
                        Return ("")
                    End If

            End Select

        Next
        ' Reached when the target is deferred, has a code other than T or P, or is not in the
        ' list.
        Return ("ERROR: PUBLICACIÓN NO ENCONTRADA")
    End Function

    ''' <summary>
    ''' Only the newest total-or-partial entry in the whole list decides. The first T or P met,
    ''' newest first, is either the deferred target, which may be deleted, or any other entry, which
    ''' yields the error. Example: a deferred total dated next week plus the target dated tomorrow
    ''' means the target is refused.
    ''' </summary>
    Public Shared Function PuedoBorrarAFuturoTotalParcial(ByVal Publicacion As BD_Publicacion, ByVal ListaPublicaciones As List(Of BD_Publicacion)) As String

        For Each PublicacionCliente In ListaPublicaciones.OrderBy(Function(x) x.FechaPublicacion).Reverse
            'La ultima publicación a futuro puede ser para borrar
            If (PublicacionCliente.TipoPublicacion <> "T") AndAlso
               (PublicacionCliente.TipoPublicacion <> "P") Then
                Continue For
            End If

            'Unica publicación a futuro posterior a la actual
            If (Publicacion.Id = PublicacionCliente.Id) AndAlso (PublicacionCliente.EsAFuturo) Then
                Return ("")
            End If
            Return ("ERROR: SÓLO SE PUEDE BORRAR EL ÚLTIMO ENVÍO A FUTURO")

        Next
        ' Reached only when the list holds no T or P entries at all.
        Return ("PUBLICACIÓN NO ENCONTRADA")
    End Function

    ''' <summary>
    ''' Borra una publicación de configuración del registro de disponibles
    ''' Se borra: 
    '''  Si existe como mínimo otra publicación de tipo CONFIG en fecha de tiempo actual 
    '''  Si pasan X días desde que es accesible 
    ''' </summary>
    ''' <param name="Publicacion"></param>
    ''' <param name="ListaPublicaciones"></param>
    ''' <returns></returns>
    Public Shared Function PuedoBorrarAPresenteConfig(ByVal Publicacion As BD_Publicacion, ByVal ListaPublicaciones As List(Of BD_Publicacion), ByVal MargenPermanencia As TimeSpan) As String
        ' Despite its name, this counts present config publications, including the target itself
        ' when it is one.
        Dim NumeroTotales As Integer = 0
        For Each PublicacionCliente In ListaPublicaciones
            Dim TipoPub As CmdDTO001_CentralPublicar.TipoPublicacion = CmdDTO001_CentralPublicar.Convierte(PublicacionCliente.TipoPublicacion)
            If (TipoPub = CmdDTO001_CentralPublicar.TipoPublicacion.Config) AndAlso Not PublicacionCliente.EsAFuturo Then
                NumeroTotales += 1
            End If
            ' The age check fires as soon as the target is met, before the count over the rest of
            ' the list is complete.
            If (Publicacion.Id = PublicacionCliente.Id) AndAlso (Date.Now - Publicacion.FechaPublicacion <= MargenPermanencia) Then
                Return ($"ERROR: LA PUBLICACIÓN NO DISPONEN DE LA ANTIGUEDAD MÍNIMA DE {MargenPermanencia.TotalDays} DÍAS PARA SER BORRADA")
            End If
        Next
        ' At least two present configs are required so that one remains after the deletion.
        If (NumeroTotales <= 1) Then
            Return ("ERROR: HAY QUE MANTENER COMO MÍNIMO UNA PUBLICACIÓN DE CONFIGURACIÓN EN TIEMPO ACTUAL")
        End If
        Return ("")
    End Function

    ''' <summary>
    ''' Carga el listado de elementos ignorando a futuros y superseder
    ''' </summary>
    ''' <param name="Header"></param>
    ''' <returns></returns>
    Public Shared Function ElementosIxverenblesAhora(ByVal Header As CmdBdpParamHeader) As List(Of BD_Publicacion)
        Dim PubBig As BD_Publicacion = Nothing
        Dim PubConfig As BD_Publicacion = Nothing
        Dim PubTemplate As BD_Publicacion = Nothing
        Dim Dic As New HashSet(Of String)
        Dim ListaEnv As New List(Of BD_Publicacion)

        ' Filters the client list in memory only. Passing False means deferred flag changes and
        ' cleanup deletions are not written back, but entries the cleanup would delete are still
        ' left out of the result.
        Dim Resul As (List(Of BD_Publicacion), String) = NormalizaLimpiaPublicaciones(False, MiAplicacion.Instancia.BaseDatos.ClienteListaPublicaciones(Header))
        Dim LPublic As List(Of BD_Publicacion) = Resul.Item1

        ' Newest first, so the HashSet keeps the most recent present publication of each type
        ' code; the result holds at most one entry per code.
        For Each PubEnv In LPublic.OrderBy(Function(x) x.FechaPublicacion).Reverse

            'No se recogen publicaciones aplazadas
            If (PubEnv.EsAFuturo) Then
                Continue For
            End If

            'Solo se recoje la publicación más nueva de un tipo
            If Dic.Contains(PubEnv.TipoPublicacion) Then
                Continue For
            End If
            Dic.Add(PubEnv.TipoPublicacion)


            ListaEnv.Add(PubEnv)
        Next
        Return ListaEnv
    End Function

    ''' <summary>
    ''' Applies the same cleaning and newest-date check as PuedoPublicarTPC, without the
    ''' at-least-one rules, for template publications.
    ''' </summary>
    Public Shared Function PuedoPublicarPlantilla(ByVal TipoPublicacion As CmdDTO001_CentralPublicar.TipoAccion, ByVal Marca As String, ByVal Aplicacion As String, ByVal Empresa As Integer,
                                   ByVal FechaPublicacion As Date, ByVal EsAFuturo As Boolean, ByVal VersionDatos As Integer) As String
        'Generar Header
        Dim Header As New CmdBdpParamHeader(Marca, Aplicacion, Empresa)
        Dim lista As List(Of BD_Publicacion)
        Dim MsgError As String
        'Leer lista de publicaciones
        '**********************************************************************
        Dim Resul As (List(Of BD_Publicacion), String) = NormalizaLimpiaPublicaciones(True, MiAplicacion.Instancia.BaseDatos.CentralListaPublicaciones(Header))
        lista = Resul.Item1
        MsgError = Resul.Item2

        If (MsgError <> "") Then
            Return (MsgError)
        End If


        '1) No existe publicacion posterior a la que se publica. En el caso de un envio config se permite que sea posterior ya que se puede añadir una plantilla nueva
        If (TipoPublicacion <> CmdDTO001_CentralPublicar.TipoAccion.IniciarPublicacionConfig) Then
            ' Only the newest entry is compared; an empty list passes.
            For Each LastPub In lista.OrderBy(Function(x) x.FechaPublicacion).Reverse
                If (FechaPublicacion < LastPub.FechaPublicacion) Then
                    Return ("ERROR: EXISTE OTRA PUBLICACIÓN CON FECHA POSTERIOR")
                End If
                Exit For
            Next
        End If



        Return ("")
    End Function

    ''' <summary>
    ''' Reads the central list and only converts expired deferred entries, persisting that change.
    ''' It skips the cleanup pass, so the rules see every stored publication.
    ''' </summary>
    Public Shared Function PuedoBorrar(ByVal Publicacion As BD_Publicacion, ByVal Marca As String, ByVal Aplicacion As String, ByVal Empresa As Integer, ByVal MargenPermanencia As TimeSpan) As String
        'Generar Header
        Dim Header As New CmdBdpParamHeader(Marca, Aplicacion, Empresa)
        Dim lista As List(Of BD_Publicacion) = MiAplicacion.Instancia.BaseDatos.CentralListaPublicaciones(Header)
        Dim MsgError As String = NormalizaPublicacionesAFuturo(True, lista)
        If (MsgError <> "") Then
            Return (MsgError)
        End If

        Return (PuedoBorrar(Publicacion, lista, MargenPermanencia))
    End Function

    Public Shared Function PuedoBorrar(ByVal Publicacion As BD_Publicacion, ByVal ListaPublicaciones As List(Of BD_Publicacion), ByVal MargenPermanencia As TimeSpan) As String
        ' Totals and partials share the same checks, and a deferred config is always deletable. A
        ' type that Convierte does not map to one of these four gives a general error.
        Select Case CmdDTO001_CentralPublicar.Convierte(Publicacion.TipoPublicacion)
            Case CmdDTO001_CentralPublicar.TipoPublicacion.Plantilla
                If (Publicacion.EsAFuturo) Then
                    Return (PuedoBorrarAFuturoPlantilla(Publicacion, ListaPublicaciones))
                Else
                    Return (PuedoBorrarAPresentePlantilla(Publicacion, ListaPublicaciones, MargenPermanencia))
                End If

            Case CmdDTO001_CentralPublicar.TipoPublicacion.Total
                If (Publicacion.EsAFuturo) Then
                    Return (PuedoBorrarAFuturoTotalParcial(Publicacion, ListaPublicaciones))
                Else
                    Return (PuedoBorrarAPresenteTotalParcial(Publicacion, ListaPublicaciones, MargenPermanencia))
                End If

            Case CmdDTO001_CentralPublicar.TipoPublicacion.Parcial
                If (Publicacion.EsAFuturo) Then
                    Return (PuedoBorrarAFuturoTotalParcial(Publicacion, ListaPublicaciones))
                Else
                    Return (PuedoBorrarAPresenteTotalParcial(Publicacion, ListaPublicaciones, MargenPermanencia))
                End If

            Case CmdDTO001_CentralPublicar.TipoPublicacion.Config
                If (Publicacion.EsAFuturo) Then
                    Return ("")
                Else
                    Return (PuedoBorrarAPresenteConfig(Publicacion, ListaPublicaciones, MargenPermanencia))
                End If

            Case Else
                Return ("ERROR GENERAL")

        End Select
    End Function

    ''' <summary>
    ''' Counts present templates whose raw type code equals the target's, newest first. The newest
    ''' one with that code is never deleted; if two present entries share the code, the older can go
    ''' once it is past the margin.
    ''' </summary>
    Public Shared Function PuedoBorrarAPresentePlantilla(ByVal Publicacion As BD_Publicacion, ByVal ListaPublicaciones As List(Of BD_Publicacion), ByVal MargenPermanencia As TimeSpan) As String
        Dim Contador As Integer = 0
        For Each PublicacionCliente In ListaPublicaciones.OrderBy(Function(x) x.FechaPublicacion).Reverse
            'Las publicaciones A FUTURO no se analizan
            If (PublicacionCliente.EsAFuturo) Then
                Continue For
            End If

            'Procesar solo plantillas
            If CmdDTO001_CentralPublicar.Convierte(PublicacionCliente.TipoPublicacion) <> CmdDTO001_CentralPublicar.TipoPublicacion.Plantilla Then
                Continue For
            End If
            'Solo nos importan las publicaciones del mismo tipo
            If Publicacion.TipoPublicacion <> PublicacionCliente.TipoPublicacion Then
                Continue For
            End If
            Contador += 1
            If Publicacion.Id = PublicacionCliente.Id Then
                If (Contador <= 1) Then
                    Return ("ERROR: NO SE PERMITE BORRAR LA PUBLICACIÓN MÁS RECIENTE DE ESTA PLANTILLA")
                End If
                If (Date.Now - Publicacion.FechaPublicacion <= MargenPermanencia) Then
                    Return ($"ERROR: LA PUBLICACIÓN NO DISPONEN DE LA ANTIGUEDAD MÍNIMA DE {MargenPermanencia.TotalDays} DÍAS PARA SER BORRADA")
                End If
                Return ("")
            End If
        Next
        Return ("ERROR: PUBLICACIÓN NO ENCONTRADA")
    End Function

    ''' <summary>
    ''' Among deferred templates with the target's raw code, the first one met newest first decides:
    ''' only that newest one may be deleted.
    ''' </summary>
    Public Shared Function PuedoBorrarAFuturoPlantilla(ByVal Publicacion As BD_Publicacion, ByVal ListaPublicaciones As List(Of BD_Publicacion)) As String

        For Each PublicacionCliente In ListaPublicaciones.OrderBy(Function(x) x.FechaPublicacion).Reverse
            'La ultima publicación a futuro puede ser para borrar
            If Not PublicacionCliente.EsAFuturo Then
                Continue For
            End If
            'Procesar solo plantillas
            If CmdDTO001_CentralPublicar.Convierte(PublicacionCliente.TipoPublicacion) <> CmdDTO001_CentralPublicar.TipoPublicacion.Plantilla Then
                Continue For
            End If
            If Publicacion.TipoPublicacion <> PublicacionCliente.TipoPublicacion Then
                Continue For
            End If

            'Unica publicación a futuro posterior a la actual
            If (Publicacion.Id = PublicacionCliente.Id) AndAlso (PublicacionCliente.EsAFuturo) Then
                Return ("")
            End If
            Return ("ERROR: SÓLO SE PUEDE BORRAR LA ÚLTIMA PUBLICACIÓN A FUTURO")
        Next
        ' Returned when no deferred template with that code exists.
        Return ("PUBLICACIÓN NO ENCONTRADA")
    End Function
    ''' <summary>
    ''' Removes the local data folder first and the central database row only if that succeeded. A
    ''' failed folder deletion leaves the record in place, and the cleanup then keeps it in the
    ''' list.
    ''' </summary>
    Public Shared Function BorrarPublicacion(ByVal Publicacion As BD_Publicacion) As String
        'Borrar Datos Descarga
        Dim ErrorMsg As String = FileSystemUtils.BorrarCarpetaySubcarpetas(Publicacion.DirectorioDatosLocal)
        If (ErrorMsg <> "") Then
            Return (ErrorMsg)
        End If

        Return (MiAplicacion.Instancia.BaseDatos.CentralBorrarPublicacion(Publicacion.Id))

    End Function

    ''' <summary>
    ''' Normaliza las publicaciones futuras, dejando como no futuras aquéllas que se han quedado anteriores al presente
    ''' </summary>
    ''' <param name="ActualizarBD"></param>
    ''' <param name="ListaPublicaciones"></param>
    ''' <returns></returns>
    Public Shared Function NormalizaLimpiaPublicaciones(ByVal ActualizarBD As Boolean, ByVal ListaPublicaciones As List(Of BD_Publicacion)) As (List(Of BD_Publicacion), String)
        'Borrar publicaciones antiguas no accesibles
        Dim MyError As String = NormalizaPublicacionesAFuturo(ActualizarBD, ListaPublicaciones)
        If (MyError <> "") Then
            Return (ListaPublicaciones, MyError)
        End If

        ' Removals go to this copy, and PuedoBorrar is also evaluated against it, so each deletion
        ' changes the counts seen by older entries. Example with a one-day margin and present
        ' totals aged 0, 5 and 10 days: the newest is kept; the 5-day one is the second total and
        ' is deleted; the 10-day one then becomes the second total and is deleted too.
        Dim lista As New List(Of BD_Publicacion)(ListaPublicaciones)
        Try
            For Each PubBor In ListaPublicaciones.OrderBy(Function(x) x.FechaPublicacion).Reverse
                If (PubBor.EsAFuturo) Then
                    Continue For
                End If
                If (PuedoBorrar(PubBor, lista, MargenPermanenciaPublicacion) = "") Then
                    If ActualizarBD Then
                        ' When the database deletion fails, the entry stays in the copy and still
                        ' counts for later checks.
                        If (BorrarPublicacion(PubBor) = "") Then
                            lista.Remove(PubBor)
                        End If
                    Else
                        lista.Remove(PubBor)
                    End If

                End If

            Next
        Catch ex As Exception
            ' On an exception the uncleaned list is returned with the message; deletions already
            ' done in the database stay done.
            Return (ListaPublicaciones, ex.Message)
        End Try

        Return (lista, "")
    End Function


    ''' <summary>
    ''' Changes the flag on the list's own objects, so callers see the update even when ActualizarBD
    ''' is False. An exception stops the loop and leaves earlier changes applied.
    ''' </summary>
    Public Shared Function NormalizaPublicacionesAFuturo(ByVal ActualizarBD As Boolean, ByVal ListaPublicaciones As List(Of BD_Publicacion)) As String
        Dim FechaActual As Date = Date.Now
        Try
            'Por cada publicación a futuro que sea anterior a la fecha actual, pasarla a publicación accesible
            For Each Pub In ListaPublicaciones.OrderBy(Function(x) x.FechaPublicacion)
                'Si no aplazada, o es posterior a los actuales, continuar
                If Not Pub.EsAFuturo OrElse Pub.FechaPublicacion >= FechaActual Then
                    Continue For
                End If
                'Ponemos a False el campo futuro y lo grabamos en la BD
                Pub.EsAFuturo = False
                If ActualizarBD Then
                    MiAplicacion.Instancia.BaseDatos.CentralUpdatePublicacion(Pub)
                End If
            Next
        Catch ex As Exception
            Return (ex.Message)
        End Try
        Return ("")

    End Function

End Class
