Imports System.Windows.Forms

' Esta clase nos servira para gestionar todas nuestras tablas cabecera y lineas asociadas

Public Class zMantenimiento
    Implements IDisposable


    Private disposedValue As Boolean = False
    ''' <summary>
    ''' Arrays sized with nTablas run from 0 to 11, twelve slots. Reading, clearing, error listing
    ''' and the single-level save all skip slot 0.
    ''' </summary>
    Private Const nTablas As Integer = 11  ' <--------------------------------------------


    ' El conjunto de Datatables principales para nuestro registro
    Public Cab As DataTable
    Public Lin(nTablas) As DataTable
    Public FiltroOrderBy(nTablas) As String

    ' Excepciones al intentar leer informacion de disco, en memoria o en objetos datatable
    Public Enum TipoExcep
        Ninguna = 0
        HayErroresDeCabecera = 1
        HayErroresDeLinea = 2
        ErrorDeBloqueo = 3
        ExcepcionCapturada = 4
        ExcepcionUpdate = 5
    End Enum
    Public CadenaExcepcion As String = ""
    Public TipoExcepcion As TipoExcep

    ' Son mtos, pero que no se van a utilizar para actualizar datos en disco
    ' sino que solamente para gestinar localmente un conjunto de datos
    Public Transaccionable As Boolean = True ' Indica si no hay que trsnsaccionar la actualizacion de datos
    ''' <summary>
    ''' Set True by disk reads and False by the DataRow_ and Objeto_ memory methods. It stays False
    ''' until the next disk read and is passed as EsDeDisco to the save hooks.
    ''' </summary>
    Public ProcesoEnDisco As Boolean = True
    ''' <summary>
    ''' Checked even for forced raises, so it silences CambioCabecera completely.
    ''' </summary>
    Public BloquearEventoCambioCabecera As Boolean ' Bloquear el arranque del evento publico CambioCabecera


    ' Estos eventos van a recoger el evento correspondiente del Datatable con la finalidad de realizar
    ' algun trabajo previo o posterior al mismo
    Public Event CambioCabecera(ByVal muTabla As String, ByVal muCampo As String, ByVal muValor As String)
    Event ActualizaVisualizacionErrores()


    ''' <summary>
    ''' Used through zClsBloqueoToken in Using blocks; the handlers return early while EstadoBloqueo
    ''' reports true.
    ''' </summary>
    Protected BloqueoEventos As New zClsBloqueoBase() ' Para denegar el comportamiento de los eventos
    Public LinOrden(nTablas) As String         'Control de ordenacion de las filas en las lineas
    Public LinOrdenGrupo(nTablas) As String    'Permitira renumerar por grupo de campos, y no toda la coleccion
    ''' <summary>
    ''' Group given to a row added through the grid.
    ''' </summary>
    Public LinOrdenGrupoActivo As Integer      'Guarda temporalmente el grupo activo 
    Public IgnorarAutocalculoLineas(nTablas) As Boolean 'Omite la asignacion de un valor correlativo en la clave primaria
    Public DuplicarConEventoAntes As Boolean    ' Guardar el valor del parametro de los eventos antes y despues
    Public DuplicarConEventoDespues As Boolean  ' en la duplicacion del registro
    Public SolicitarConformacionUsuarioDuplicado As Boolean = True


    ' El constructor iniciara un tableadapter que gestionara el dataset
    Public Sub New(Optional ByVal xIndiceBD As Integer = 0)
        Call _InicializaVariablesGenerales()
        Call _ConfiguraConexion(Nothing, xIndiceBD, Nothing)

        ' Line adapters are created later, in EnlaceLineas.
        TaCab = _DameNuevoTableAdapter()
    End Sub


    ' Constructor usado cuando se quiere especificar una conexion a una BD externa
    Public Sub New(ByVal C As zClsAplicacion.ConexBdp, Optional ByVal xIndiceBD As Integer = 0)
        Call _InicializaVariablesGenerales()
        Call _ConfiguraConexion(C, xIndiceBD, Nothing)

        TaCab = _DameNuevoTableAdapter()
    End Sub


    ' Constructor usado cuando se quiere especificar una cadena de conexion directa a una BD externa
    Public Sub New(ByVal CadenaConexion As String)
        Call _InicializaVariablesGenerales()
        Call _ConfiguraConexion(Nothing, 0, CadenaConexion)

        TaCab = _DameNuevoTableAdapter()
    End Sub

    Private Sub _InicializaVariablesGenerales()

        Dim Cx As Integer
        For Cx = 0 To nTablas
            ' -1 marks a slot with no level yet; AddTablaANivel relies on it.
            NivelTablasAsociadas(Cx) = -1
            _MaxNumeroLinea(Cx) = 0
        Next
    End Sub

    Private Sub _ConfiguraConexion(ByVal C As zClsAplicacion.ConexBdp, ByVal xIndiceBD As Integer, ByVal CadenaConexion As String)

        ConexBD = C
        IndiceBD = xIndiceBD
        CadConexBD = CadenaConexion
    End Sub

    Private Function _DameNuevoTableAdapter() As zTableAdapter

        Dim ta As zTableAdapter

        ' A direct connection string takes priority over ConexBD and IndiceBD.
        If (CadConexBD IsNot Nothing) Then
            ta = New zTableAdapter(CadConexBD)
        Else
            ta = New zTableAdapter(ConexBD, IndiceBD)
        End If

        Return ta
    End Function

    Public Sub ReiniciarConexionBD()
        If TaCab IsNot Nothing Then TaCab.Dispose()
        TaCab = _DameNuevoTableAdapter()

        If TaConexion IsNot Nothing Then
            TaConexion.Dispose()
            TaConexion = Nothing
        End If

        ' Only slots that already have an adapter get a new one; EnlaceLineas creates the others.
        For Cx As Integer = 0 To TaLin.GetUpperBound(0)
            If (TaLin(Cx) IsNot Nothing) Then
                TaLin(Cx).Dispose()
                TaLin(Cx) = _DameNuevoTableAdapter()
            End If
        Next
    End Sub

    Public Sub ReiniciarConexionBD(ByVal C As zClsAplicacion.ConexBdp, Optional ByVal xIndiceBD As Integer = 0)

        Call _ConfiguraConexion(C, xIndiceBD, Nothing)
        ReiniciarConexionBD()
    End Sub

    Public Sub ReiniciarConexionBD(ByVal CadenaConexion As String)

        Call _ConfiguraConexion(Nothing, 0, CadenaConexion)
        ReiniciarConexionBD()
    End Sub

    ' La vision tipada de la cabecera o linea, podra ser implementada por clases descendientes
    Protected Overridable Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
    End Sub
    Protected Overridable Sub EnlaceTipadoLineas(nTabla As Integer, ByRef dr As DataRow)
    End Sub

    ' Esta rutina se utiliza para validar los datos en un campo. El mismo se abre en un formulario

    Protected Overridable Sub ValidarCampoCabecera(ByRef dc As DataColumn, ByRef dr As DataRow,
                                               ByRef ValorPropuesto As Object, ByRef cadError As String)
    End Sub
    Protected Overridable Sub ValidarCampoLineas(nTabla As Integer, ByRef dc As DataColumn, ByRef dr As DataRow,
                                               ByRef ValorPropuesto As Object, ByRef cadError As String)
    End Sub

    ' Permite validar todo el conjunto y resumir en un mensaje de error
    Protected Overridable Sub ValidarTablaLineas(nTabla As Integer)
    End Sub


    ' Estas rutinas se utilizan para rellenar la informacion de los datos a partir de parametros definidos. 
    ' Se podrian implantar por parte de clases que esten construidas a partir de esta
    Protected Overridable Sub CalcularCampoCabecera(ByRef dc As DataColumn, ByRef dr As DataRow)

    End Sub
    Protected Overridable Sub CalcularCampoLineas(nTabla As Integer, ByRef dc As DataColumn, ByRef dr As DataRow)

    End Sub
    Protected Overridable Sub CalcularTablaLineas(nTabla As Integer)

    End Sub

    ' Este procedimiento lo utilizan algunos clientes, por lo tanto debemos dejarlo fijo y no marcado como 
    ' obsoleto
    Protected Overridable Sub CalcularTablaLineas2(nTabla As Integer, LinBorrada As Boolean, LinAnyadida As Boolean, ColModificada As String)

    End Sub

    Protected Overridable Sub BloquearCampoCabecera(ByRef dc As DataColumn, ByRef dr As DataRow, ByRef CadBloqueo As String)

    End Sub
    Protected Overridable Sub BloquearCampoLineas(nTabla As Integer, ByRef dc As DataColumn, ByRef dr As DataRow, ByRef CadBloqueo As String)

    End Sub

    Public Overridable Function BloquearBorradoLineasDesdeGrid(ByVal drx As DataRow()) As String
        Return ""
    End Function

    Protected Overridable Sub ValoresInicialesCabecera(ByRef dr As DataRow)

    End Sub
    Protected Overridable Sub ValoresInicialesLineas(nTabla As Integer, ByRef dr As DataRow)

    End Sub
    Protected Overridable Sub AntesBorrarLinea(nTabla As Integer, ByRef dr As DataRow)

    End Sub
    Protected Overridable Sub DespuesBorrarLinea(nTabla As Integer, ByRef dr As DataRow)

    End Sub

    ' Debemos dejarlo fijo y no marcar como obsoleto
    Protected Overridable Sub ValidarConexionesBD()

    End Sub

    ' Informacion posterior a la lectura
    Protected Overridable Sub DespuesLeerDisco()

    End Sub

    ' Eventos posteriores y anteriores a una grabacion en la base de datos
    Protected Overridable Sub AntesDeGrabarEnDiscoOMemoria(EsDeDisco As Boolean, ByRef Cancel As Boolean, ByRef MsgError As String)

    End Sub
    Protected Overridable Sub DespuesDeGrabarEnDiscoOMemoria(EsDeDisco As Boolean)

    End Sub
    Protected Overridable Sub DespuesDeGrabarEnDiscoOMemoriaCancelable(EsDeDisco As Boolean, ByRef CancelarTransaccion As Boolean)

    End Sub

    ' Evento previo y posterior a borrar en cabecera o lineas en BD
    Protected Overridable Sub AntesDeBorrar(ByRef Cancel As Boolean, ByRef MsgError As String)

    End Sub
    Protected Overridable Sub DespuesDeBorrar(ByRef CancelarTransaccion As Boolean)

    End Sub

    ' Informamos del ultimo cambio realizado sobre el conjunto de tablas asociadas
    Protected Overridable Sub DespuesCambioCabecera(ByVal muTabla As String, ByVal muCampo As String, ByVal muValor As String)

    End Sub

    Protected Overridable Sub SiguienteCodigo(ColumnasClave() As String, ByRef ValoresClave() As Object)
        Dim ts As zTableAdapter = _DameNuevoTableAdapter()
        Dim op As Object


        ' The last key element receives the value returned by the UltimoCodigo query, and
        ' IncrementaVectorValoresClave then adds one. Example: a returned 17 in an Integer or
        ' Decimal key becomes 18. A query returning Nothing leaves the array unchanged.
        op = ts.UtilEscalarMulticlave(zTableAdapter.TaCmdUtil.UltimoCodigo, Cab.TableName, ColumnasClave, ValoresClave)
        ts.Dispose()

        If (op Is Nothing) Then
            Return
        End If

        If (ValoresClave Is Nothing) Then
            Return
        End If

        ' The array is changed in place, so the caller's array sees the new code.
        ValoresClave(ValoresClave.GetUpperBound(0)) = op

        Call IncrementaVectorValoresClave(ValoresClave)
    End Sub

    Public Overridable Function PermitirEditar() As Boolean
        Return True
    End Function
    Public Overridable Function PermitirBorrar() As Boolean
        Return True
    End Function
    Public Overridable Function PermitirNuevo() As Boolean
        Return True
    End Function
    Public Overridable Function PermitirSiguienteCodigo() As Boolean
        Return True
    End Function

    Public Overridable Sub AntesDeEditar(EsDeDisco As Boolean, ByRef Cancel As Boolean)

    End Sub
    Public Overridable Sub AntesDeCancelar(EsDeDisco As Boolean, ByRef Cancel As Boolean)

    End Sub
    Public Overridable Sub CargarListados(sl As zClsSelectorListados, Optional ByVal FormularioLlamada As Form = Nothing)

    End Sub


    Protected Sub EnlaceCabecera(ByVal xCab As DataTable)

        If Cab IsNot Nothing Then
            RemoveHandler Cab.ColumnChanged, AddressOf zEventoColumnChangedCabecera
        End If

        Cab = xCab

        ' Constraints are switched off on the whole DataSet so partly filled rows can be held
        ' while editing.
        If Cab.DataSet IsNot Nothing Then
            Cab.DataSet.EnforceConstraints = False
        End If

        AddHandler Cab.ColumnChanged, AddressOf zEventoColumnChangedCabecera

        Call zInicializaDefaultValues(xCab)
    End Sub

    ' El conjunto de Datatables lineas. El nivel permite estructurar multinivels para grabaciones
    ' correctas (abans cal esborrar les lineas fils i despres les de nivell superior)
    Protected Sub EnlaceLineas(ByVal nTabla As Integer, ByVal xLin As DataTable, Optional ByVal Nivel As Integer = 0)

        ' Defaults are set before the handlers are attached.
        Call zInicializaDefaultValues(xLin)

        ' Handlers come off the previously linked table, so re-linking through EnlazaConDataSet
        ' neither leaves the old table wired nor fires twice.
        If Lin(nTabla) IsNot Nothing Then
            RemoveHandler Lin(nTabla).ColumnChanged, AddressOf zEventoColumnChangedLinea
            RemoveHandler Lin(nTabla).TableNewRow, AddressOf zEventoTableNewRow
            RemoveHandler Lin(nTabla).RowChanged, AddressOf zEventoRowChanged
            RemoveHandler Lin(nTabla).RowDeleted, AddressOf zEventoRowDeleted
            RemoveHandler Lin(nTabla).RowDeleting, AddressOf zEventoRowDeleting
        End If

        AddHandler xLin.ColumnChanged, AddressOf zEventoColumnChangedLinea
        AddHandler xLin.TableNewRow, AddressOf zEventoTableNewRow
        AddHandler xLin.RowChanged, AddressOf zEventoRowChanged
        AddHandler xLin.RowDeleted, AddressOf zEventoRowDeleted
        AddHandler xLin.RowDeleting, AddressOf zEventoRowDeleting

        Lin(nTabla) = xLin

        ' Cada Tabla de lineas puede tener un adapter propio (para grabar un elemento de la asociacion con otra BD)
        If TaLin(nTabla) Is Nothing Then
            TaLin(nTabla) = _DameNuevoTableAdapter()
        End If

        ' Holds the highest slot linked, not a count. Loops over 1..mNumTablasAsociadas still skip
        ' empty slots.
        If mNumTablasAsociadas < nTabla Then
            mNumTablasAsociadas = nTabla
        End If

        Call AddTablaANivel(nTabla, Nivel)
    End Sub

    ' Mantiene el conjunto de tablas jerarquizadas por niveles
    Private Sub AddTablaANivel(ByVal nTabla As Integer, ByVal Nivel As Integer)

        ' A table's level is set only the first time it is linked. Later calls, such as
        ' EnlazaConDataSet passing 0, keep the original level.
        If NivelTablasAsociadas(nTabla) < 0 Then
            NivelTablasAsociadas(nTabla) = Nivel

            If Nivel > 0 Then
                HayMultiNivelLineas = True
            End If

            If TblAsoc Is Nothing Then
                ReDim TblAsoc(Nivel)
            End If

            If Nivel > TblAsoc.GetUpperBound(0) Then
                ReDim Preserve TblAsoc(Nivel)
            End If

            ' TblAsoc(level) lists table slots in link order. Example: table 1 at level 0, table 2
            ' at level 1 and table 3 at level 0 give {{1, 3}, {2}}.
            If TblAsoc(Nivel) Is Nothing Then
                ReDim TblAsoc(Nivel)(0)
                TblAsoc(Nivel)(0) = nTabla
            Else
                Dim ub As Integer = TblAsoc(Nivel).GetUpperBound(0) + 1
                ReDim Preserve TblAsoc(Nivel)(ub)
                TblAsoc(Nivel)(ub) = nTabla
            End If
        End If
    End Sub


    Public Sub EnlazaConDataSet(ByVal DS As DataSet)

        ' Relies on Cab and Lin already being linked, because tables are matched by name in DS.
        Call EnlaceCabecera(DS.Tables(Cab.TableName))

        Dim Cx As Integer
        For Cx = 0 To Lin.GetUpperBound(0)
            If Lin(Cx) IsNot Nothing Then
                Call EnlaceLineas(Cx, DS.Tables(Lin(Cx).TableName), 0)
            End If
        Next

        DsEnlace = DS
    End Sub

    Public Function RefDataTable(ByVal NombreDataTable As String) As DataTable
        If Cab.TableName = NombreDataTable Then
            Return Cab
        End If

        Dim Cx As Integer
        For Cx = 0 To Lin.GetUpperBound(0)
            If Lin(Cx) IsNot Nothing Then
                If Lin(Cx).TableName = NombreDataTable Then
                    Return Lin(Cx)
                End If
            End If
        Next

        Return Nothing
    End Function

    Public Function Referencia() As zMantenimiento
        Return Me
    End Function

    ' Esta rutina se utiliza para permitir utilizar una nueva clave. El registro puede existir o no, 
    ' pues puede ser un registro tomado de una lista, o bien uno nuevo, en cualquier caso se extrae
    ' el acceso al mismo para poder utilizarlo
    Public Function NuevoConBloqueo(ByVal ParamArray Codigo() As Object) As Boolean


        If Bloquear(Codigo) = False Then

            CadenaExcepcion = Traducs.Traducs.Traduc(7865)
            TipoExcepcion = TipoExcep.ErrorDeBloqueo
            Return False
        End If

        Call zNuevoInterno(Codigo)

        ' ForzarLanzamientoCambioCabecera raises CambioCabecera even under the token, while the
        ' token keeps the row and column handlers muted.
        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            Call ForzarLanzamientoCambioCabecera()
        End Using

        Return True
    End Function

    ' Nuevo con bloqueo automatico. Buscara el siguiente hueco libre si detecta que esta bloqueado
    Public Function NuevoConBloqueoAutocodigo(Optional ByVal sWhere As String = "") As Boolean
        Dim Codigo(0) As Object
        Dim Prueba As Integer
        Dim IntentosMax As Integer
        Dim Bloqueado As Boolean

        Codigo(0) = AutocodigoCodigoUnitario(sWhere) 'Autocodigo

        IntentosMax = 10

        ' Up to eleven keys are tried (Prueba 0 to 10). Example: a last code of 40 starts at 41
        ' and stops at 51 at most. Codigo(0) is Decimal, hence CDec.
        Do
            Bloqueado = Bloquear(Codigo)
            If Not Bloqueado Then
                Codigo(0) = CDec(Codigo(0)) + 1
            End If
            Prueba += 1
        Loop While Not Bloqueado And Prueba <= IntentosMax

        If Not Bloqueado Then
            CadenaExcepcion = Traducs.Traducs.Traduc(7865)
            TipoExcepcion = TipoExcep.ErrorDeBloqueo
            Return False
        End If

        Call zNuevoInterno(Codigo)

        Using New zClsBloqueoToken(BloqueoEventos)
            Call ForzarLanzamientoCambioCabecera()
        End Using

        Return True
    End Function

    ' Obtiene el siguiente codigo disponible y crea un registro virtual
    Public Function NuevoConAutocodigo(ByVal ColumnasClave() As String, ByVal ValoresClave() As Object) As Boolean
        Dim ValoresNulos As Boolean

        Call SiguienteCodigo(ColumnasClave, ValoresClave)

        ' A missing code leaves a virtual record without a key and returns False.
        If ValoresClave Is Nothing Then
            ValoresNulos = True
        Else
            For Each v As Object In ValoresClave
                If v Is Nothing Then
                    ValoresNulos = True
                    Exit For
                End If
            Next
        End If

        If ValoresNulos = False Then
            Call NuevoVirtual(ValoresClave)
            Return True
        Else
            Call NuevoVirtual()
            Return False
        End If

    End Function


    ' Esta rutina se utiliza para permitir utilizar una nueva clave. El registro puede existir o no, 
    ' pues puede ser un registro tomado de una lista, o bien uno nuevo, en cualquier caso se extrae
    ' el acceso al mismo para poder utilizarlo
    Public Sub Nuevo(ByVal ParamArray Codigo() As Object)

        ' Any earlier lock is released. NuevoSinDesbloquear keeps it, e.g. after a separate
        ' Bloquear.
        Call Desbloquear()
        Call zNuevoInterno(Codigo)

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            Call ForzarLanzamientoCambioCabecera()
        End Using
    End Sub
    Public Sub NuevoSinDesbloquear(ByVal ParamArray Codigo() As Object)

        Call zNuevoInterno(Codigo)

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            Call ForzarLanzamientoCambioCabecera()
        End Using
    End Sub

    ' Esta funcion dependera de que intente leer de disco, si no lo logra se creara 
    ' una nueva fila en las tablas asociadas
    Public Sub Leer_o_Nuevo(ByVal ParamArray Codigo() As Object)

        Dim Existe As Boolean

        ' Read under the token so loaded values are not validated.
        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            Existe = zLeerInterno(Codigo)
        End Using

        If Existe = False Then
            Call zNuevoInterno(Codigo)
        End If

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            Call ForzarLanzamientoCambioCabecera()
        End Using
    End Sub

    ' Hace un nuevo o un leer, pero con control de bloqueo
    Public Function Leer_o_Nuevo_ConBloqueo(ByVal ParamArray Codigo() As Object) As Boolean

        If Bloquear(Codigo) = False Then

            CadenaExcepcion = Traducs.Traducs.Traduc(7865)
            TipoExcepcion = TipoExcep.ErrorDeBloqueo
            Return False
        End If

        Dim Existe As Boolean
        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            Existe = zLeerInterno(Codigo)
        End Using

        If Existe = False Then
            Call zNuevoInterno(Codigo) ' Crea nuevo
        End If

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            Call ForzarLanzamientoCambioCabecera()
        End Using

        Return True
    End Function

    Private Sub zNuevoInterno(ByVal ParamArray Codigo() As Object)

        Dim dr As DataRow
        Dim nClaves, Cx As Integer

        SoyRegistroVirtual = False
        Call LimpiarInterno()
        ' Relaxing null rules before NewRow lets the row be added with only key values filled.
        Call ForzarAceptacionNulosDeCabecera()

        dr = Cab.NewRow
        Call EnlaceTipadoCabecera(dr)

        ' Asigna valores por defecto si corresponde
        Call ValoresInicialesCabecera(dr)

        ' Crea registro con la clave primaria
        If Cab.PrimaryKey.GetUpperBound(0) <= Codigo.GetUpperBound(0) Then
            nClaves = Cab.PrimaryKey.GetUpperBound(0)
        Else
            nClaves = Codigo.GetUpperBound(0)
        End If

        ' Key values are written after ValoresInicialesCabecera, so they win over any initial
        ' value. Only min(key columns, values) columns are filled. Example: a two-column key with
        ' one value sets only the first; with no values none is set, and HayDatos then returns
        ' False.
        For Cx = 0 To nClaves
            dr(Cab.PrimaryKey(Cx).Ordinal) = Codigo(Cx) ' Rellena valores de clave primaria
        Next

        Cab.Rows.Add(dr)

        ' Inicializa el numero de linea autocalculado
        Call _InicializarContadorMaxNumeroLinea()
    End Sub

    ' Hay algunas tablas de cabecera que se recalculan y modifican su estructura 
    ' creada en tiempo de diseño
    Public Sub ForzarAceptacionNulosDeCabecera()

        If Cab Is Nothing Then
            Return
        End If

        ' Inside a DataSet the constraint switch is enough, and the columns keep their
        ' AllowDBNull. A standalone table has no such switch, so every column is made nullable.
        If Not Cab.DataSet Is Nothing Then
            Cab.DataSet.EnforceConstraints = False
            Return
        End If

        For Each dc As DataColumn In Cab.Columns
            dc.AllowDBNull = True
        Next
    End Sub
    ' Esta rutina se utiliza para tener preparado en memoria un registro cabecera 
    ' a pesar de que no exista aun en la BD
    Public Sub NuevoVirtual(ByVal ParamArray Codigo() As Object)

        ' A virtual record makes HayDatos return False, so it counts as not yet stored.
        Call Nuevo(Codigo)
        SoyRegistroVirtual = True
    End Sub

    ' Obtiene el valor de la variable de control de las tablas asociadas
    Public ReadOnly Property NumTablasAsociadas As Integer
        Get
            Return mNumTablasAsociadas
        End Get
    End Property

    ' Indica si la cabecera tiene datos
    Public Function HayDatos() As Boolean
        If SoyRegistroVirtual = True Then
            Return False
        End If

        If Cab.Rows.Count <= 0 Then
            Return False
        End If

        If ClavePrimariaCorrecta() = False Then
            Return False
        End If

        Return True
    End Function

    ' Borrara todas las lineas y la cabecera de los mtos que cuelguen de ella
    Public Sub Limpiar()

        Using New zClsBloqueoToken(BloqueoEventos)
            Call LimpiarInterno()

            Call ForzarLanzamientoCambioCabecera()
        End Using
    End Sub

    Private Sub LimpiarInterno()

        If Lin IsNot Nothing Then
            ' Slot 0 of Lin is not cleared.
            For Cx As Integer = 1 To mNumTablasAsociadas
                If Lin(Cx) IsNot Nothing Then Lin(Cx).Clear()
            Next
        End If

        If Cab IsNot Nothing Then
            Cab.Clear()
        End If
    End Sub

    ' Comprueba la validacion sin cambiar el valor de la cabecera
    Public Sub ComprobarValidacion(ByVal Campo As String, ByVal ValorPropuesto As Object)
        If Cab.Rows.Count > 0 Then

            Dim dc As DataColumn = Cab.Columns(Campo)
            If dc IsNot Nothing Then
                Call zValidarCampoCabecera(Cab.Rows(0), dc, ValorPropuesto)
            End If
        End If
    End Sub

    ' Esta funcion suministra la lista de errores encontrados en la cabecera o en el registro de lineas que 
    ' hayan provocado alguna excepcion lanzando el evento HayError
    Public Function ListaErroresValidacion() As String
        Dim dc As DataColumn
        Dim c_Err As String = "" ' Cadena de errores

        ' Header errors are returned alone. Line errors are examined only when the header is
        ' clean, and then only for the first table with errors.
        If Cab.HasErrors = True Then
            Dim dr As DataRow = Cab.Rows(0)

            If dr.RowError <> "" Then
                c_Err += "[ " & dr.RowError & " ]" & vbCrLf
            End If

            For Each dc In dr.GetColumnsInError
                c_Err += dc.Caption & " -> " & dr.GetColumnError(dc) & vbCrLf
            Next

            Return c_Err
        End If

        For Cx As Integer = 1 To NumTablasAsociadas
            If Lin(Cx) IsNot Nothing Then
                If Lin(Cx).HasErrors = True Then
                    Dim dr As DataRow = Nothing

                    ' Errors on deleted rows are cleared while searching for the first live row in
                    ' error.
                    For Each dr In Lin(Cx).GetErrors
                        If dr.RowState <> DataRowState.Deleted Then
                            Exit For
                        Else
                            dr.ClearErrors()
                        End If
                    Next

                    ' dr is the last row visited. When every row in error was deleted, its errors
                    ' are gone and the current text is returned.
                    If dr.RowState = DataRowState.Deleted Then
                        Return c_Err
                    End If

                    ' Muestra las columnas con errores en las lineas
                    Dim dcs As DataColumn() = dr.GetColumnsInError

                    ' Como he borrado todos los errores de las filas en borrado deberia quedarme sin errores 
                    If dcs.Length = 0 Then
                        dr.ClearErrors()
                    End If

                    For Each dc In dcs
                        c_Err += dc.Caption & " -> " & dr.GetColumnError(dc)
                    Next

                    Return c_Err
                End If
            End If
        Next

        Return c_Err
    End Function

    ' Esta rutina lista todos los errores que se encuentran en todas las tablas del mantenimiento
    Public Function RapportErroresMantenimiento() As String

        ' Returns "" for a virtual record, an empty header or an incomplete key, even when rows
        ' hold errors.
        If HayDatos() = False Then
            Return ""
        End If

        Dim Lst As New List(Of String)

        Dim c_Err As String = ""

        Call RapportErroresDataRow(Lst, Cab.Rows(0))

        For Cx As Integer = 1 To NumTablasAsociadas
            If Lin(Cx) IsNot Nothing Then
                If Lin(Cx).HasErrors = True Then
                    Lst.Add(String.Format("----- " & Traducs.Traducs.Traduc(8033) & " {0} -----", Cx)) ' Tabla {0}
                    Call RapportErroresDataTable(Lst, Lin(Cx))
                End If
            End If
        Next

        For Each item As String In Lst
            c_Err += item & vbCrLf
        Next

        Return c_Err
    End Function

    ' Permite enviar todos los datatable del mantenimiento y recopilar errores en una lista
    Public Sub RapportErroresDataTable(Ls As List(Of String), Dt As DataTable)
        If Dt Is Nothing Then
            Return
        End If

        If Not Dt.HasErrors Then
            Return
        End If

        Dim dr As DataRow

        For Each dr In Dt.GetErrors
            Call RapportErroresDataRow(Ls, dr)
        Next
    End Sub

    ' Permite enviar todos los datarow del mantenimiento y recopilar errores en una lista
    Public Sub RapportErroresDataRow(Ls As List(Of String), dr As DataRow)
        If dr.HasErrors = True Then

            ' Si el dr esta marcado para borrado quitamos los errores
            If dr.RowState = DataRowState.Deleted Then
                ' Errors on deleted rows are removed, not reported.
                dr.ClearErrors()
                Return
            End If


            ' Apuntamos los errores generales (si los hay)
            If dr.RowError <> "" Then
                Call RapportErroresDataColumn(Ls, dr, Nothing)
            End If

            Dim dc As DataColumn
            ' Apuntamos las columnas con error en las lineas
            Dim dcs As DataColumn() = dr.GetColumnsInError

            ' COmo he borrado todos los errores de las filas en borrado no deberia quedarme sin errores 
            If dcs.Length = 0 Then
                ' A row whose RowError was just reported but has no column errors gets all its
                ' marks removed.
                dr.ClearErrors()
                Return
            End If

            For Each dc In dcs
                Call RapportErroresDataColumn(Ls, dr, dc)
            Next

            Return
        End If
    End Sub

    Public Sub RapportErroresDataColumn(Ls As List(Of String), dr As DataRow, dc As DataColumn)
        If dc Is Nothing Then
            Dim Lerr = ListaErroresDeColumna(dr.RowError)

            For Each Str As String In Lerr
                Ls.Add(Str)
            Next
        Else
            Dim Lerr = ListaErroresDeColumna(dr.GetColumnError(dc))
            Dim Cad As String

            For Each Str As String In Lerr
                ' Example: caption Cant, value 0 and message X give "<Cant> = 0 -> X".
                Cad = String.Format("<{0}> = {1} -> {2}", dc.Caption, dr(dc), Str)

                Ls.Add(Cad)
            Next
        End If
    End Sub

    Private Function ListaErroresDeColumna(ByVal sError As String) As String()
        ' Strips both error markers and splits on CRLF, one message per entry. Example: "{-A-}"
        ' CRLF "<-B->" CRLF gives "A" and "B". Any "->" or "<-" inside a message is removed too.
        sError = sError.Replace("{-", "")
        sError = sError.Replace("-}", "")
        sError = sError.Replace("<-", "")
        sError = sError.Replace("->", "")

        Return sError.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

    End Function

    Public Function HayErroresEnClavePrimaria() As Boolean
        If Cab.HasErrors = True Then
            Dim dc As DataColumn
            ' Requires a header row whenever Cab has errors.
            Dim dr As DataRow = Cab.Rows(0)

            For Each dc In Cab.PrimaryKey
                If dr.GetColumnError(dc) <> "" Then
                    Return True
                End If
            Next
        End If

        Return False
    End Function

    ' Verifica si el conjunto de columnas numericas tienen valor
    Public Function ValoresValidos(ByVal dr As DataRow, ByVal ParamArray Nombre() As String) As Boolean
        Return zDatos.ValoresValidos(dr, Nothing, Nombre)
    End Function
    Public Function ValoresValidos(ByVal dr As DataRow, ByVal dc As DataColumn, ByVal ParamArray Nombre() As String) As Boolean
        Return zDatos.ValoresValidos(dr, dc, Nombre)
    End Function

    ' Se utiliza en el evento Validate para comprobar la calidad de los datos
    Public Function PuedoValidar(ByVal dr As DataRow, ByVal CadError As String, ByVal ParamArray Nombre() As String) As Boolean
        Return PuedoValidar(dr, Nothing, CadError, Nombre)
    End Function

    ''' <summary>
    ''' Returns False for a row without a Default version, such as a deleted one. It also returns
    ''' False when dc is given but is not in Nombre, or when any listed column is null. On True,
    ''' earlier CadError marks are cleared from those columns, and the row, message and columns are
    ''' stored for ActivaError. Typical use: If PuedoValidar(...) AndAlso condition Then
    ''' ActivaError().
    ''' </summary>
    Public Function PuedoValidar(ByVal dr As DataRow, ByVal dc As DataColumn, ByVal CadError As String, ByVal ParamArray Nombre() As String) As Boolean
        Dim Encontrada As Boolean = False

        ' La fila debe tener datos
        If Not dr.HasVersion(DataRowVersion.Default) Then Return False

        ' Si se indica columna debe pertenecer al grupo de columnas
        If dc IsNot Nothing Then
            For Cx As Integer = 0 To UBound(Nombre)
                If dc.ColumnName = Nombre(Cx) Then
                    Encontrada = True
                End If
            Next

            If Not Encontrada Then Return False
        End If

        ' Todas las columnas deben tener valor
        For Cx As Integer = 0 To UBound(Nombre)
            If dr.IsNull(Nombre(Cx)) Then Return False
        Next

        ' Quitamos el error anterior y guardamos los datos para ActivaError
        Call ErrorDeColumna(dr, CadError, False, Nombre)

        ErrorMultiDr = dr
        ErrorMultiCadena = CadError
        ErrorMultiColumns = Nombre

        Return True
    End Function

    ' Rutina generica para activar/desactivar un error sobre una columna (continuacion a PuedoValidar)
    ' Permite la existencia de varios errores en una misma llamada. El activar a False de la ultima columna
    ' borra todas los errores anteriores
    Public Sub ActivaError(Optional ByVal ExtensionErroresNumericos As String = "")

        If ExtensionErroresNumericos = "" Then
            Call ErrorDeColumna(ErrorMultiDr, ErrorMultiCadena, True, ErrorMultiColumns)
            Return
        End If

        ' An extension is only appended to numbered messages, so the "[n]" prefix still matches in
        ' zErrorGeneralQuitar and the extended text is cleared by the base message. Example: "[3]
        ' X" with " Y" is stored as "{-[3] X Y-}". An unnumbered message with an extension sets no
        ' error at all.
        If zErrorConNumero(ErrorMultiCadena) <> "" Then
            Call ErrorDeColumna(ErrorMultiDr, ErrorMultiCadena & ExtensionErroresNumericos, True, ErrorMultiColumns)
        End If
    End Sub

    ' Rutina generica para activar/desactivar un error sobre una columna
    Public Sub ErrorDeColumna(ByVal dr As DataRow, ByVal CadenaError As String, ByVal HayError As Boolean, ByVal ParamArray Nombre() As String)

        ' Removing before setting keeps the same message from appearing twice on one column.
        For Cx As Integer = 0 To UBound(Nombre)

            ' Borramos la de errores generales y columnas
            Call zErrorGeneralQuitar(dr, Nombre(Cx), CadenaError)

            ' Si toca ponemos los errores generales y columnas
            If HayError Then
                Call zErrorGeneralPoner(dr, Nombre(Cx), CadenaError)
            End If
        Next
    End Sub

    ' Incrementa el contenido de un vector de controles de claves primarias para una nueva copia
    Public Sub IncrementaVectorValoresClave(ByVal ValoresClave() As Object)

        If ValoresClave Is Nothing Then Return

        Dim Valor As Object

        ' Only the last element changes. Example: {"A", 7} becomes {"A", 8}, and a Date moves one
        ' day. Other types, such as String, stay as they are.
        Dim Cx As Integer = ValoresClave.GetUpperBound(0)

        Valor = ValoresClave(Cx)

        If Valor Is Nothing Then Return

        If TypeOf Valor Is Decimal Then Valor = CDec(Valor) + 1
        If TypeOf Valor Is Integer Then Valor = CInt(Valor) + 1
        If TypeOf Valor Is Date Then Valor = CDate(Valor).AddDays(1)

        ' DBNull becomes a starting value (1, 1D or today) chosen by the type of Cab.Columns(Cx),
        ' the column at the same position as the last array element. If that lookup fails the
        ' value stays DBNull.
        If Valor Is DBNull.Value Then
            Try
                Dim S As String = Cab.Columns(Cx).DataType.Name
                If S = "Decimal" Then Valor = 1D
                If S = "Integer" OrElse S = "Int32" Then Valor = 1
                If S = "DateTime" Then Valor = Date.Today
            Catch ex As Exception

            End Try
        End If

        ValoresClave(Cx) = Valor
    End Sub



    ' Activa o desactiva los mensajes de error de la conexion
    Public Property MostrarMensajesError() As Boolean
        Get
            ' With no header adapter the getter reports True. The setter also applies to every
            ' line adapter.
            If TaCab Is Nothing Then Return True
            Return TaCab.MostrarMensajesError
        End Get
        Set(ByVal value As Boolean)
            If TaCab IsNot Nothing Then TaCab.MostrarMensajesError = value

            If TaLin IsNot Nothing Then
                For Each ta As zTableAdapter In TaLin
                    If ta IsNot Nothing Then ta.MostrarMensajesError = value
                Next
            End If
        End Set
    End Property

    Public Function LeerConBloqueo(ByVal IgnorarErrorLectura As Boolean, ByVal ParamArray Codigos() As Object) As Boolean

        If Bloquear(Codigos) = False Then

            CadenaExcepcion = Traducs.Traducs.Traduc(7865)
            TipoExcepcion = TipoExcep.ErrorDeBloqueo
            Return False
        End If

        Dim LeerConExito As Boolean

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            LeerConExito = zLeerInterno(Codigos)

            Call ForzarLanzamientoCambioCabecera()

            Call DespuesLeerDisco()
        End Using

        ' When IgnorarErrorLectura is True the lock is kept, and True is returned even if nothing
        ' was read.
        If IgnorarErrorLectura Then Return True

        If LeerConExito = False Then
            Call Desbloquear()
        End If

        Return LeerConExito
    End Function

    ' Con el codigo y las columnas de la clave primaria rellena una tabla datatable y la asocia al mantenimiento
    Public Function Leer(ByVal ParamArray Codigos() As Object) As Boolean

        ' Leer never keeps a lock.
        Call Desbloquear()

        Dim LeerConExito As Boolean

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            LeerConExito = zLeerInterno(Codigos)

            Call ForzarLanzamientoCambioCabecera()

            Call DespuesLeerDisco()
        End Using

        Return LeerConExito
    End Function

    ' Este proceso no gestiona el desbloqueo del Datarow por que puede interesar mantenerlo
    Public Function LeerSinDesbloquear(ByVal ParamArray Codigos() As Object) As Boolean
        Dim LeerConExito As Boolean

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            LeerConExito = zLeerInterno(Codigos)
            Call ForzarLanzamientoCambioCabecera()
            Call DespuesLeerDisco()
        End Using

        Return LeerConExito
    End Function

    ' Rutina interna de lectura
    Private Function zLeerInterno(ByVal Codigos() As Object) As Boolean

        SoyRegistroVirtual = False
        ProcesoEnDisco = True

        Call LimpiarInterno()

        ' Cargamos las tablas asociadas
        TaCab.FillMulticlave(Cab, "*", Cab.TableName, "", Cab.PrimaryKey, Codigos, "", False, True)

        If Cab.Rows.Count > 0 Then
            Call EnlaceTipadoCabecera(Cab.Rows(0))
        End If

        For Cx As Integer = 1 To mNumTablasAsociadas
            If TaLin(Cx) IsNot Nothing Then
                ' Each line table is filled with the header key values together with its own
                ' PrimaryKey columns. The leading line key columns therefore hold the header key
                ' in the same order.
                TaLin(Cx).FillMulticlave(Lin(Cx), "*", Lin(Cx).TableName, "", Lin(Cx).PrimaryKey, Codigos, FiltroOrderBy(Cx), False, True)
            End If
        Next


        ' Asignamos el numero de linea automatico
        Call _InicializarContadorMaxNumeroLinea()

        ' An incomplete key counts as not found.
        Return HayDatos()
    End Function

    Public Function ExisteRegistroEnDisco(ByVal ParamArray Codigos() As Object) As Boolean
        ' Uses a throwaway table, so the loaded record is left untouched.
        Dim Dtb As New DataTable()
        TaCab.FillMulticlave(Dtb, "*", Cab.TableName, "", Cab.PrimaryKey, Codigos, "", False, True)

        If Dtb.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function LeerNavegacion(ByVal Tipo As zTableAdapter.CmdNaveg, ByVal Columna As String, ByVal ValorColumna As String) As Integer


        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            LeerNavegacion = zLeerNavegacionInterno(Tipo, Columna, ValorColumna)

            Call ForzarLanzamientoCambioCabecera()

            Call DespuesLeerDisco()
        End Using
    End Function

    Private Function zLeerNavegacionInterno(ByVal Tipo As zTableAdapter.CmdNaveg, ByVal Columna As String, ByVal ValorColumna As String) As Integer

        Dim Codigo As String
        Dim Cx As Integer

        SoyRegistroVirtual = False
        ProcesoEnDisco = True

        ' Con el codigo y las columnas de la clave primaria rellena una tabla datatable y la asocia al mantenimiento
        TaCab.FillNavegacion(Tipo, Cab, Columna, ValorColumna, "")

        If HayDatos() Then

            Call EnlaceTipadoCabecera(Cab.Rows(0))

            ' Lines are fetched by the first column of the loaded header row, matched against the
            ' first key column of each line table. This path only fits a single-column header key
            ' stored in column 0. The function always returns 0.
            Codigo = Cab.Rows(0).Item(0).ToString

            For Cx = 1 To mNumTablasAsociadas
                If TaLin(Cx) IsNot Nothing Then
                    TaLin(Cx).FillNavegacion(zTableAdapter.CmdNaveg.Exacto, Lin(Cx), ClavePrimariaLineas_Columna(Cx), Codigo, FiltroOrderBy(Cx))
                End If
            Next
        End If

        Call _InicializarContadorMaxNumeroLinea()

        Return 0
    End Function

    Public Function LeerNavegacionMulticlave(ByVal Tipo As zTableAdapter.CmdNaveg, ByVal Columnas() As String,
                                             ByVal ValoresColumna() As Object, Optional ByVal Pivote As Integer = -1) As Integer


        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            LeerNavegacionMulticlave = zLeerNavegacionInternoMulticlave(Tipo, Columnas, ValoresColumna, Pivote)

            Call ForzarLanzamientoCambioCabecera()

            Call DespuesLeerDisco()
        End Using
    End Function

    Private Function zLeerNavegacionInternoMulticlave(ByVal Tipo As zTableAdapter.CmdNaveg, ByVal Columnas() As String,
                                                      ByVal ValoresColumna() As Object, Optional ByVal Pivote As Integer = -1) As Integer
        Dim Valores() As Object
        Dim Cx As Integer

        SoyRegistroVirtual = False
        ProcesoEnDisco = True

        ' Con el codigo y las columnas de la clave primaria rellena una tabla datatable y la asocia al mantenimiento
        TaCab.FillNavegacionMulticlave(Tipo, Cab, Columnas, ValoresColumna, Pivote, "")

        If HayDatos() Then

            Call EnlaceTipadoCabecera(Cab.Rows(0))

            Valores = ClavePrimariaCabecera_Valores()

            For Cx = 1 To mNumTablasAsociadas
                If TaLin(Cx) IsNot Nothing Then
                    Dim ub As Integer = Cab.PrimaryKey.GetUpperBound(0)
                    Dim ColsLinea(ub) As String

                    For i As Integer = 0 To ub
                        ' Each line table contributes its first key columns, as many as the header
                        ' key has. A line table with fewer key columns throws here.
                        ColsLinea(i) = Lin(Cx).PrimaryKey(i).ColumnName
                    Next


                    TaLin(Cx).FillNavegacionMulticlave(zTableAdapter.CmdNaveg.Exacto, Lin(Cx), ColsLinea, Valores, -1, FiltroOrderBy(Cx))
                End If
            Next
        End If

        Call _InicializarContadorMaxNumeroLinea()

        Return 0
    End Function

    'Comprueba si todo esta correcto y devuelve un false si hay fallo
    Public Function ComprobarSiTodoBien() As Boolean

        ' Clears earlier exception state. Non-nullable header nulls are filled before the error
        ' check, but that does not remove marks already set.
        CadenaExcepcion = ""
        TipoExcepcion = TipoExcep.Ninguna

        ' Deben existir datos en la cabecera
        If (Cab Is Nothing) OrElse (Cab.Rows.Count = 0) Then

            CadenaExcepcion = Traducs.Traducs.Traduc(8034) & " " & vbCrLf & "<NOTHING>"
            TipoExcepcion = TipoExcep.HayErroresDeCabecera
            Return False
        End If

        ' Hay un problema. Si utilizamos este metodo en caso de error en la cabecers
        ' se generara un error en la cabecera que bloqueara la potencial insercion de 
        ' lineas. Por tanto controlaremos los nulos en la cabecera con valores por 
        ' defecto para que no provoque error por carencias injustificadas
        Call zControlaNulosFila(Cab.Rows(0))


        ' Debe estar correcta la cabecera
        If Cab.HasErrors Then
            CadenaExcepcion = Traducs.Traducs.Traduc(8034) & " " & vbCrLf & ListaErroresValidacion()
            TipoExcepcion = TipoExcep.HayErroresDeCabecera
            Return False
        End If


        ' Debe estar correcta las lineas si es que existe
        For Cx As Integer = 1 To mNumTablasAsociadas

            If Lin(Cx) IsNot Nothing Then
                If Lin(Cx).HasErrors = True Then
                    ' Reports only the first line table in error.
                    CadenaExcepcion = String.Format(Traducs.Traducs.Traduc(8035), Cx) & vbCrLf & ListaErroresValidacion()
                    TipoExcepcion = TipoExcep.HayErroresDeLinea
                    Return False
                End If
            End If
        Next


        Return True
    End Function

    ' Indica si hay posibilidad de grabar (evento Antes de Grabar, y validez de la informacion del DS)
    Public Function PuedoGrabar(Optional ByVal ConEventoAntes As Boolean = True) As Boolean

        Dim Cancel As Boolean = False

        If Not ComprobarSiTodoBien() Then
            Return False
        End If

        If ConEventoAntes Then
            ' CadenaExcepcion is passed ByRef so the hook can give the reason it cancels.
            Call AntesDeGrabarEnDiscoOMemoria(ProcesoEnDisco, Cancel, CadenaExcepcion)
            If Cancel = True Then
                Return False
            End If
        End If

        Return True
    End Function


    Public Function Grabar(Optional ByVal ForzarDesactivarTransaccion As Boolean = False,
                           Optional ByVal DesbloquearAlGrabar As Boolean = True,
                           Optional ByVal ConEventoAntes As Boolean = True,
                           Optional ByVal ConEventoDespues As Boolean = True) As Boolean

        Dim Retorno As Boolean
        Dim Usar_Transaccion As Boolean = True
        Dim Confirmar As Boolean = False

        If Not PuedoGrabar(ConEventoAntes) Then
            Return False
        End If

        ' Decide si Grabamos en modo transaccion o no
        Using bloq As New zClsBloqueoToken(BloqueoEventos)

            ' Si no hay tablas no hay transaction posible
            If mNumTablasAsociadas = 0 Then Usar_Transaccion = False

            ' Si esta forzado a no trasaccionar no se hace
            If ForzarDesactivarTransaccion = True Then Usar_Transaccion = False

            ' Si en el ADO esta definido de otra manera preponderamos
            If Not Transaccionable Then Usar_Transaccion = False

            ' A transaction is used only when at least one line table is linked, the caller did
            ' not force it off, and Transaccionable is True. All three must hold.
            If Usar_Transaccion Then

                ' Graba los datos con transacciones
                Using Transac As zTransaction = zTransactionManager.NewTransaction(zTransactionManager.TipoTransaccion.Nueva_o_Existente)
                    ' Runs under the event token opened above, so row changes made by the adapter
                    ' updates do not trigger validation or recalculation hooks.
                    Retorno = zGrabarInterno()

                    If Retorno Then
                        If ConEventoDespues Then
                            Try
                                Call DespuesDeGrabarEnDiscoOMemoriaCancelable(ProcesoEnDisco, Confirmar)
                            Catch ex As Exception
                                Call zActivaError(ex.Message, TipoExcep.ExcepcionCapturada)
                                Confirmar = True
                            End Try

                            ' Confirmar is a cancel flag: the hook sets it to True to make Grabar
                            ' return False, and Complete is then skipped. Exceptions from this
                            ' hook are recorded and count as cancelling. This hook is never
                            ' called on the non-transactional path.
                            If Confirmar Then Retorno = False
                        End If
                    End If

                    If Retorno Then Transac.Complete()
                End Using

            Else

                ' Graba los datos sin transacciones
                Retorno = zGrabarInterno()
            End If
        End Using

        ' This hook runs after the transaction block and outside the event token, so writes it
        ' makes to the tables do raise events. Its exceptions are shown, not rethrown, and do not
        ' change the result.
        If Retorno Then
            If ConEventoDespues Then
                Try
                    Call DespuesDeGrabarEnDiscoOMemoria(ProcesoEnDisco)
                Catch ex As Exception
                    If MostrarMensajesError Then
                        zInterCU.MessageBoxOk(ex.Message, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                    End If
                End Try
            End If
        End If

        ' The lock is released whether or not the save succeeded.
        If DesbloquearAlGrabar Then
            Call Desbloquear()
        End If

        Return Retorno
    End Function

    ' Rutina de grabacion sin transacciones
    Private Function zGrabarInterno() As Boolean

        Dim Retorno As Boolean
        Dim i1, i2, i3 As Integer

        Retorno = False

        Try

            ' Grabamos los datos
            If Cab.Rows.Count > 0 Then
                ' The header is written before any line table so new line rows find their parent
                ' row already inserted.
                TaCab.Update(Cab)
                ' The adapter reports failures through ErrorCodigo rather than throwing, so every
                ' Update must be followed by this check. A non-zero code stops the save and is
                ' stored as ExcepcionUpdate.
                If Not zCompruebaErrorTa(TaCab) Then
                    Return False
                End If
            End If


            ' Borrado o insercion o modificacion de las filas de las lineas
            ' Como pueden existir multiples niveles debemos borrar primero los niveles superiores al primero
            ' y a continuacion ir siguiendo el orden DESC del nivel ( borrar primero niveles inferiores )
            ' Una vez borrados debemos insertar primero los datos del primer nivel y luego ir por grupos ASC


            If HayMultiNivelLineas = False Then ' Acceso optimizado para lineas con solo un nivel

                ' Single-level path: each line table is updated once with all its row states, in
                ' slot order 1..mNumTablasAsociadas. Empty slots are skipped and Lin(0) is never
                ' written here.
                For i1 = 1 To mNumTablasAsociadas ' No grabamos la tabla 0
                    If Lin(i1) Is Nothing Then Continue For
                    If Lin(i1).Rows.Count > 0 Then
                        TaLin(i1).Update(Lin(i1))
                        If Not zCompruebaErrorTa(TaLin(i1)) Then
                            Return False
                        End If
                    End If
                Next

            Else  ' Acceso optimizado para lineas con varios niveles
                ' (se requiere cierta logica de tratamiento de estos niveles)
                ' Borrado de tablas lineas (no borramos las cabeceras !)

                For i1 = TblAsoc.GetUpperBound(0) To 0 Step -1 ' Val 0 para grabar tb algunos datos de las cabeceras!
                    If TblAsoc(i1) Is Nothing Then Continue For
                    ' Multi-level save, pass one: only Deleted rows, from the deepest level down
                    ' to level 0, so child rows leave the database before the rows above them. The
                    ' header was already updated above. Example: table 2 at level 1 and table 1 at
                    ' level 0 delete in order 2, then 1.
                    For i2 = 0 To TblAsoc(i1).GetUpperBound(0)
                        i3 = TblAsoc(i1)(i2)
                        TaLin(i3).Update(Lin(i3).Select("", "", DataViewRowState.Deleted))
                        If Not zCompruebaErrorTa(TaLin(i3)) Then
                            Return False
                        End If
                    Next
                Next

                ' Insercion de la cabecera y las lineas

                For i1 = 0 To TblAsoc.GetUpperBound(0) ' Val 0 para grabar tb algunos datos de las cabeceras!
                    If TblAsoc(i1) Is Nothing Then Continue For
                    ' Pass two goes from level 0 upwards, so parents are inserted or modified
                    ' before their children. Select() without arguments returns current rows only,
                    ' with deleted ones excluded. Example: table 1, then table 2.
                    For i2 = 0 To TblAsoc(i1).GetUpperBound(0)
                        i3 = TblAsoc(i1)(i2)
                        TaLin(i3).Update(Lin(i3).Select)
                        If Not zCompruebaErrorTa(TaLin(i3)) Then
                            Return False
                        End If
                    Next
                Next
            End If

            Retorno = True

        Catch ex As Exception
            ' Exceptions are not rethrown; the message lands in CadenaExcepcion and the caller
            ' only sees False. Inside Grabar this leaves the transaction without Complete.
            Call zActivaError(ex.Message, TipoExcep.ExcepcionCapturada)
        End Try

        Return Retorno
    End Function

    ' Realizara el borrado de las lineas y la cabecera del mantenimiento de la BD
    Public Function Borrar(Optional ByVal ForzarDesactivarTransaccion As Boolean = False,
                           Optional ByVal ConEventoAntes As Boolean = True,
                           Optional ByVal ConEventoDespues As Boolean = True) As Boolean

        Dim Cancel As Boolean
        Dim Retorno As Boolean
        Dim Usar_Transaccion As Boolean = True
        Dim Confirmar As Boolean = False

        If ConEventoAntes Then
            ' CadenaExcepcion is passed ByRef so the hook can give the reason it cancels.
            Call AntesDeBorrar(Cancel, CadenaExcepcion)
            If Cancel = True Then
                Return False
            End If
        End If

        ' Decide si Grabamos en modo transaccion o no
        Using bloq As New zClsBloqueoToken(BloqueoEventos)

            ' Si no hay tablas no hay transaction posible
            If mNumTablasAsociadas = 0 Then Usar_Transaccion = False

            ' Si esta forzado a no trasaccionar no se hace
            If ForzarDesactivarTransaccion = True Then Usar_Transaccion = False

            ' Si en el ADO esta definido de otra manera preponderamos
            If Not Transaccionable Then Usar_Transaccion = False

            If Usar_Transaccion Then

                ' Graba los datos con transacciones
                Using Transac As zTransaction = zTransactionManager.NewTransaction(zTransactionManager.TipoTransaccion.Nueva_o_Existente)
                    Retorno = zBorrarInterno()

                    If Retorno = True Then
                        If ConEventoDespues Then
                            Call DespuesDeBorrar(Confirmar)
                            ' Same cancel convention as in Grabar: a True flag skips Complete.
                            If Confirmar = True Then Retorno = False
                        End If
                    End If

                    If Retorno = True Then Transac.Complete()
                End Using

            Else

                ' Graba los datos sin transacciones
                Retorno = zBorrarInterno()
                If Retorno Then
                    If ConEventoDespues Then
                        ' Without a transaction the deletion is already done, so the flag set by
                        ' the hook is ignored.
                        Call DespuesDeBorrar(Confirmar)
                    End If

                End If
            End If
        End Using

        ' The lock is released even when deletion fails or DespuesDeBorrar cancels it. A cancel
        ' from AntesDeBorrar returns earlier and keeps the lock.
        Call Desbloquear()
        Return Retorno
    End Function

    ' Rutina de borrado de datos interna
    Private Function zBorrarInterno() As Boolean

        Dim Retorno As Boolean
        Dim i1, i2, i3 As Integer
        Dim D() As DataRow

        Retorno = False
        CadenaExcepcion = ""
        TipoExcepcion = TipoExcep.Ninguna

        Try

            ' With no line table linked TblAsoc is Nothing, and only the header is deleted.
            If Not TblAsoc Is Nothing Then

                ' esborrem MULTI FILES
                For i1 = TblAsoc.GetUpperBound(0) To 0 Step -1
                    If TblAsoc(i1) Is Nothing Then Continue For
                    For i2 = 0 To TblAsoc(i1).GetUpperBound(0)
                        i3 = TblAsoc(i1)(i2)
                        ' Select() returns a snapshot array. Iterating it instead of Rows lets
                        ' Delete take Added rows out of the collection without breaking the loop.
                        D = Lin(i3).Select

                        For Each dr As DataRow In D
                            dr.Delete()
                        Next

                        ' Each table goes to the database right away, deepest level first, so
                        ' children are gone before their parents and the header goes last.
                        TaLin(i3).Update(Lin(i3))
                        If Not zCompruebaErrorTa(TaLin(i3)) Then
                            Return False
                        End If
                    Next
                Next
            End If

            ' Borramos la cabecera
            If Cab IsNot Nothing AndAlso Cab.Rows.Count > 0 Then
                ' Only row 0 is deleted; the header table holds a single record.
                Cab.Rows(0).Delete()
                TaCab.Update(Cab)
                If Not zCompruebaErrorTa(TaCab) Then
                    Return False
                End If
            End If

            Retorno = True

        Catch ex As Exception
            Call zActivaError(ex.Message, TipoExcep.ExcepcionCapturada)
        End Try

        ' Inicializa el numero de linea autocalculado
        Call _InicializarContadorMaxNumeroLinea()

        Return Retorno
    End Function

    Public Sub Cancelar()

        ' Reloads from the database, discarding changes in memory. A virtual or empty record is
        ' left as it is.
        Call Desbloquear(True)

        If HayDatos() Then
            Call Leer(ClavePrimariaCabecera_Valores())
        End If
    End Sub

    ' Realiza una conexion sobre una columna de la tabla CAB ( retorna error si no encuentra la clave )
    ' Se utiliza en los eventos Validate de las columnas (no desbloquea el row original)
    Public Sub Conex(ByVal Campo As String, ByVal TablaLectura As String, ByVal CampoLectura As String,
                     Optional ByVal IgnorarValor As Object = Nothing)
        Dim Tabla As String
        Dim Valor As String
        Dim CadError As String = Traducs.Traducs.Traduc(7392)

        ' Acts only while the header column named Campo is being validated, that is, when called
        ' from ValidarConexionesBD. Calls for other columns are ignored, so one override can check
        ' several columns in turn.
        If nTblConexion = 0 AndAlso Campo = DcConexion.ColumnName Then

            ' Cota el valor a chequear 'X' y la tabla y columna de referencia, TablaY y ColumnaY
            Valor = DrConexion(DcConexion).ToString

            ' Quitamos todos los errores controlados "*" en el campo
            Call zErrorGeneralQuitar(DrConexion, Campo, CadError)

            ' Miramos si debes ignorar la conex
            If IgnorarValor IsNot Nothing Then
                ' Ignoring happens after the earlier error was removed, so an ignored value leaves
                ' the column free of this error. Values are compared as strings.
                If Valor = IgnorarValor.ToString Then Return
            End If

            ' The lookup adapter is created on first use with this object's connection settings
            ' and kept until the connection is reset or the object is disposed.
            If TaConexion Is Nothing Then TaConexion = _DameNuevoTableAdapter()

            ' Hacemos colt b = "SELECT COUNT(*) FROM TablaY WHERE (ColumnaY='X')"
            Tabla = "SELECT COUNT(*)" & vbCrLf &
            "FROM " & TablaLectura & vbCrLf &
            "WHERE (" & CampoLectura & " = '" & Valor.Replace("'", "''") & "' )"

            ' Table and column names go into the SQL text as given. Only the value has its single
            ' quotes doubled, e.g. D'Or is sent as 'D''Or'. A count of zero adds the general error
            ' to the column.
            If TaConexion.EjecutarEscalarInt(Tabla) <= 0 Then
                ' No existe el registro que buscamos
                Call zErrorGeneralPoner(DrConexion, Campo, CadError)
            End If
        End If
    End Sub

    ' Realiza una conexion sobre una columna de la tabla TBL(nTabla) ( retorna error si no encuentra la clave )
    Public Sub ConexTbl(ByVal nTabla As Integer, ByVal Campo As String, ByVal TablaLectura As String, ByVal CampoLectura As String,
                        Optional IgnorarValor As String = "")
        Dim Tabla As String
        Dim Valor As String
        Dim CadError As String = Traducs.Traducs.Traduc(7392)

        If nTblConexion = nTabla AndAlso Campo = DcConexion.ColumnName Then

            ' Cota el valor a chequear 'X' y la tabla y columna de referencia, TablaY y ColumnaY
            Valor = DrConexion(DcConexion).ToString

            ' Quitamos todos los errores controlados "*" en el campo
            Call zErrorGeneralQuitar(DrConexion, Campo, CadError)

            ' An empty IgnorarValor ignores nothing, so an empty value cannot be exempted here.
            If IgnorarValor = "" OrElse Valor <> IgnorarValor Then
                If TaConexion Is Nothing Then TaConexion = _DameNuevoTableAdapter()


                ' Hacemos colt b = "SELECT COUNT(*) FROM TablaY WHERE (ColumnaY='X')"
                Tabla = "SELECT COUNT(*)" & vbCrLf &
                        "FROM " & TablaLectura & vbCrLf &
                        "WHERE (" & CampoLectura & " = '" & Valor.Replace("'", "''") & "' )"

                If TaConexion.EjecutarEscalarInt(Tabla) <= 0 Then
                    ' No existe el registro que buscamos
                    Call zErrorGeneralPoner(DrConexion, Campo, CadError)
                End If
            End If
        End If
    End Sub

    ' Indica si Hay posibilidad de bloqueo y existe en el Dr una fila editada de bloqueo
    Public Function PuedoBloquear(ByVal ParamArray Nombre() As String) As Boolean

        ' Only meaningful inside BloquearCampoCabecera or BloquearCampoLineas, while DrDeBloq and
        ' DcDeBloq point at the column being validated. Elsewhere it returns False.
        If DrDeBloq Is Nothing Then Return False
        If DcDeBloq Is Nothing Then Return False

        ' Verifica si la columna pertenece al grupo de permitidos
        Dim l As Boolean

        For Cx As Integer = 0 To UBound(Nombre)
            If DcDeBloq.ColumnName = Nombre(Cx) Then
                l = True
                Exit For
            End If
        Next

        If l = False Then Return False

        ' Verifica si el valor es diferente del indicado
        ValorDeBloq = UltimoValorEditado(DrDeBloq, DcDeBloq)
        ' A null earlier value leaves nothing to restore, so no lock is reported.
        If ValorDeBloq Is DBNull.Value Then Return False

        Return True
    End Function

    ' Indica si Hay posibilidad de bloqueo y existe en el Dr una fila editada de bloqueo pero
    ' hay que sacarla de las columnas permitidas
    Public Function PuedoBloquearTodoSalvo(ByVal ParamArray Nombre() As String) As Boolean

        If DrDeBloq Is Nothing Then Return False
        If DcDeBloq Is Nothing Then Return False

        ' Verifica si la columna pertenece al grupo de NO permitidos
        For Cx As Integer = 0 To UBound(Nombre)
            If DcDeBloq.ColumnName = Nombre(Cx) Then
                Return False
            End If
        Next

        ' Verifica si el valor es diferente del indicado
        ValorDeBloq = UltimoValorEditado(DrDeBloq, DcDeBloq)
        If ValorDeBloq Is DBNull.Value Then Return False

        Return True
    End Function

    Public Function ValorDeBloqueo() As Object
        Return ValorDeBloq
    End Function

    Private DrDeBloq As DataRow
    Private DcDeBloq As DataColumn
    Private ValorDeBloq As Object
    ''' <summary>
    ''' Set by zValidarCampoLinea before a lock restore and cleared by the next RowChanged.
    ''' </summary>
    Private IgnorarRowChangePorBloqueo As Boolean

    Public Function UltimoValorEditado(ByVal dr As DataRow, ByVal dc As DataColumn) As Object

        ' Current is tried before Proposed, so while a change is still pending this yields the
        ' value being replaced, which the lock handlers write back. A null Current falls back to
        ' Proposed. Both null give DBNull, which PuedoBloquear treats as nothing to lock.
        If dr.HasVersion(DataRowVersion.Current) AndAlso Not dr.IsNull(dc, DataRowVersion.Current) Then
            Return dr(dc, DataRowVersion.Current)
        End If
        If dr.HasVersion(DataRowVersion.Proposed) AndAlso Not dr.IsNull(dc, DataRowVersion.Proposed) Then
            Return dr(dc, DataRowVersion.Proposed)
        End If
        Return DBNull.Value
    End Function

    Public Function UltimoValorEditado(ByVal dr As DataRow, ByVal sColum As String) As Object
        Dim dc As DataColumn = dr.Table.Columns(sColum)
        Return UltimoValorEditado(dr, dc)
    End Function


    ' Rutina global de permuta de pato para las bases de datos de imagenes
    Public Shared Sub AsignarPathImagen(ByVal Dr As DataRow, ByVal Campo As String, Optional ByVal ForzarRutaRelativa As Boolean = True)

        Dim RutaEnt As String = ""
        Dim D As OpenFileDialog
        Dim DRes As DialogResult


        D = New OpenFileDialog() ' Creamos un objeto dialogo

        If Not Dr.IsNull(Campo) Then RutaEnt = zClsGraf.RutaGrafico_Desrelativiza(Dr(Campo).ToString) 'Primera aproximacion

        RutaEnt = zClsGraf.RutaGrafico_Buscar(RutaEnt, DRes)

        If DRes = DialogResult.OK Then
            Dr(Campo) = RutaEnt
        End If
    End Sub

    ' Rutina global de permuta de pato para las bases de datos de imagnes-clientes
    Public Shared Sub AsignarPathImagenRemota(ByVal Dr As DataRow, ByVal Campo As String, ByVal Identificador As String,
                                             Optional Xmax As Integer = 0, Optional Ymax As Integer = 0)
        Dim F As New ClsFotografia()

        F.FicheroFoto = Identificador & ".jpg"

        If F.CapturarImagen("", False, Xmax, Ymax, False) Then

            If F.GrabarImagen(Nothing, "") Then
                ' The stored value is "#" followed by the file name, e.g. "#A12.jpg" for
                ' identifier A12.
                Dr(Campo) = "#" & F.FicheroFoto
            End If
        End If
    End Sub

    ' Rutina que cambia la clave principal. Se utiliza cuando hemos insertado una cabecera y 
    ' una o multiples lineas y despues queremos renumerar los registros. Se utilizara previamente a una 
    ' actualizacion de la BD. Por tanto no debe utilizarse en otro contexto.
    ' La clave puede ser validada sin necesidad de insercion previa, por tanto sera una prueba 
    ' de generacion de datos de clave nueva consistente en saltos de items en las lineas del grid,
    ' para crearla a posteriori una vez se conozca el codigo de alta en la BD
    Public Sub CambiarClavePrincipal(ByVal ParamArray Codigo() As Object)

        Dim t As Integer
        Dim Cx As Integer
        Dim dr As DataRow

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            ' La clave principal de la Cabecera se tercia con el objeto de tabla que
            ' la representa, ya que se usara en el update de la tabla
            For t = 0 To Codigo.GetUpperBound(0)
                ' Only as many header key columns as values given are changed. AcceptChanges
                ' followed by SetAdded turns the row into an insert of the new key, so Update adds
                ' a record instead of rewriting the one it came from.
                Cab.Rows(0).Item(Cab.PrimaryKey(t).Ordinal) = Codigo(t)
            Next

            Cab.Rows(0).AcceptChanges()
            Cab.Rows(0).SetAdded() ' Debo modificar el estado el update no reconoce la cab

            ' La clave principal actuara sobre los datos de las lineas. Damos por descontado
            ' que esten en el rango correcto, debe proporcionar integridad con la cabece
            For t = 1 To Lin.GetUpperBound(0)
                If Lin(t) IsNot Nothing Then

                    ' This also drops rows marked Deleted, so none of them are deleted on disk
                    ' afterwards; only current rows are re-inserted.
                    Lin(t).AcceptChanges() ' En este caso todos los datos pasan a estado Unchanged

                    For Each dr In Lin(t).Select() ' Y forzamos a Added
                        For Cx = 0 To Codigo.GetUpperBound(0)
                            ' Line rows take the header key at the header's column ordinals, so
                            ' each line table must hold the header key columns at the same
                            ' positions as Cab.
                            dr.Item(Cab.PrimaryKey(Cx).Ordinal) = Codigo(Cx)
                        Next

                        dr.AcceptChanges()
                        dr.SetAdded()
                    Next
                End If
            Next
        End Using
    End Sub
    Public Sub CambiarClavePrincipal_ConSincroniaVisual(ByVal ParamArray Codigo() As Object)

        Dim t As Integer
        Dim Cx As Integer
        Dim dr As DataRow

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            ' La clave principal de la Cabecera se tercia con el objeto de tabla que
            ' la representa, ya que se usara en el update de la tabla
            For t = 0 To Codigo.GetUpperBound(0)
                Cab.Rows(0).Item(Cab.PrimaryKey(t).Ordinal) = Codigo(t)
            Next

            Cab.Rows(0).AcceptChanges()
            Cab.Rows(0).SetAdded() ' Debo modificar el estado el update no reconoce la cab

            ' La clave principal actuara sobre los datos de las lineas. Damos por descontado
            ' que esten en el rango correcto, debe proporcionar integridad con la cabece
            For t = 1 To Lin.GetUpperBound(0)
                If Lin(t) IsNot Nothing Then

                    ' Como cambio la clave de todas las lineas, ya no hay filas borradas
                    ' Pero como estoy utilizando la clave visual debe sincronizarse el grid
                    ' Sino el usuario se vuelve loco (SOLO LOS PLANCHA BIEN DURO)
                    Try
                        ' Deleted rows are accepted one by one so they leave the table before the
                        ' key rewrite, and errors here are ignored. Unlike CambiarClavePrincipal,
                        ' the table is not accepted as a whole.
                        For Each dr In Lin(t).Select("", "", DataViewRowState.Deleted)
                            dr.AcceptChanges()
                        Next
                    Catch ex As Exception
                    End Try

                    For Each dr In Lin(t).Select() ' Y forzamos a Added
                        For Cx = 0 To Codigo.GetUpperBound(0)
                            dr.Item(Cab.PrimaryKey(Cx).Ordinal) = Codigo(Cx)
                        Next

                        dr.AcceptChanges()
                        dr.SetAdded()
                    Next
                End If
            Next
        End Using
    End Sub

    ' Asigna valores nulos o por defecto para evitar grabaciones erroneas
    Public Sub RellenaNulosCabecera()
        Dim dr As DataRow
        Dim dc As DataColumn

        dr = Cab.Rows(0)

        ' Unlike zControlaNulosFila, every null column is filled, nullable or not. Types other
        ' than these five stay null, and DateTime gets today at midnight.
        For Each dc In dr.Table.Columns
            If dr.IsNull(dc) Then
                If dc.DefaultValue.GetType IsNot GetType(DBNull) Then
                    dr(dc) = dc.DefaultValue
                Else
                    ' si estamos aqui es que no hay valor por defecto la columna
                    If dc.DataType Is GetType(String) Then dr(dc) = ""
                    If dc.DataType Is GetType(Integer) Then dr(dc) = 0
                    If dc.DataType Is GetType(Decimal) Then dr(dc) = 0D
                    If dc.DataType Is GetType(Boolean) Then dr(dc) = False
                    If dc.DataType Is GetType(DateTime) Then dr(dc) = Date.Now.Date
                End If
            End If
        Next
    End Sub


    ' El nombre de las relaciones debe ser el mismo que el de las tablas asociadas 
    Public Function NombreTablaPadre(ByVal NombreRelacion As String) As String
        Dim Cx As Integer

        ' Needs EnlazaConDataSet first.
        If DsEnlace Is Nothing Then Return ""
        If DsEnlace.Relations.Count <= 0 Then Return ""

        For Cx = 0 To DsEnlace.Relations.Count - 1
            If DsEnlace.Relations(Cx).RelationName = NombreRelacion Then
                Return DsEnlace.Relations(Cx).ParentTable.TableName
            End If
        Next
        Return ""
    End Function
    ' El nombre de las relaciones debe ser el mismo que el de las tablas asociadas 
    Public Function NombreTablaHijo(ByVal NombreRelacion As String) As String
        Dim Cx As Integer

        If DsEnlace Is Nothing Then Return ""
        ' Without relations any name is returned as is. With relations and no match, names
        ' starting with FK_ give "" and others come back unchanged.
        If DsEnlace.Relations.Count <= 0 Then Return NombreRelacion

        For Cx = 0 To DsEnlace.Relations.Count - 1
            If DsEnlace.Relations(Cx).RelationName = NombreRelacion Then
                Return DsEnlace.Relations(Cx).ChildTable.TableName
            End If
        Next

        If NombreRelacion.StartsWith("FK_") Then Return "" ' No acepta los FK

        Return NombreRelacion
    End Function


    ' Utilidades para DataSet, DataRow, Manipulaciones, etc.
    Public Function DataSet_Crear(ByVal NombreDS As String) As DataSet

        ' Carga los datos cabecera y filas utilizando todo el codigo
        Dim Ds As New DataSet

        ' Al ser el mismo fichero conservo el nombre
        Ds.DataSetName = NombreDS

        Call DataSet_MtoCopiar(Ds)

        Return Ds
    End Function

    Public Sub DataSet_MtoCopiar(ByVal ds As DataSet)

        Call DataSet_CopiarTabla(ds, Cab)
        ' Slot 0 is not copied.
        For Cx As Integer = 1 To Lin.GetUpperBound(0)
            If Lin(Cx) IsNot Nothing Then
                Call DataSet_CopiarTabla(ds, Lin(Cx))
            End If
        Next
    End Sub
    Public Sub DataSet_CopiarTabla(ByVal ds As DataSet, ByVal dt As DataTable)

        ' An existing table with that name gets the rows merged in. Otherwise a full copy with
        ' schema and data is added.
        If ds.Tables.Contains(dt.TableName) Then
            ds.Tables(dt.TableName).Merge(dt)
            Return
        End If

        ' Copia la cabecera
        Dim dtc = dt.Copy()

        ds.Tables.Add(dtc)
    End Sub

    ' Carga un conjunto de datos tipo DS en una instancia
    Public Sub DataSet_MtoLeer(ByVal Ds As DataSet)
        Dim Cx As Integer
        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            Call LimpiarInterno()

            ' Ds must hold tables with the same names and at least one header row. Merge keeps the
            ' source row states, and ProcesoEnDisco is not changed here.
            Cab.Merge(Ds.Tables(Cab.TableName))
            EnlaceTipadoCabecera(Cab.Rows(0))

            For Cx = 1 To Lin.GetUpperBound(0)
                If Lin(Cx) IsNot Nothing Then
                    Lin(Cx).Merge(Ds.Tables(Lin(Cx).TableName))
                End If
            Next
        End Using
    End Sub


    ' Carga un solo registro de cabecera en el mto
    Public Sub DataRow_MtoLeer(ByVal Dr As DataRow)
        ' Memory load: save hooks receive EsDeDisco False until the next disk read.
        ProcesoEnDisco = False

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            Call LimpiarInterno()

            zDatos.CopiaDataRowEnTabla(Cab, Dr)
            EnlaceTipadoCabecera(Cab.Rows(0))

            Call ForzarLanzamientoCambioCabecera()
        End Using
    End Sub

    ' Carga un solo registro de cabecera en el mto
    Public Function DataRow_MtoGrabar(ByVal Dr As DataRow,
                                      Optional ByVal ConEventoAntes As Boolean = True,
                                      Optional ByVal ConEventoDespues As Boolean = True) As Boolean

        ProcesoEnDisco = False

        If Not PuedoGrabar(ConEventoAntes) Then
            Return False
        End If

        ' Ahora graba los datos copiados en el DataRow de grabacion
        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            ' Copies the edited header back into Dr. Nothing is written to the database and no
            ' lock is released.
            zDatos.CopiaDataRow(Dr, Cab.Rows(0))
        End Using

        If ConEventoDespues Then
            Call DespuesDeGrabarEnDiscoOMemoria(ProcesoEnDisco)
        End If

        Return True
    End Function

    ' Trabaja con varios Mto lanzados desde uno pricipal ( o cualquier Mto en general)
    Public Sub Objeto_MtoLeer(ByVal Mto As zMantenimiento)

        ProcesoEnDisco = False

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            Call LimpiarInterno()

            zDatos.CopiaMtoParaEditar(Me, Mto)

            EnlaceTipadoCabecera(Cab.Rows(0))

            Call ForzarLanzamientoCambioCabecera()
        End Using
    End Sub

    Public Function Objeto_MtoGrabar(ByVal Mto As zMantenimiento,
                                     Optional ByVal ConEventoAntes As Boolean = True,
                                     Optional ByVal ConEventoDespues As Boolean = True) As Boolean

        ProcesoEnDisco = False

        If Not PuedoGrabar(ConEventoAntes) Then
            Return False
        End If

        ' Ahora graba los datos copiados en el nuevo DTMantenimiento
        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            ' Both instances are muted so neither runs validation while the data is ixverented.
            Using New zClsBloqueoToken(Mto.BloqueoEventos)
                zDatos.IxverenMtoDeEdicion(Mto, Me)
            End Using
        End Using

        If ConEventoDespues Then
            Call DespuesDeGrabarEnDiscoOMemoria(ProcesoEnDisco)
        End If

        Return True
    End Function

    ' Utilidades de manipulacion
    ' Indica el numero de registros que hay en una linea
    Public Function Lineas_NumeroRegistros(Optional ByVal nTabla As Integer = 1) As Integer
        Dim ub As Integer

        If Lin Is Nothing Then Return 0
        If Lin(nTabla) IsNot Nothing Then
            ' Select() leaves out deleted rows, so this counts live rows only.
            ub = Lin(nTabla).Select.GetUpperBound(0)
            Return ub + 1
        End If

        Return 0
    End Function

    ' Devuelve un datarow de una tabla de lineas esten colocado o no en el grid. Riesgoso
    Public Function Lineas_Fila(ByVal nLinea As Integer, Optional ByVal nTabla As Integer = 1) As DataRow
        Dim ub As Integer
        Dim Dw As DataRow()

        If Lin(nTabla) Is Nothing Then Return Nothing


        ' nLinea indexes live rows, while Lineas_Posicionar indexes Rows including deleted ones.
        ' With pending deletions the same number can point at different rows.
        Dw = Lin(nTabla).Select
        ub = Dw.GetUpperBound(0)
        If nLinea > ub Then
            Return Nothing
        End If

        Return Dw(nLinea)
    End Function

    ' Posiciona el Tipado de Mantenimiento para poder modificar las tablas de manera tipada
    Public Function Lineas_Posicionar(ByVal nLinea As Integer, Optional ByVal nTabla As Integer = 1) As Boolean

        If Lin(nTabla) Is Nothing Then Return False
        If nLinea >= Lin(nTabla).Rows.Count Then Return False

        If Lin(nTabla).Rows(nLinea).RowState = DataRowState.Deleted Then Return False

        EnlaceTipadoLineas(nTabla, Lin(nTabla).Rows(nLinea))

        Return True
    End Function

    ' Devuelve el ultimo valor entero de autonumericos presentado en una clave primaria de las lineas
    Private _MaxNumeroLinea(nTablas) As Integer

    Public Function Lineas_MaximoValorEntero(ByVal nTabla As Integer, Optional Columna As String = "") As Integer

        If Lin(nTabla) Is Nothing Then Return 0

        Dim D() As DataRow ' Registros de la Tabla
        Dim MaxInt As Integer = 0 ' Acumulador para almacenar en el ultimo numero de linea capturado
        Dim VI As Integer ' Valor generico

        ' Determina la columna en la que buscaremos el valor
        Dim IxC As Integer
        If Columna = "" Then
            ' By default the position of the last key column is used as a column ordinal. That
            ' matches the line number column only when the key columns come first in the table.
            IxC = Lin(nTabla).PrimaryKey.GetUpperBound(0)
        Else
            IxC = Lin(nTabla).Columns(Columna).Ordinal
        End If

        ' Buscamos en los booorrados para evitar repetirlos
        Dim ColBorradas() As DataRow = Lin(nTabla).Select("", "", DataViewRowState.Deleted)
        For Each dr As DataRow In ColBorradas
            ' Deleted rows only keep their Original version. They are scanned because their
            ' numbers can still exist in the database until the next save.
            VI = CInt(dr(IxC, DataRowVersion.Original))
            If VI > MaxInt Then MaxInt = VI
        Next

        ' Buscamos en los existentes
        D = Lin(nTabla).Select
        For Each dr As DataRow In D
            VI = CInt(dr(IxC))
            If VI > MaxInt Then MaxInt = VI
        Next

        'InicioApaño
        If _MaxNumeroLinea(nTabla) > MaxInt Then MaxInt = _MaxNumeroLinea(nTabla)
        ' High-water mark kept between calls, so the result does not go back down when an Added
        ' row disappears. Example: rows 1..3, a call after adding row 4 stores 4, and once row 4
        ' is dropped the next call still returns 4. It is reset to 0 on every new record, read or
        ' delete.
        _MaxNumeroLinea(nTabla) = MaxInt
        'FinApaño

        Return MaxInt
    End Function

    ' Inicializa el contador automatico de numero de lineas
    Private Sub _InicializarContadorMaxNumeroLinea()

        For Cx As Integer = 0 To _MaxNumeroLinea.GetUpperBound(0)
            _MaxNumeroLinea(Cx) = 0
        Next
    End Sub

    ' Localiza la linea que esta generando un evento RowChanged
    Private Function zIndiceSender(ByVal sender As Object) As Integer
        ' Returns 0 for a table not linked in slots 1..mNumTablasAsociadas, so the handlers then
        ' run with table index 0.
        For Cx As Integer = 1 To mNumTablasAsociadas
            If sender Is Lin(Cx) Then
                Return Cx
            End If
        Next
        Return 0
    End Function

    Private Sub zEventoColumnChangedCabecera(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)

        ' Inside a token no validation runs and CambioCabecera is not raised.
        If BloqueoEventos.EstadoBloqueo() Then Return

        ' Valida permite deshacer los cambios por bloqueos de terceros 
        ' En las rutinas de validacion puede usted cajear la consulta del ultimo valor editado
        ' o asignar valores por defecto a otras tablas 
        ' Tenga en cuenta que el dato en la columna ya esta editado con la palabra proposedvalue
        ' ( y que por tanto puede ser cancelado)


        If Not AntiRecursionEventoChangeCabe Then ' Quitamos los falsos positivos
            ' Writes made to the header during validation, such as restoring a locked value, raise
            ' this event again. The flag skips their validation, but they still reach
            ' zLanzarCambioCabecera below.
            AntiRecursionEventoChangeCabe = True
            Try
                Call zValidarCampoCabecera(e.Row, e.Column, e.ProposedValue)
            Catch ex As Exception
                ' Validation exceptions are reported, not rethrown, so the column change itself is
                ' kept.
                If MostrarMensajesError Then
                    zInterCU.MessageBoxRENVEREL(Traducs.Traducs.Traduc(8036) _
                    & " " & e.Column.ColumnName, "!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
                End If

            End Try

            AntiRecursionEventoChangeCabe = False
        End If

        ' Avoids a null reference on ToString; DBNull already converts to "".
        If e.ProposedValue Is Nothing Then
            e.ProposedValue = ""
        End If

        Call zLanzarCambioCabecera(Cab.TableName, e.Column.ColumnName, e.ProposedValue.ToString, False)

    End Sub
    Private AntiRecursionEventoChangeCabe As Boolean

    Private Sub zEventoColumnChangedLinea(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        Call zValidarCampoLinea(zIndiceSender(sender), e.Row, e.Column, e.ProposedValue)
    End Sub

    ''' <summary>
    ''' One flag per table slot, used by zValidarCampoLinea.
    ''' </summary>
    Private AntiRecursionEventoChangeLin(nTablas) As Boolean

    ' Control del numero de linea en un gridcontrol
    ' Cada vez que se inserta una fila lanza el evento para determinar automaticamente el numero de linea
    ' y el valor se calcula a partir de una funcion privada que evalua la tabla


    Private Sub zEventoTableNewRow(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
        Call zEventoTableNewRow(zIndiceSender(sender), e)
    End Sub
    Private Sub zEventoTableNewRow(ByVal nTabla As Integer, ByRef e As DataTableNewRowEventArgs)

        If BloqueoEventos.EstadoBloqueo() Then Return

        ' Posicionamos mantenimiento
        If Cab.Rows.Count > 0 Then
            Call EnlaceTipadoCabecera(Cab.Rows(0))
        End If

        Call EnlaceTipadoLineas(nTabla, e.Row)

        ' Numbering runs before ValoresInicialesLineas, so that hook can still override the line
        ' number. Order assignment comes last.
        If IgnorarAutocalculoLineas(nTabla) = False Then
            Call zPonerNumDeLinea(e.Row, Lin(nTabla)) ' Nuevos numeros
        End If

        Call ValoresInicialesLineas(nTabla, e.Row)


        ' Renumeracion de filas por grupo (usuario)
        If LinOrden(nTabla) IsNot Nothing Then
            zLinOrden_AsignaNumero(nTabla, e.Row)
        End If
    End Sub

    Private Sub zEventoRowChanged(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        Call zEventoRowChanged(zIndiceSender(sender), e)
    End Sub
    Private Sub zEventoRowChanged(ByVal nTabla As Integer, ByRef e As DataRowChangeEventArgs)

        Dim muCampo As String = ""
        Dim RegNuevo As Boolean = False

        ' Ignoramos el evento porque viene de una operacion de bloqueo
        If IgnorarRowChangePorBloqueo Then
            ' One-shot flag, set just before a line value is restored after a lock. It swallows
            ' the RowChanged raised by that restore. It is consumed before the event-block check,
            ' so it is cleared even if events are muted at that moment.
            IgnorarRowChangePorBloqueo = False
            Return
        End If

        If BloqueoEventos.EstadoBloqueo() Then Return

        If Cab.Rows.Count > 0 Then
            Call EnlaceTipadoCabecera(Cab.Rows(0))
        End If

        Call EnlaceTipadoLineas(nTabla, e.Row)

        ' Calcula campo derivado
        Call ValidarTablaLineas(nTabla)
        Call CalcularTablaLineas(nTabla)


        ' ColEdicion holds the last column edited through zValidarCampoLinea. For a new row the
        ' hook instead gets an empty column name and RegNuevo True.
        If ColEdicion(nTabla) IsNot Nothing Then
            muCampo = ColEdicion(nTabla).ColumnName
        End If

        If e.Action = DataRowAction.Add Then
            RegNuevo = True
            muCampo = ""
        End If
        Call CalcularTablaLineas2(nTabla, False, RegNuevo, muCampo)

        RaiseEvent ActualizaVisualizacionErrores()
    End Sub

    Private Sub zEventoRowDeleted(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        Call zEventoRowDeleted(zIndiceSender(sender), e)
    End Sub
    Private Sub zEventoRowDeleted(ByVal nTabla As Integer, ByRef e As DataRowChangeEventArgs)
        If BloqueoEventos.EstadoBloqueo() Then Return

        If Cab.Rows.Count > 0 Then
            Call EnlaceTipadoCabecera(Cab.Rows(0))
        End If

        Call EnlaceTipadoLineas(nTabla, e.Row)

        ' Renumeracion de filas por grupo (usuario)
        If LinOrden(nTabla) IsNot Nothing Then
            ' Order numbers are closed up before validation, so the hooks see consecutive numbers.
            zLinOrden_Renumera(nTabla)
        End If

        ' Calcula campo derivado
        Call ValidarTablaLineas(nTabla)
        Call DespuesBorrarLinea(nTabla, e.Row) ' Permite calculos de campos acumulados
        ' The deleted row's values can no longer be read, so the typed view is unbound before the
        ' recalculation hooks run.
        Call EnlaceTipadoLineas(nTabla, Nothing) ' Una vez borrados los nulos se tipa el Mto
        Call CalcularTablaLineas(nTabla)
        Call CalcularTablaLineas2(nTabla, True, False, "")

        RaiseEvent ActualizaVisualizacionErrores()
    End Sub

    Private Sub zEventoRowDeleting(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        Call zEventoRowDeleting(zIndiceSender(sender), e)
    End Sub
    Private Sub zEventoRowDeleting(ByVal nTabla As Integer, ByRef e As DataRowChangeEventArgs)
        If BloqueoEventos.EstadoBloqueo() Then Return

        If Cab.Rows.Count > 0 Then
            Call EnlaceTipadoCabecera(Cab.Rows(0))
        End If

        Call EnlaceTipadoLineas(nTabla, e.Row)

        ' Calcula campo derivado
        Call AntesBorrarLinea(nTabla, e.Row)
    End Sub



    ' Realiza todos los pasos necesarios para realizar un control de errores adecuado
    Private Sub zValidarConexionesBD(nTabla As Integer, Row As DataRow, Column As DataColumn)

        ' These fields give Conex and ConexTbl the row, column and table under validation, and are
        ' only set during ValidarConexionesBD. nTblConexion is not cleared afterwards.
        nTblConexion = nTabla
        DcConexion = Column
        DrConexion = Row

        Call ValidarConexionesBD() ' Se gestionaran las conexiones extas

        DcConexion = Nothing
        DrConexion = Nothing
    End Sub

    Private Sub zValidarCampoCabecera(ByVal Row As DataRow, ByVal Column As DataColumn, ByVal ProposedValue As Object)
        Dim CadError As String
        Dim CadBloq As String = ""

        If BloqueoEventos.EstadoBloqueo() Then Return

        CadError = ""

        ' Only "<-" validation entries are removed here. "{-" entries belong to the Conex checks,
        ' which remove their own.
        Call zErrorValidacionQuitar(Row, Column) 'Borramos solo los errores de validacion

        Call EnlaceTipadoCabecera(Row)

        ' Si indica que esta bloqueado es que hay una fila en edicion 
        ' (sin necesidad de validar la columna). Se entiende que este 
        ' dato se usara para controlar el bloqueo en un registro de 
        ' concurrencia.

        ' La fila quedara en estado editada, cualquier modificacion 
        ' posterior puede perjudicar la grabacion del registro, con lo 
        ' que onviene "cerrar" la misma colocando el dato en la columna
        ' que hacent nulo el campo de clave

        ' La llamada a validar se hace en la tabla virtual, con lo que el registro
        ' puede estar en un estado consistente

        If Row.IsNull(Column) = False OrElse (Row.IsNull(Column) AndAlso Row.HasVersion(DataRowVersion.Original)) Then

            ' The lock check runs when the new value is not null, or when the row came from the
            ' database (has an Original version). A new row whose value was cleared skips it.
            ' DrDeBloq and DcDeBloq let PuedoBloquear, inside the hook, see this row and column.
            DrDeBloq = Row
            DcDeBloq = Column
            Try
                If Row.IsNull(Column) = False Then zClsAplicacion.Sql.FmtCampoBD(Row, Column)
                Call BloquearCampoCabecera(Column, Row, CadBloq)
                If CadBloq <> "" Then
                    ' Writing the earlier value back raises ColumnChanged again. When reached from
                    ' the handler, the recursion flag keeps that write from being validated.
                    Row(Column) = ValorDeBloq ' Debido a un bloqueo no recupera el ultimo dato
                    If MostrarMensajesError Then
                        zInterCU.MessageBoxOk(CadBloq, MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                    End If

                End If
            Catch ex As Exception
                If CadBloq = "" Then CadBloq = ex.Message
                Call zErrorValidacionPoner(Row, Column, CadBloq)
                If MostrarMensajesError Then
                    zInterCU.MessageBoxOk(ex.Message, MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                End If
            End Try
            DrDeBloq = Nothing
            DcDeBloq = Nothing
        End If

        ' Runs even after a lock restored the value, so a required column that ends up null is
        ' still marked.
        If Column.AllowDBNull = False Then
            If Row.IsNull(Column) = True Then
                CadError = Traducs.Traducs.Traduc(8037)
                Call zErrorValidacionPoner(Row, Column, CadError)
            End If
        End If

        ' El formateo SQL debe hacerse siempre (incluso con vb.empty) para luego borrar los errores
        ' de null value, etc... (Habria que revisar como estan las BD para ver si necesita como mostrar el null por defecto
        If CadError = "" Then
            zClsAplicacion.Sql.FmtCampoBD(Row, Column)
        End If

        ' Database lookups and custom validation only run for a present value that was neither
        ' required-and-missing nor rejected by a lock. CalcularCampoCabecera below also requires
        ' that the custom validation left CadError empty.
        If CadError = "" AndAlso CadBloq = "" AndAlso Not Row.IsNull(Column) Then

            ' Valida conexiones BD siempre que los controles basicos esten correctos
            Call zValidarConexionesBD(0, Row, Column)


            ' Valida la columna con los criterios personalizados
            Call ValidarCampoCabecera(Column, Row, ProposedValue, CadError)

            If CadError <> "" Then
                Call zErrorValidacionPoner(Row, Column, CadError)
            End If
        End If

        If CadError = "" AndAlso CadBloq = "" AndAlso Not Row.IsNull(Column) Then
            Call CalcularCampoCabecera(Column, Row)
        End If
    End Sub

    Private Sub zValidarCampoLinea(ByVal nTabla As Integer, ByVal Row As DataRow, ByVal Column As DataColumn, ByVal ProposedValue As Object)
        Dim CadError As String
        Dim CadBloq As String = ""

        If BloqueoEventos.EstadoBloqueo() Then Return
        ' Per-table guard: writes made by the hooks below to the same table are not validated
        ' again. The flag is reset when this method ends, also after an exception.
        If AntiRecursionEventoChangeLin(nTabla) = True Then Return

        AntiRecursionEventoChangeLin(nTabla) = True
        Try

            ' Necesario para poder permitir la validacion de cambio de valor en una linea 
            ' (segun las circunstancias de la cabecera) sin que la edicion deje que una 
            ' columna oculte las demas esperando a que cambie la siguiente (de por ejemplo,
            ' carga desde disco)
            If zDataRowEnEdicion(Row, Column) Then
                ' Pending edits on other columns are committed first so the checks below see the whole
                ' row, not just this column.
                Row.EndEdit()
            End If

            If Cab.Rows.Count > 0 Then
                Call EnlaceTipadoCabecera(Cab.Rows(0))
            End If

            'Debemos tener claros los campos a precintar en las lineas
            Call EnlaceTipadoLineas(nTabla, Row)

            ColEdicion(nTabla) = Column

            ' Borramos solo los errores de validacion
            CadError = ""
            Call zErrorValidacionQuitar(Row, Column)


            If Row.IsNull(Column) = False OrElse (Row.IsNull(Column) AndAlso Row.HasVersion(DataRowVersion.Original)) Then

                DrDeBloq = Row
                DcDeBloq = Column
                Try
                    If Row.IsNull(Column) = False Then zClsAplicacion.Sql.FmtCampoBD(Row, Column)
                    Call BloquearCampoLineas(nTabla, Column, Row, CadBloq)
                    If CadBloq <> "" Then
                        ' Must be set before the write below. Otherwise the RowChanged from restoring
                        ' ValorDeBloq would run the table recalculation hooks as if the user had
                        ' edited the row.
                        IgnorarRowChangePorBloqueo = True
                        Row(Column) = ValorDeBloq ' Debido a un bloqueo no recupera el ultimo dato
                        If MostrarMensajesError Then
                            zInterCU.MessageBoxOk(CadBloq, MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                        End If

                    End If
                Catch ex As Exception
                    If CadBloq = "" Then CadBloq = ex.Message
                    Call zErrorValidacionPoner(Row, Column, CadBloq)
                    If MostrarMensajesError Then
                        zInterCU.MessageBoxOk(ex.Message, MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                    End If
                End Try
                DrDeBloq = Nothing
                DcDeBloq = Nothing
            End If

            If Column.AllowDBNull = False Then
                If Row.IsNull(Column) = True Then
                    CadError = Traducs.Traducs.Traduc(8037)
                    Call zErrorValidacionPoner(Row, Column, CadError)
                End If
            End If

            ' El formateo SQL debe hacerse siempre (incluso con vb.empty) para luego borrar los errores
            ' de null value, etc... (Habria que revisar como estan las BD para ver si necesita como mostrar el null por defecto
            If CadError = "" AndAlso Not Row.IsNull(Column) Then
                ' Unlike the header, formatting here is skipped for null values.
                zClsAplicacion.Sql.FmtCampoBD(Row, Column)
            End If

            If CadError = "" AndAlso CadBloq = "" AndAlso Not Row.IsNull(Column) Then

                ' Valida conexiones BD siempre que los controles basicos esten correctos
                Call zValidarConexionesBD(nTabla, Row, Column)


                ' Valida la columna con los criterios personalizados
                Call ValidarCampoLineas(nTabla, Column, Row, ProposedValue, CadError)

                If CadError <> "" Then
                    Call zErrorValidacionPoner(Row, Column, CadError)
                End If
            End If

            If CadError = "" AndAlso CadBloq = "" AndAlso Not Row.IsNull(Column) Then
                Call CalcularCampoLineas(nTabla, Column, Row)
            End If

        Finally
            AntiRecursionEventoChangeLin(nTabla) = False
        End Try
    End Sub

    ' Llena de datos no nulos los campos a null mejorando la integridad
    Private Sub zControlaNulosFila(ByRef dr As DataRow)
        Dim dc As DataColumn

        For Each dc In dr.Table.Columns
            If dc.AllowDBNull = False Then
                If dr.IsNull(dc) = True Then
                    If dc.DefaultValue.GetType IsNot GetType(DBNull) Then
                        dr(dc) = dc.DefaultValue
                    Else
                        If dc.DataType Is GetType(String) Then dr(dc) = ""
                        If dc.DataType Is GetType(Integer) Then dr(dc) = 0
                        If dc.DataType Is GetType(Decimal) Then dr(dc) = 0D
                        If dc.DataType Is GetType(Boolean) Then dr(dc) = False
                        If dc.DataType Is GetType(DateTime) Then dr(dc) = Date.Now.Date
                    End If
                End If
            End If
        Next
    End Sub
    Private Sub zPonerNumDeLinea(ByRef dr As DataRow, ByVal TblLin As DataTable)
        Dim NLin As Decimal

        Try
            ' Cota el valor del ultimo numero de linea actualmente en el Datatable
            NLin = zMaxNumDeLinea(TblLin) ' Cota el numero maximo de cota y suma 1 (Max + 1)
            NLin += 1

            If NLin <= 0D Then Return

            ' Le asigna un numero de al Datarow dentro de la tabla de lineas
            Dim ubPK As Integer = TblLin.PrimaryKey.GetUpperBound(0)

            ' ubPK is used as a column ordinal, so the line number column must be the last key
            ' column and sit at that position in the table.
            dr(ubPK) = NLin
        Catch ex As Exception
        End Try
    End Sub

    Private Function zMaxNumDeLinea(ByVal TblLin As DataTable) As Decimal
        Dim IndiceUltima As Integer

        ' El indice de la ultima columna de clave de linea debe ser el numero de linea
        IndiceUltima = TblLin.PrimaryKey.GetUpperBound(0)

        ' Si no hay lineas en la tabla de detalle solicitada retorna -1
        If IndiceUltima < 0 Then Return -1D

        ' la columna sera el titulo de la columna del paso anterior
        Return zDatos.MaxDecimalDeColumna(TblLin, TblLin.Columns(IndiceUltima).ColumnName, "", True)
    End Function

    ''' <summary>
    ''' General errors are appended as "{-message-}" plus CRLF, so several can coexist on one column
    ''' and be removed one by one. Validation errors use "&lt;-message-&gt;" instead, and the two
    ''' families are cleared independently.
    ''' </summary>
    Private Sub zErrorGeneralPoner(ByVal dr As DataRow, ByVal dc As String, ByVal CadError As String)
        Dim CadeNulos As String

        CadeNulos = dr.GetColumnError(dc)
        CadeNulos += "{-" & CadError & "-}" & vbCrLf
        dr.SetColumnError(dc, CadeNulos)
    End Sub
    Private Sub zErrorGeneralQuitar(ByVal dr As DataRow, ByVal sDc As String, ByVal CadError As String)
        Dim c_Bus As String
        Dim c_Nul As String
        Dim c_NO As String
        Dim c_sp() As String


        Dim c_SP2() As String = {vbCrLf}

        c_Nul = dr.GetColumnError(sDc)
        If c_Nul <> "" Then

            ' For a message that starts with a bracketed number, every entry beginning with "{-"
            ' plus that prefix is removed, whatever text follows it. Example: quitting "[3] X"
            ' also removes "{-[3] X Y-}", as ActivaError leaves it after adding an extension. A
            ' plain message removes only its own exact entry.
            c_NO = zErrorConNumero(CadError)

            If c_NO = "" Then
                c_Bus = "{-" & CadError & "-}" & vbCrLf
                c_Nul = c_Nul.Replace(c_Bus, "")
            Else
                c_NO = "{-" & c_NO

                c_sp = c_Nul.Split(c_SP2, StringSplitOptions.RemoveEmptyEntries)

                c_Nul = ""
                For Cx As Integer = 0 To c_sp.GetUpperBound(0)
                    If c_sp(Cx).StartsWith(c_NO) = False Then
                        c_Nul += c_sp(Cx) & vbCrLf
                    End If
                Next
            End If

            dr.SetColumnError(sDc, c_Nul)
        End If
    End Sub

    ' Se le suministra una columna y un datarow y a partir de los valores asigna errores de validacion en formato "<cad>"
    Private Sub zErrorValidacionPoner(ByVal dr As DataRow, ByVal dc As DataColumn, ByVal CadError As String)
        Dim CadeValidacion As String

        CadeValidacion = dr.GetColumnError(dc)
        CadeValidacion += "<-" & CadError & "->" & vbCrLf
        dr.SetColumnError(dc, CadeValidacion)
    End Sub

    ' Borra los errores de validacion contenidos en las columnas
    Private Sub zErrorValidacionQuitar(ByVal dr As DataRow, ByVal dc As DataColumn)
        ' Keeps only the general "{-...-}" entries and drops every "<-...->" validation entry.
        ' Example: "{-A-}" CRLF "<-B->" CRLF splits into "{-A-}" CRLF and "B". Only the first
        ' starts with "{-", so the column keeps "{-A-}" CRLF.
        Dim l_SP2() As String = {"<-", "->" & vbCrLf}
        Dim l_SP3() As String


        Dim CadeValidacion As String


        CadeValidacion = dr.GetColumnError(dc)
        l_SP3 = CadeValidacion.Split(l_SP2, StringSplitOptions.RemoveEmptyEntries)

        ' Reemplaza todos los errores que no esten marcados como tales
        For Cx As Integer = 0 To l_SP3.GetUpperBound(0)
            If Not l_SP3(Cx).StartsWith("{-") Then l_SP3(Cx) = ""
        Next

        CadeValidacion = String.Join("", l_SP3)

        dr.SetColumnError(dc, CadeValidacion)
    End Sub

    ' Permite la insercion de mensajes en errores numericos
    Private Function zErrorConNumero(ByVal CadError As String) As String

        ' Returns the bracketed prefix of a numbered message, or "" otherwise. Examples: "[12] X"
        ' gives "[12]", while "[] X", "[a] X" and "X" give "". p <= 1 rejects a missing "]" (-1)
        ' and empty brackets (1).
        If Not CadError.StartsWith("[") Then Return "" ' Debe empezar por el valor numerico

        Dim p As Integer = CadError.IndexOf("]")

        If p <= 1 Then Return "" ' Debe haber espacio para numero

        Dim lista As Integer
        If Not Integer.TryParse(CadError.Substring(1, p - 1), lista) Then Return "" ' Debe contener un numero

        Return CadError.Substring(0, p + 1)
    End Function


    ' Es necesario determinar que valores por defecto debera tener la tabla que estamos creando
    Private Sub zInicializaDefaultValues(ByVal xCab As DataTable)
        For Each dc As DataColumn In xCab.Columns
            If dc.DefaultValue Is Nothing OrElse dc.DefaultValue Is DBNull.Value Then
                If dc.DataType Is GetType(Boolean) Then dc.DefaultValue = False
                If dc.DataType Is GetType(String) Then dc.DefaultValue = ""
            End If
        Next
    End Sub


    ' Visualiza todos los valores de las columnas que han cambiado
    Private Function zDataRowEnEdicion(ByVal dr As DataRow, ByVal dc As DataColumn) As Boolean
        ' Solo seran visibles si ha cambiado el valor original, es decir
        ' el estado de la fila es distinto a Unchanged

        If (dr.HasVersion(DataRowVersion.Current) And dr.HasVersion(DataRowVersion.Default)) = False Then Return False

        For Cx As Integer = 0 To dr.Table.Columns.Count - 1
            If dc.Ordinal = Cx Then Continue For
            ' Current and Default differ only while the row is in edit mode, where Default is the
            ' proposed value. A difference in any other column means uncommitted edits. Rows
            ' without a Current version, such as deleted ones, already returned False.
            If dr(Cx, DataRowVersion.Current).Equals(dr(Cx, DataRowVersion.Default)) = False Then Return True
        Next

        Return False
    End Function

    Private Sub zLanzarCambioCabecera(ByVal muTabla As String, ByVal muCampo As String, ByVal muValor As String, Optional ByVal LanzarSiempre As Boolean = False)
        ' El proceso de bloqueo de informacion no deberia lanzar eventos pues el codigo permanece hermetico
        ' La orden externa de bloqueo ( Tabla.Bloquear() ) asegura que el sistema no lanzara nuevos eventos

        If Not BloquearEventoCambioCabecera Then
            ' LanzarSiempre bypasses the event token, but not BloquearEventoCambioCabecera.
            If LanzarSiempre = True OrElse Not BloqueoEventos.EstadoBloqueo() Then
                RaiseEvent CambioCabecera(muTabla, muCampo, muValor)
                Call DespuesCambioCabecera(muTabla, muCampo, muValor)
            End If
        End If
    End Sub
    Public Sub ForzarLanzamientoCambioCabecera()
        Call zLanzarCambioCabecera(Cab.TableName, "", "", True)
    End Sub


    ' Metedos de navegacion 
    ' Estos procedimientos vienen a sustituir sucesivas funciones mediante la seleccion del lector
    ' Revisar el posible efecto colateral de estos cambios.
    ' Informacion de los cmds de navegacion
    Public Sub Primero(ByVal ColumnasClave() As String, ByVal ValoresClave() As Object, Optional ByVal Pivote As Integer = 0)

        Dim LeerOK As Boolean

        ' Remembers whether a record was loaded. If navigation lands on nothing, the record given
        ' by ValoresClave is read again, so ValoresClave must hold the current key. Anterior,
        ' Siguiente and Ultimo follow the same rule.
        LeerOK = HayDatos() ' Miramos si el datarow tiene informacion

        Using bloq As New zClsBloqueoToken(BloqueoEventos)

            ' Bloqueamos temporalmente con la clave primaria que sustituye a la inicial
            zLeerNavegacionInternoMulticlave(zTableAdapter.CmdNaveg.Primero, ColumnasClave, ValoresClave, Pivote)

            ' Volvemos a tomar datos de donde estabamos
            If LeerOK AndAlso Not HayDatos() Then
                zLeerInterno(ValoresClave)
            End If

            Call ForzarLanzamientoCambioCabecera()

            Call DespuesLeerDisco()
        End Using
    End Sub

    Public Sub Anterior(ByVal ColumnasClave() As String, ByVal ValoresClave() As Object, Optional ByVal Pivote As Integer = 0)

        Dim LeerOK As Boolean

        LeerOK = HayDatos() ' Miramos si el datarow tiene informacion

        Using bloq As New zClsBloqueoToken(BloqueoEventos)

            ' Bloqueamos temporalmente con la clave primaria que sustituye a la inicial
            zLeerNavegacionInternoMulticlave(zTableAdapter.CmdNaveg.Anterior, ColumnasClave, ValoresClave, Pivote)

            ' Volvemos a tomar datos de donde estabamos
            If LeerOK AndAlso Not HayDatos() Then
                zLeerInterno(ValoresClave)
            End If

            Call ForzarLanzamientoCambioCabecera()

            Call DespuesLeerDisco()
        End Using
    End Sub

    Public Sub Siguiente(ByVal ColumnasClave() As String, ByVal ValoresClave() As Object, Optional ByVal Pivote As Integer = 0)

        Dim LeerOK As Boolean

        LeerOK = HayDatos() ' Miramos si el datarow tiene informacion

        Using bloq As New zClsBloqueoToken(BloqueoEventos)

            ' Bloqueamos temporalmente con la clave primaria que sustituye a la inicial
            zLeerNavegacionInternoMulticlave(zTableAdapter.CmdNaveg.Siguiente, ColumnasClave, ValoresClave, Pivote)

            ' Volvemos a tomar datos de donde estabamos
            If LeerOK AndAlso Not HayDatos() Then
                zLeerInterno(ValoresClave)
            End If

            Call ForzarLanzamientoCambioCabecera()

            Call DespuesLeerDisco()
        End Using
    End Sub

    Public Sub Ultimo(ByVal ColumnasClave() As String, ByVal ValoresClave() As Object, Optional ByVal Pivote As Integer = 0)

        Dim LeerOK As Boolean

        LeerOK = HayDatos() ' Miramos si el datarow tiene informacion

        Using bloq As New zClsBloqueoToken(BloqueoEventos)

            ' Bloqueamos temporalmente con la clave primaria que sustituye a la inicial
            zLeerNavegacionInternoMulticlave(zTableAdapter.CmdNaveg.Ultimo, ColumnasClave, ValoresClave, Pivote)

            ' Volvemos a tomar datos de donde estabamos
            If LeerOK AndAlso Not HayDatos() Then
                zLeerInterno(ValoresClave)
            End If

            Call ForzarLanzamientoCambioCabecera()

            Call DespuesLeerDisco()
        End Using
    End Sub

    ' Metodos de gestion de bloqueo y desbloqueo de la informacion
    Protected Overridable Function Bloquear(ByVal ParamArray Codigos() As Object) As Boolean
        ' The lock object is created on first use. The public callers replace the message set
        ' below with their own.
        If mBloqueo Is Nothing Then mBloqueo = New zClsBloqueo(zClsBloqueo.TBlo.Edicion)

        If Not mBloqueo.BloquearEdicion(Cab.TableName, Codigos) Then
            CadenaExcepcion = Traducs.Traducs.Traduc(8038)
            TipoExcepcion = TipoExcep.ErrorDeBloqueo
            Return False
        End If
        Return True
    End Function
    Public Function Bloquear() As Boolean

        Return Bloquear(ClavePrimariaCabecera_Valores())
    End Function

    ' Rutinas de desbloqueo para que el consumidor pueda usar esta capa de negocio (bloqueo) basica de forma publica
    Public Overridable Sub Desbloquear(Optional ByVal GrabacionCancelada As Boolean = False)
        If mBloqueo Is Nothing Then Return
        ' GrabacionCancelada is not used here; overrides may use it.
        mBloqueo.Desbloquear()
    End Sub


    ' Metodos genericos de manipulacion de claves primarias
    Public Function ClavePrimariaCabecera_Columnas() As String()
        Dim ub As Integer = Cab.PrimaryKey.GetUpperBound(0)
        Dim Colums(ub) As String

        For Cx As Integer = 0 To ub
            Colums(Cx) = Cab.PrimaryKey(Cx).ColumnName
        Next

        Return Colums
    End Function

    Public Function ClavePrimariaCabecera_Valores() As Object()
        Dim Valores(Cab.PrimaryKey.GetUpperBound(0)) As Object
        Dim Cx As Integer

        For Cx = 0 To Cab.PrimaryKey.GetUpperBound(0)
            ' Needs a header row; values are taken by key column name.
            Valores(Cx) = Cab.Rows(0).Item(Cab.PrimaryKey(Cx).ColumnName)
        Next

        Return Valores
    End Function

    Public Sub ClavePrimariaCabecera_AsignarValores(ByVal v() As Object)

        For Cx As Integer = 0 To Cab.PrimaryKey.GetUpperBound(0)
            Cab.Rows(0).Item(Cab.PrimaryKey(Cx).ColumnName) = v(Cx)
        Next
    End Sub


    Public Sub ClavePrimariaLineas_AsignarValoresCabecera(ByVal dr As DataRow)
        Dim Valores() As Object = ClavePrimariaCabecera_Valores()

        For Cx As Integer = 0 To Cab.PrimaryKey.GetUpperBound(0)
            ' The line row must have columns with the same names as the header key.
            dr.Item(Cab.PrimaryKey(Cx).ColumnName) = Valores(Cx)
        Next
    End Sub

    ' Indica si hay algun valor no informado
    Public Function ClavePrimariaCorrecta() As Boolean
        Dim ubC As Integer

        ubC = Cab.PrimaryKey.GetUpperBound(0)
        Dim Cx As Integer

        Try
            For Cx = 0 To ubC
                ' A value that converts to "" counts as missing. Any exception, such as an empty
                ' header, also gives False.
                If zSQL.ValorToStringSQL(Cab.Rows(0).Item(Cab.PrimaryKey(Cx).ColumnName)) = "" Then Return False
            Next
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function ClavePrimariaIgualA(ByVal v() As Object) As Boolean
        Dim ubC As Integer

        ubC = Cab.PrimaryKey.GetUpperBound(0)

        If v Is Nothing Then Return False

        Dim Cx As Integer

        Try
            For Cx = 0 To ubC
                ' If v has fewer values than there are key columns, the loop throws and the
                ' function returns False.
                If zSQL.ValorToStringSQL(Cab.Rows(0).Item(Cab.PrimaryKey(Cx).ColumnName)) <>
                    zSQL.ValorToStringSQL(v(Cx)) Then

                    Return False
                End If
            Next
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    Public Function ClavePrimariaLineas_Columna(ByVal nTabla As Integer) As String
        ' Only the first key column is returned.
        Return Lin(nTabla).PrimaryKey(0).ColumnName
    End Function


    Public Overridable Function AutocodigoCodigoUnitario(Optional ByVal sWhere As String = "") As Decimal
        Dim cts As zTableAdapter = _DameNuevoTableAdapter()
        Dim S As Object = cts.UtilEscalar(zTableAdapter.TaCmdUtil.UltimoCodigo, Cab.TableName, Cab.PrimaryKey(0).ColumnName, "", sWhere)
        Dim AutoCod As Decimal

        If S Is Nothing OrElse S Is DBNull.Value Then
            AutoCod = 0
        Else
            AutoCod = CDec(S)
        End If

        ' Last code plus one, or 1 when nothing is found. Example: 120 gives 121. Only the first
        ' key column is considered.
        AutoCod += 1
        Return AutoCod
    End Function

    ' Comprueba si el adaptador ha registrado algun error en la ultima operacion
    Private Function zCompruebaErrorTa(ByVal Ta As zTableAdapter) As Boolean
        If Ta.ErrorCodigo <> 0 Then
            Call zActivaError(Ta.ErrorDescripcion, TipoExcep.ExcepcionUpdate)
            Return False
        End If

        Return True
    End Function

    ' Guarda la informacion de la excepcion producida
    Private Sub zActivaError(ByVal sMsg As String, ByVal Tipo As TipoExcep)
        CadenaExcepcion = sMsg
        TipoExcepcion = Tipo
    End Sub


    ' Rutinas de duplicacion del registro en disco
    ' Solicita al usuario el codigo destino de la copia
    Public Overridable Function Duplicar_PedirCodigoDestino(ByRef Cancelar As Boolean) As String
        Dim Codigo As Decimal
        Dim ConAutocodigo As Boolean = False

        Codigo = 0D

        Call zInterCU.TecladoNumericoParaDuplicarRegistro(Codigo, Cancelar, "", Traducs.Traducs.Traduc(7873), ConAutocodigo)

        If Cancelar Then Return ""

        ' Zero without an automatic code counts as cancelled.
        If Not Cancelar And Not ConAutocodigo And Codigo = 0D Then
            Cancelar = True
            Return ""
        End If

        ' The automatic code replaces any typed value.
        If ConAutocodigo Then
            Codigo = AutocodigoCodigoUnitario("")
        End If

        If Codigo <= 0D Then
            Cancelar = True
            Return ""
        End If

        ' No decimals: 121 gives "121" and 12.6 gives "13".
        Return Codigo.ToString("0")
    End Function

    ' Indica que tablas se permiten duplicar (0 es la cabecera)
    Public Overridable Function PermitirDuplicarEnDisco(ByVal nTabla As Integer) As Boolean
        Return False
    End Function

    Protected Overridable Sub Duplicar_CambiosEnMemoriaAntesDeGrabar()

    End Sub

    Protected Overridable Sub Duplicar_CambiosDespuesDeGrabar(ByVal Duplicado As zMantenimiento)

    End Sub

    ' Debe devolver una nueva instancia del mantenimiento descendiente
    Protected Overridable Function Duplicar_DameInstancia() As zMantenimiento
        Return Nothing
    End Function

    Protected Overridable Function Duplicar_ConfirmacionUsuario() As Boolean
        Return True
    End Function

    ' Copia el registro actual en disco con una nueva clave. Devuelve la cadena de error (vacia si todo fue bien)
    Public Function DuplicarEnDisco(ByVal ParamArray CopiaCodigos() As Object) As String
        Dim CadError As String = ""

        ' PermitirDuplicarEnDisco(0) returns False in the base class, so duplication is refused
        ' unless a derived class allows the header.
        If Not PermitirDuplicarEnDisco(0) Then Return Traducs.Traducs.Traduc(8039)

        If Not HayDatos() Then Return Traducs.Traducs.Traduc(8040)

        If SolicitarConformacionUsuarioDuplicado AndAlso Not Duplicar_ConfirmacionUsuario() Then Return Traducs.Traducs.Traduc(6325)

        Dim Mto As zMantenimiento = Duplicar_DameInstancia()

        If Mto Is Nothing Then Return "NO SE HA CREADO LA RUTINA <Duplicar_DameInstancia>"

        Try

            ' El registro destino no debe existir
            If Mto.Leer(CopiaCodigos) Then Return Traducs.Traducs.Traduc(8041)

            ' Leer returning True above means the target key already exists. The copy then locks its
            ' own key.
            If Not Mto.NuevoConBloqueo(CopiaCodigos) Then Return Traducs.Traducs.Traduc(8042)

            ' Copiamos la cabecera
            Mto.Cab = Cab.Clone()
            ' Clone copies only the schema; CopiarTabla fills the rows.
            zDatos.CopiarTabla(Mto.Cab, Cab, "", FiltroOrderBy(0))
            Mto.EnlaceCabecera(Mto.Cab)

            ' Copiamos las lineas permitidas
            For Cx As Integer = 0 To Lin.GetUpperBound(0)
                ' Unlike most loops, slot 0 is included here when allowed.
                If Lin(Cx) IsNot Nothing AndAlso PermitirDuplicarEnDisco(Cx) Then
                    Mto.Lin(Cx) = Lin(Cx).Clone()
                    zDatos.CopiarTabla(Mto.Lin(Cx), Lin(Cx), "", FiltroOrderBy(Cx))
                    Mto.EnlaceLineas(Cx, Mto.Lin(Cx), 0)
                End If
            Next

            ' All copied rows become Added with the new key, so Grabar inserts them.
            Call Mto.CambiarClavePrincipal(CopiaCodigos)

            Call Mto.EnlaceTipadoCabecera(Mto.Cab.Rows(0))

            Call Mto.Duplicar_CambiosEnMemoriaAntesDeGrabar()

            ' Saved with a transaction when possible and with the copy's own hook flags. On failure
            ' the copy's row marks are reported.
            If Not Mto.Grabar(False, True, Mto.DuplicarConEventoAntes, Mto.DuplicarConEventoDespues) Then
                CadError = Mto.RapportErroresMantenimiento()
                If CadError = "" Then CadError = Mto.CadenaExcepcion
                If CadError = "" Then CadError = "NO SE HA GRABADO EL REGISTRO DUPLICADO"
            Else
                ' Called on this source instance, with the saved copy as argument.
                Call Duplicar_CambiosDespuesDeGrabar(Mto)
            End If

            Call Mto.Desbloquear(False)

        Finally
            Mto.Dispose()
        End Try

        Return CadError
    End Function


    ' Rutinas de manipulacion de la ordenacion de filas
    ' el sistema admite la ordenacion  siempre con una columna sencilla y opcionalmente con otra columna de grupo (por defecto 0)
    Public Sub LinOrden_Activa(ByVal nTabla As Integer, ByVal sColOrden As String, Optional ByVal sColGrupo As String = "")
        LinOrden(nTabla) = sColOrden
        LinOrdenGrupo(nTabla) = sColGrupo

        If sColGrupo <> "" Then
            ' Lines are then read sorted by group and order. Example: order "Orden" with group
            ' "Grupo" gives "Grupo,Orden".
            FiltroOrderBy(nTabla) = sColGrupo & "," & sColOrden
        Else
            FiltroOrderBy(nTabla) = sColOrden
        End If
    End Sub

    ' Inserta una fila nueva en la posicion de orden indicada desplazando las siguientes
    Public Sub LinOrden_Insercion(ByVal nTabla As Integer, ByVal Orden As Integer, Optional ByVal Grupo As Integer = 0)
        Dim dr As DataRow
        Dim Dt As DataTable = Lin(nTabla)

        ' Renumbering first makes orders run 1..n in each group, so the shift below leaves no
        ' gaps. Example in group 0 with orders 1, 2, 3: inserting at 2 moves the old 2 and 3 to 3
        ' and 4, and the new row takes 2.
        Call zLinOrden_Renumera(nTabla)

        Dim Posicion As Integer
        Dim GrupoFila, OrdenFila As Integer
        Dim sColOrden As String = LinOrden(nTabla)
        Dim sColGrupo As String = LinOrdenGrupo(nTabla)

        ' NewRow raises TableNewRow before the token exists. Automatic numbering and
        ' ValoresInicialesLineas therefore run, and the group and order written below overwrite
        ' their values.
        dr = Dt.NewRow
        Call ClavePrimariaLineas_AsignarValoresCabecera(dr)

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            For Each drx As DataRow In Dt.Rows
                If drx.RowState <> DataRowState.Deleted Then
                    GrupoFila = 0
                    If sColGrupo <> "" Then
                        GrupoFila = CInt(drx(sColGrupo))
                    End If

                    OrdenFila = CInt(drx(sColOrden))

                    If Grupo = GrupoFila Then
                        ' Posicion ends after the last row that stays before the new one, either
                        ' in the same group or in a lower group. Rows are visited in Rows order,
                        ' so this assumes that order follows group and order. In the example above
                        ' Posicion ends as 1.
                        If OrdenFila < Orden Then Posicion = Dt.Rows.IndexOf(drx) + 1
                        If OrdenFila = Orden Then Posicion = Dt.Rows.IndexOf(drx)
                        If OrdenFila >= Orden Then drx(sColOrden) = CInt(drx(sColOrden)) + 1
                    ElseIf GrupoFila < Grupo Then
                        Posicion = Dt.Rows.IndexOf(drx) + 1
                    End If
                End If
            Next

            If sColGrupo <> "" Then
                dr(sColGrupo) = Grupo
            End If

            dr(sColOrden) = Orden
        End Using

        ' Inserted outside the token so the RowChanged handlers run for the new row.
        Dt.Rows.InsertAt(dr, Posicion)
    End Sub

    ' Renumera correlativamente las filas (por grupo si lo hay)
    Private Sub zLinOrden_Renumera(ByVal nTabla As Integer)
        Dim Dt As DataTable = Lin(nTabla)
        Dim GrupoFila, Contador, GrupoActual As Integer
        Dim sOrden As String = ""
        Dim sColOrden As String = LinOrden(nTabla)
        Dim sColGrupo As String = LinOrdenGrupo(nTabla)

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            ' Sorted by group, then order, then the last key column, so rows with equal order keep
            ' their line sequence. Example: orders 1, 3, 3, 7 become 1, 2, 3, 4. Deleted rows are
            ' left out by Select.
            sOrden = sColOrden & "," & Dt.PrimaryKey(Dt.PrimaryKey.GetUpperBound(0)).ColumnName

            If sColGrupo <> "" Then
                sOrden = sColGrupo & "," & sOrden
            End If

            GrupoActual = -1
            Contador = 1

            For Each dr As DataRow In Dt.Select("", sOrden)
                If sColGrupo <> "" Then
                    GrupoFila = CInt(dr(sColGrupo))
                    If GrupoFila <> GrupoActual Then
                        GrupoActual = GrupoFila
                        Contador = 1
                    End If
                End If

                dr(sColOrden) = Contador
                Contador += 1
            Next
        End Using
    End Sub

    ' Asigna a una fila nueva el siguiente numero de orden del grupo activo
    Private Sub zLinOrden_AsignaNumero(ByVal nTabla As Integer, ByVal dr As DataRow)
        Dim Dt As DataTable = Lin(nTabla)
        Dim UltimoOrden As Integer
        Dim sOrden As String = ""
        Dim sFiltro As String = ""
        Dim sColOrden As String = LinOrden(nTabla)
        Dim sColGrupo As String = LinOrdenGrupo(nTabla)

        Using bloq As New zClsBloqueoToken(BloqueoEventos)
            sFiltro = ""
            ' Descending order puts the highest order of the active group first. The new row is
            ' not in the table yet, so an empty group leaves UltimoOrden at 0 and the row gets 1.
            sOrden = sColOrden & " DESC," & Dt.PrimaryKey(Dt.PrimaryKey.GetUpperBound(0)).ColumnName

            If sColGrupo <> "" Then
                sOrden = sColGrupo & "," & sOrden
                ' The group filter uses LinOrdenGrupoActivo, which also becomes the new row's
                ' group, so callers set it before the row is created.
                sFiltro = sColGrupo & " = " & CStr(LinOrdenGrupoActivo)
            End If

            Dim Filas() As DataRow = Dt.Select(sFiltro, sOrden)

            For Each drx As DataRow In Filas
                UltimoOrden = CInt(drx(sColOrden))
                Exit For
            Next

            If sColGrupo <> "" Then
                dr(sColGrupo) = LinOrdenGrupoActivo
            End If

            dr(sColOrden) = UltimoOrden + 1
        End Using
    End Sub


    ' Indica si el registro es el de edicion, a crear posteriormente con un nuevo( es el equivalente a no estar en disco)
    Private SoyRegistroVirtual As Boolean = False
    ' Misiona dandonos un numero unico que referencia 
    Private mNumTablasAsociadas As Integer = 0
    ' Almacena las conexiones con las distintas tablas de la cabecera
    Private TaCab As zTableAdapter
    Private TaLin(nTablas) As zTableAdapter
    Private IndiceBD As Integer ' Apunta al indice de conexion a BD del objeto
    Private ConexBD As zClsAplicacion.ConexBdp ' Apunta a la conexion a BD del objeto
    Private CadConexBD As String
    Private ColEdicion(nTablas) As DataColumn ' Almacenara el valor de la ultima columna editada
    ''' <summary>
    ''' -1 means the slot was never linked; otherwise it holds the level given to EnlaceLineas.
    ''' </summary>
    Private NivelTablasAsociadas(nTablas) As Integer ' Es la tabla de trabajo en lineas. Si es 0 no hay lineas asociadas
    ''' <summary>
    ''' Jagged array indexed by level, each entry listing table slots in link order. It is Nothing
    ''' until the first line table is linked.
    ''' </summary>
    Private TblAsoc()() As Integer ' Vector dinamico para controlar las tablas susceptibles de alterar sus nodos
    Private HayMultiNivelLineas As Boolean = False
    Private DsEnlace As DataSet


    ''' <summary>
    ''' Context for Conex and ConexTbl, set only during zValidarConexionesBD.
    ''' </summary>
    Private nTblConexion As Integer
    Private DcConexion As DataColumn
    Private DrConexion As DataRow
    Private TaConexion As zTableAdapter

    ' Captura la informacion del ultimo error detectado en una MultiOp
    Private ErrorMultiDr As DataRow
    Private ErrorMultiCadena As String = ""
    Private ErrorMultiColumns() As String

    ' Metodos de manipulacion de la cabecera
    ' Campos de bloqueo de edicion. Utilizamos una clase global
    Protected mBloqueo As zClsBloqueo = Nothing

    ' Marca con error las filas cuyo valor en la columna indicada esta repetido
    Protected Sub ControlaRepeticionesLineas(Of T)(ByVal NumTabla As Integer, ByVal sColumna As String, ByVal sMensajeError As String)
        Dim Lst As New HashSet(Of T)
        Dim Dw As DataRow()

        Dw = Lin(NumTabla).Select
        For Each dr As DataRow In Dw
            ' PuedoValidar clears the previous duplicate mark on each row before the check, so
            ' rows that stop repeating lose it. Null values and deleted rows are skipped.
            If PuedoValidar(dr, sMensajeError, sColumna) = True Then
                Dim l As T = CType(dr(sColumna), T)
                ' The first occurrence stays clean. Later ones are marked through ActivaError,
                ' using the data PuedoValidar just stored.
                If Lst.Contains(l) = False Then
                    ' Insertar
                    Lst.Add(l)
                Else
                    ' Repetido
                    Call ActivaError()
                End If
            End If
        Next
    End Sub


    'Rutina para liberar recursos (MDI)
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' A second call does nothing.
        If Not disposedValue Then
            Call zLiberarRecursos()
        End If
        disposedValue = True
    End Sub

    ''' <summary>
    ''' Liberar toda la memoria ocupada por el objeto 
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Ponga el código de limpieza en Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ' Codigo auxiliar de liberacion de recursos
    Private Sub zLiberarRecursos()

        'Dispose
        Call Desbloquear()

        ' The lock is released first, then the typed views are unbound.
        Call EnlaceTipadoCabecera(Nothing)

        ' Limpiamos enlaces con el visual
        If DsEnlace IsNot Nothing Then
            ' Tables linked through EnlazaConDataSet belong to that DataSet. Constraints are
            ' switched off there before those tables are emptied and disposed below, so the
            ' DataSet is left with empty tables.
            DsEnlace.EnforceConstraints = False
        End If

        If BloqueoEventos IsNot Nothing Then
            BloqueoEventos = Nothing
        End If

        If mBloqueo IsNot Nothing Then
            mBloqueo.Dispose()
            mBloqueo = Nothing
        End If

        If Cab IsNot Nothing Then

            ' Handlers come off before Clear, so emptying the table runs no validation.
            RemoveHandler Cab.ColumnChanged, AddressOf zEventoColumnChangedCabecera
            Cab.Clear()

            Cab.Dispose()
            Cab = Nothing
        End If

        If Lin IsNot Nothing Then
            For A As Integer = 0 To Lin.GetUpperBound(0)
                If Lin(A) IsNot Nothing Then

                    ' Liberamos el nexo con el tipado (desbloqueando los datarow)
                    If A > 0 Then
                        Call EnlaceTipadoLineas(A, Nothing)
                    End If

                    RemoveHandler Lin(A).ColumnChanged, AddressOf zEventoColumnChangedLinea
                    RemoveHandler Lin(A).TableNewRow, AddressOf zEventoTableNewRow
                    RemoveHandler Lin(A).RowChanged, AddressOf zEventoRowChanged
                    RemoveHandler Lin(A).RowDeleted, AddressOf zEventoRowDeleted
                    RemoveHandler Lin(A).RowDeleting, AddressOf zEventoRowDeleting
                    Lin(A).Clear()
                    Lin(A).Dispose()
                    Lin(A) = Nothing
                End If
            Next

            Lin = Nothing
        End If

        ' Limpiando filtros
        If FiltroOrderBy IsNot Nothing Then
            For Ixm As Integer = 0 To FiltroOrderBy.GetUpperBound(0)
                FiltroOrderBy(Ixm) = Nothing
            Next

            FiltroOrderBy = Nothing
        End If


        DsEnlace = Nothing

        ColEdicion = Nothing
        ColEdicion = Nothing


        CadenaExcepcion = Nothing

        DcConexion = Nothing
        DrConexion = Nothing

        AntiRecursionEventoChangeLin = Nothing

        NivelTablasAsociadas = Nothing

        TblAsoc = Nothing


        ErrorMultiDr = Nothing
        ErrorMultiCadena = Nothing
        ErrorMultiColumns = Nothing

        If TaConexion IsNot Nothing Then
            TaConexion.Dispose()
            TaConexion = Nothing
        End If

        If TaCab IsNot Nothing Then
            TaCab.Dispose()
            TaCab = Nothing
        End If

        If TaLin IsNot Nothing Then
            For A As Integer = 0 To TaLin.GetUpperBound(0)
                If TaLin(A) IsNot Nothing Then
                    TaLin(A).Dispose()
                    TaLin(A) = Nothing
                End If
            Next

            TaLin = Nothing
        End If

        ' Derived classes release their own objects last, after the base fields are gone.
        LiberarRecursos()
    End Sub

    ' Esta rutina puede ser usada por clases que se deriven de esta para liberar sus 
    ' propios objetos con menos mensajes (esta bien sobretodo al usar en Dispose)
    Protected Overridable Sub LiberarRecursos()

    End Sub


End Class
