' Imports waiters from the FATS data into employee records. ImportEmployees loads FATS file 70
' (waiters, 15 fields) and file 201 (employee types, 16 fields) through LoadFatsTable and
' LeerTablaFats as string tables with columns C1 to Cn. For each code it has not yet seen in this
' run, it fills one EmployeeMaintenance row from the waiter fields plus fixed defaults, then saves
' it, correcting rejected type or password columns before retrying. Progress and log lines go out
' only through the ProgressChanged event. LoadFatsTable uses _fatsSource, so that must be set
' before the import runs.
Partial Public Class ArticleImporter

#Region " --------- Propiedades --------- "

    ''' <summary>
    ''' Base passed to LeerTablaFats by every LoadFatsTable call; while it is Nothing each load
    ''' returns Nothing, and ImportEmployees then ends with its FATS load error string.
    ''' </summary>
    Private _fatsSource As CapaUtil.clsFatsBase

    ''' <summary>
    ''' Funciones de consulta a base de datos del directorio FATS
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents SqlTools As CapaUtil.zClsHerramientasSQL

    Private _lastImport As Date

    Private m_NombreEmpresaFATS As String

    ''' <summary>
    ''' Lista de empleados procesados
    ''' </summary>
    ''' <remarks></remarks>
    Private Plst_empleados As List(Of Decimal)

    ''' <summary>
    ''' Clase de encriptación de datos.
    ''' </summary>
    Private m_Encriptacion As CapaUtil.zClsEncriptacion

    Private _connectionText As String

    ''' <summary>
    ''' Informa del progreso de la carga.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event ProgressChanged As ProgressHandler

    ''' <summary>
    ''' Numbers of the FATS data files the import reads.
    ''' </summary>
    Public Enum ArchivoFats
        ''' <summary>
        ''' These values are passed straight to LeerTablaFats as the FATS file number pTabla;
        ''' ImportEmployees reads files 70 and 201 through them.
        ''' </summary>
        Clientes = 56
        Desglose_Camareros = 70
        Empleados_de_FATS = 201
    End Enum

    ''' <summary>
    ''' FATS key the rows of a file are read in.
    ''' </summary>
    Public Enum OrderByFats
        ''' <summary>
        ''' Key number handed to LeerPrimero and LeerSiguiente; ImportEmployees passes the literal 1
        ''' instead of this member.
        ''' </summary>
        CodigoCliente = 1
    End Enum

    ''' <summary>
    ''' Sales departments whose articles are classed as services (Producto_Servicio 1).
    ''' </summary>
    Private nAbono As New List(Of Decimal)

#End Region

#Region " --------- Lectura FATS --------- "

    ''' <summary>
    ''' Reads a whole FATS file in the order of key pClave into a table with columns C1 to
    ''' C(pNumCampos), as DatarowFATS reads them. Nothing when the file cannot be opened.
    ''' </summary>
    Private Function LoadFatsTable(ByVal pTabla As Integer, ByVal pClave As Integer, ByVal pNumCampos As Integer) As DataTable
        ' Delegates to the shared reader with this instance's FATS base, so the same reading code
        ' is also reachable without an instance.
        Return LeerTablaFats(_fatsSource, pTabla, pClave, pNumCampos)
    End Function

    Friend Shared Function LeerTablaFats(ByVal pBase As CapaUtil.clsFatsBase, ByVal pTabla As Integer, ByVal pClave As Integer, ByVal pNumCampos As Integer) As DataTable
        ' OrElse stops evaluation at the MaxTablas check, so gMax is never indexed with a file
        ' number above MaxTablas; a file whose gMax is 0 also gives Nothing before any pointer is
        ' created.
        If pBase Is Nothing OrElse pTabla > pBase.MaxTablas OrElse pBase.gMax(pTabla) = 0 Then Return Nothing
        Dim fFichero As CapaUtil.clsFatsTabla
        Try
            ' Any exception while opening the file is turned into Nothing, so callers get one
            ' failure signal for every open problem.
            fFichero = pBase.CrearPunteroDeTabla(pTabla)
        Catch ex As Exception
            Return Nothing
        End Try
        ' A pointer that opened with a nonzero ErrorFats counts as a failure just like an
        ' exception.
        If fFichero.ErrorFats <> 0 Then Return Nothing

        Dim fDatos As New DataTable
        ' Every column is a String named C plus its 1-based field number; with pNumCampos 16 the
        ' columns run C1 to C16, and ImportEmployees reads the type from "C16".
        For fCampo As Integer = 1 To pNumCampos
            fDatos.Columns.Add("C" & fCampo.ToString(), GetType(String))
        Next
        ' LeerPrimero positions on the first record in key order and sets ErrorFats; if the file
        ' has no records, the loop never runs and a table with columns but no rows is returned.
        fFichero.LeerPrimero(pClave)
        ' The end of the file is detected only by a nonzero ErrorFats after LeerSiguiente, so each
        ' pass must end with that call or the loop never stops.
        Do While fFichero.ErrorFats = 0
            Dim fFila As DataRow = fDatos.NewRow()
            ' Copies only as many fields as both sides have. With 15 requested and a file of 12
            ' fields, C13 to C15 stay DBNull; extra file fields are ignored. FATS fields are
            ' 1-based and DataRow columns 0-based, hence fCampo - 1.
            For fCampo As Integer = 1 To Math.Min(pNumCampos, fFichero.NumeroCampos)
                fFila(fCampo - 1) = fFichero(fCampo)
            Next
            fDatos.Rows.Add(fFila)
            fFichero.LeerSiguiente(pClave)
        Loop
        ' The table is closed only on this normal path, after the last read.
        fFichero.CerrarTabla()
        Return fDatos
    End Function

    ''' <summary>
    ''' Report numbering flags, one per line of the file from index 1 ("S" is on). Nothing when
    ''' the file does not exist.
    ''' </summary>
    Friend Shared Function ReadReportFlags(ByVal pFichero As String) As Boolean()
        ' A missing file gives Nothing, not an empty array, so callers must test for Nothing.
        If Not IO.File.Exists(pFichero) Then Return Nothing
        ' Lines are decoded with code page 1252.
        Dim fLineas() As String = IO.File.ReadAllLines(pFichero, Text.Encoding.GetEncoding(1252))
        ' A VB array declared with bound Length has Length + 1 elements. Index 0 is therefore
        ' always False, and line n of the file lands at index n.
        Dim fMarcas(fLineas.Length) As Boolean
        For fIndice As Integer = 0 To fLineas.GetUpperBound(0)
            ' Trim and ToUpperInvariant make the test tolerant. For example, the lines "S", "n"
            ' and " s " give {False, True, False, True}.
            fMarcas(fIndice + 1) = fLineas(fIndice).Trim().ToUpperInvariant() = "S"
        Next
        Return fMarcas
    End Function

    ''' <summary>
    ''' True when the code was already seen; otherwise it is recorded and False is returned.
    ''' </summary>
    Friend Shared Function Lista_empleados_Contiene(ByVal pLista As List(Of Long), ByVal pCodigo As Long) As Boolean
        ' A linear search of the list. A repeated code returns True and is not added again, so
        ' each code is stored once.
        If pLista.Contains(pCodigo) Then Return True
        pLista.Add(pCodigo)
        Return False
    End Function

    ''' <summary>
    ''' Writes a line of the import log through ProgressChanged. Level 2 marks an error.
    ''' </summary>
    Private Sub WriteLog(ByVal pTexto As String, ByVal pNivel As Integer)
        ' Levels 2 and above get a "*** " prefix and lower levels none. For example, WriteLog("x",
        ' 2) raises "*** x", and WriteLog("x", 1) raises "x".
        RaiseEvent ProgressChanged(If(pNivel >= 2, "*** ", "") & pTexto)
    End Sub

#End Region

#Region " --------- Importar Tabla de Camareros --------- "

    ''' <summary>
    ''' Importar Tabla Camareros
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ImportEmployees() As String

        ' These empty tables are replaced by the LoadFatsTable results below, which are checked
        ' for Nothing.
        Dim Tabla_Empleados As DataTable = New DataTable
        Dim Tabla_EmpleadosFats As DataTable = New DataTable

        Dim Fila_Camareros As DataRow
        Dim Fila_Empleados As DataRow

        ' A single row adapter is reused for every waiter; Enlazar rebinds it to the current row
        ' before any field is read.
        Dim dfatsCamarero As CapaUtil.DatarowFATS = New CapaUtil.DatarowFATS
        ' A single maintenance object serves every waiter; Nuevo is called with each new code
        ' before its row fields are set.
        Dim NuevoCamarero As EmployeeMaintenance = New EmployeeMaintenance(False, False)

        ' Set only when file 201 could not be read; every imported employee then gets type 99
        ' without a lookup.
        Dim No_Se_Carga_Presencia As Boolean = False

        ' Codes already handled in this run. A code repeated in file 70 is skipped, so its first
        ' row in key order is the one imported.
        Dim Plst_empleados_en_la_Presencia As List(Of Long) = New List(Of Long)
        ' One option set is shared by all employees. Every option is set to False on each pass, so
        ' each employee stores the same Label.
        Dim Permisos As SyncOptionsC = New SyncOptionsC

        RaiseEvent ProgressChanged("Importando Tablas de Camareros...")
        'Leemos la tabla de los camareros.
        Tabla_Empleados = LoadFatsTable(ArchivoFats.Desglose_Camareros, 1, 15)
        Tabla_EmpleadosFats = LoadFatsTable(ArchivoFats.Empleados_de_FATS, 1, 16)

        ' Without the waiter table nothing can be imported, so the method returns an error text;
        ' an empty string is returned only on full success.
        If Tabla_Empleados Is Nothing Then
            'Si al menos la tabla de lectura no se ha creado (por ejemplo, porque no existe) pasamos de importarla.
            Return "Error cargando información FATS de Empleados"
            '-------------------------------------------------------------------------------
        Else
            If Tabla_EmpleadosFats Is Nothing Then
                'Si al menos la tabla de lectura no se ha creado (por ejemplo, porque no existe) pasamos de importarla.
                WriteLog("Error al leer Tabla de Empleados, se asignará tipo genérico (código 99) a todos los empleados ", 1)
                No_Se_Carga_Presencia = True
                '-------------------------------------------------------------------------------
            End If

            WriteLog("--- EMPLEADOS ---", 1)

            'Recorremos todos los camareros de la tabla.
            For Each Fila_Camareros In Tabla_Empleados.Select
                ' The waiter code comes from field 1 each time it is used: for the progress text,
                ' the duplicate check, Nuevo and the error log.
                dfatsCamarero.Enlazar(Fila_Camareros)
                RaiseEvent ProgressChanged("Importando Empleado " & CStr(dfatsCamarero.CampoCodigo(1, 0L)) & "...")
                '------

                If Lista_empleados_Contiene(Plst_empleados_en_la_Presencia, dfatsCamarero.CampoCodigo(1, 0L)) Then

                Else

                    ' Nuevo must come first, because the EmployeeRow assignments below apply to
                    ' the record it prepares for this code.
                    NuevoCamarero.Nuevo(dfatsCamarero.CampoCodigo(1, 0L))

                    ' Waiter fields map as follows: 3 name, 6 address, 7 town, 8 NIF, 9 phone, 4
                    ' commission type, 11 password, 12 password flags, 14 presence, 15
                    ' left-handed, and 13 the key into file 201.
                    NuevoCamarero.EmployeeRow.Nombre = dfatsCamarero.CampoString(3, 0)
                    NuevoCamarero.EmployeeRow.Direccion = dfatsCamarero.CampoString(6, 0)
                    NuevoCamarero.EmployeeRow.Poblacion = dfatsCamarero.CampoString(7, 0)
                    NuevoCamarero.EmployeeRow.Nif = dfatsCamarero.CampoString(8, 0)
                    NuevoCamarero.EmployeeRow.Tel_Fijo = dfatsCamarero.CampoString(9, 0)
                    NuevoCamarero.EmployeeRow.Tipo_Comision = dfatsCamarero.CampoDecimal(4, 0D)
                    '---------------------------------

                    If No_Se_Carga_Presencia Then

                        ' 99 is the generic type used whenever no type can be looked up.
                        NuevoCamarero.EmployeeRow.Tipo_Empleado = 99D
                    Else

                        'Buscar código Tipo
                        NuevoCamarero.EmployeeRow.Tipo_Empleado = 99D
                        ' Matches file 201 rows whose C1 equals waiter field 13. Doubling
                        ' apostrophes keeps a quote in the value from breaking the Select filter.
                        ' With no match the type stays 99; with several matches the last row's C16
                        ' wins.
                        For Each Fila_Empleados In Tabla_EmpleadosFats.Select("C1='" & dfatsCamarero.CampoString(13, 0).Replace("'", "''") & "'")
                            NuevoCamarero.EmployeeRow.Tipo_Empleado = CDec(Fila_Empleados.Item("C16"))
                        Next


                    End If
                    '---------------------------------

                    NuevoCamarero.EmployeeRow.PassWord = dfatsCamarero.CampoString(11, 0)
                    ' Field 12 drives both the normal and the presence password flags.
                    NuevoCamarero.EmployeeRow.Activar_PassWord = dfatsCamarero.CampoLogico(12)
                    NuevoCamarero.EmployeeRow.Activar_passWord_Presencia = dfatsCamarero.CampoLogico(12)
                    NuevoCamarero.EmployeeRow.Con_Presencia = dfatsCamarero.CampoLogico(14)
                    NuevoCamarero.EmployeeRow.Zurdo = dfatsCamarero.CampoLogico(15)
                    NuevoCamarero.EmployeeRow.Codigo_Pulsera = ""
                    NuevoCamarero.EmployeeRow.Ruta_Grafico = ""
                    NuevoCamarero.EmployeeRow.Nombre_Abrev1 = ""
                    NuevoCamarero.EmployeeRow.Nombre_Abrev2 = ""
                    NuevoCamarero.EmployeeRow.Opc_AnularLinea = False
                    NuevoCamarero.EmployeeRow.Opc_DtoLinea = False
                    NuevoCamarero.EmployeeRow.Opc_Cobros = False
                    NuevoCamarero.EmployeeRow.Opc_OtrasOpciones = False
                    NuevoCamarero.EmployeeRow.Opc_TicketsFactura = False
                    NuevoCamarero.EmployeeRow.Opc_TraspasoMesas = False
                    NuevoCamarero.EmployeeRow.Opc_BorrarTicket = False
                    NuevoCamarero.EmployeeRow.Opc_Invitacion = False
                    NuevoCamarero.EmployeeRow.Opc_Dto = False
                    NuevoCamarero.EmployeeRow.Opc_Propina = False
                    NuevoCamarero.EmployeeRow.Opc_Cajon = False
                    NuevoCamarero.EmployeeRow.Opc_TransferenciaPago = False
                    NuevoCamarero.EmployeeRow.Opc_RepetirTicket = False
                    NuevoCamarero.EmployeeRow.Opc_Caja = False
                    NuevoCamarero.EmployeeRow.Opc_Personal = False
                    NuevoCamarero.EmployeeRow.Opc_AbonoTicket = False
                    NuevoCamarero.EmployeeRow.Opc_Utilidades = False
                    NuevoCamarero.EmployeeRow.Opc_Precio = False
                    NuevoCamarero.EmployeeRow.Opc_Comprobante = False
                    NuevoCamarero.EmployeeRow.Opc_DividirFactura = False
                    NuevoCamarero.EmployeeRow.Opc_Regalo = False
                    NuevoCamarero.EmployeeRow.Opc_SepararFacturas = False
                    ' Apart from Supervisor, Empleado_Vendedor and Acceso_Informes, which are set
                    ' True, the permission flags in this block are all False. Text fields get
                    ' empty strings and numeric settings 0.
                    NuevoCamarero.EmployeeRow.Supervisor = True
                    NuevoCamarero.EmployeeRow.Opc_AbonoPorLinea = False
                    NuevoCamarero.EmployeeRow.Opc_AnularLineaCocina = False
                    NuevoCamarero.EmployeeRow.Opc_VariarUniEnviadasCocina = False
                    NuevoCamarero.EmployeeRow.Opc_ModificarPrecio = False
                    NuevoCamarero.EmployeeRow.Opc_ConsultaSaldo = False
                    NuevoCamarero.EmployeeRow.Opc_CargaTarjeta = False
                    NuevoCamarero.EmployeeRow.Opc_Encargos = False
                    NuevoCamarero.EmployeeRow.Codigo_Postal = ""
                    NuevoCamarero.EmployeeRow.Tel_Movil = ""
                    NuevoCamarero.EmployeeRow.E_Mail = ""
                    NuevoCamarero.EmployeeRow.Opc_Recargo = False
                    NuevoCamarero.EmployeeRow.Opc_Reservas = False
                    NuevoCamarero.EmployeeRow.Opc_VerBorrarCaja = False
                    NuevoCamarero.EmployeeRow.Opc_Informes = False
                    NuevoCamarero.EmployeeRow.Opc_ConsultaDocumentos = False
                    NuevoCamarero.EmployeeRow.Opc_ApuntesCaja = False
                    NuevoCamarero.EmployeeRow.Opc_Cierres = False
                    NuevoCamarero.EmployeeRow.Opc_Arqueo = False
                    NuevoCamarero.EmployeeRow.Opc_ImpArqueoCiego = False
                    NuevoCamarero.EmployeeRow.Opc_ImpArqueoGeneral = False
                    NuevoCamarero.EmployeeRow.Opc_ImpArqueoSimple = False
                    NuevoCamarero.EmployeeRow.Opc_ImpArqueoUnaSolaVez = False
                    NuevoCamarero.EmployeeRow.Opc_CerrarTurno = False
                    NuevoCamarero.EmployeeRow.Opc_CerrarDia = False
                    NuevoCamarero.EmployeeRow.Opc_ConfInformesAut = False
                    NuevoCamarero.EmployeeRow.Opc_LiquidacionCamareros = False
                    NuevoCamarero.EmployeeRow.Opc_ConceptosCaja = False
                    NuevoCamarero.EmployeeRow.Opc_EnvioSMS = False
                    NuevoCamarero.EmployeeRow.Opc_Deposito = False
                    NuevoCamarero.EmployeeRow.Opc_CajonEnCaja = False
                    NuevoCamarero.EmployeeRow.Opc_AnularApunte = False
                    NuevoCamarero.EmployeeRow.Opc_NoBorrar_SiComprobante = False
                    NuevoCamarero.EmployeeRow.Opc_AnularLineaComandaAparcada = False
                    NuevoCamarero.EmployeeRow.Opc_VariarUniComprobante = False
                    NuevoCamarero.EmployeeRow.Opc_Fra_Rectificativas = False
                    NuevoCamarero.EmployeeRow.Empleado_Vendedor = True
                    NuevoCamarero.EmployeeRow.Supervisor_CP = False
                    NuevoCamarero.EmployeeRow.Observaciones = ""
                    '
                    NuevoCamarero.EmployeeRow.Handy_Modif_Precio = False
                    NuevoCamarero.EmployeeRow.Handy_Unidades_Negativas = False
                    NuevoCamarero.EmployeeRow.Handy_Anular_Linea_Envio_Cocina = False
                    NuevoCamarero.EmployeeRow.Handy_VariarUniEnviadasCocina = False
                    NuevoCamarero.EmployeeRow.Handy_Anular_Linea = False
                    NuevoCamarero.EmployeeRow.Handy_Traspaso_Mesas = False
                    NuevoCamarero.EmployeeRow.Handy_Invitacion = False
                    NuevoCamarero.EmployeeRow.Handy_Anular_Linea_Comprobante = False
                    NuevoCamarero.EmployeeRow.Handy_AnularLineaComandaAparcada = False
                    NuevoCamarero.EmployeeRow.Handy_VariarUniComprobante = False
                    NuevoCamarero.EmployeeRow.Handy_Emitir_Ticket = False
                    NuevoCamarero.EmployeeRow.Handy_Emitir_Comprobante = False
                    '
                    NuevoCamarero.EmployeeRow.Acceso_Informes = True
                    NuevoCamarero.EmployeeRow.RestriccCambioFechaInf = False
                    NuevoCamarero.EmployeeRow.Opc_Cierres_Centralizados = False
                    NuevoCamarero.EmployeeRow.Opc_InformesAutomaticos = False
                    NuevoCamarero.EmployeeRow.Opc_Planning = False
                    NuevoCamarero.EmployeeRow.Opc_Rtf_FichasTecnicas = False
                    NuevoCamarero.EmployeeRow.Handy_P1_P5 = False
                    NuevoCamarero.EmployeeRow.Handy_SepararComanda = False
                    NuevoCamarero.EmployeeRow.Opc_UtilidadExterna = False
                    '
                    NuevoCamarero.EmployeeRow.Opc_ModifArqueoUnaVez = False
                    NuevoCamarero.EmployeeRow.Opc_DesconexionHandys = False
                    NuevoCamarero.EmployeeRow.Opc_VariarPrecioComprobante = False
                    NuevoCamarero.EmployeeRow.Handy_VariarPrecioComprobante = False
                    '
                    NuevoCamarero.EmployeeRow.Impresora_Cajon = 0
                    NuevoCamarero.EmployeeRow.Permiso_Para_Modificar_CP = False
                    NuevoCamarero.EmployeeRow.Opc_BorradorConsumiciones = False
                    NuevoCamarero.EmployeeRow.Opc_BorradorGuardarropa = False
                    '
                    NuevoCamarero.EmployeeRow.Handy_Anular_SubLineaComandaAparcada = False
                    NuevoCamarero.EmployeeRow.Handy_Anular_SubLineaEmisionComprobante = False
                    NuevoCamarero.EmployeeRow.Handy_Anular_SubLineaEnviadaCocina = False
                    NuevoCamarero.EmployeeRow.Opc_Anular_SubLineaComandaAparcada = False
                    NuevoCamarero.EmployeeRow.Opc_Anular_SubLineaEmisionComprobante = False
                    NuevoCamarero.EmployeeRow.Opc_Anular_SubLineaEnviadaCocina = False
                    NuevoCamarero.EmployeeRow.Opc_ReabrirTurnos = False
                    NuevoCamarero.EmployeeRow.Opc_ModificarClientes = False
                    NuevoCamarero.EmployeeRow.Opc_EstadisticaVentas = False
                    '
                    NuevoCamarero.EmployeeRow.TipoJornada_CP = 1
                    NuevoCamarero.EmployeeRow.Horas_LunesCP = 0
                    NuevoCamarero.EmployeeRow.Horas_MartesCP = 0
                    NuevoCamarero.EmployeeRow.Horas_MiercolesCP = 0
                    NuevoCamarero.EmployeeRow.Horas_JuevesCP = 0
                    NuevoCamarero.EmployeeRow.Horas_ViernesCP = 0
                    NuevoCamarero.EmployeeRow.Horas_SabadoCP = 0
                    NuevoCamarero.EmployeeRow.Horas_DomingoCP = 0
                    NuevoCamarero.EmployeeRow.TotalHoras = 0
                    '-----------------------------------------
                    NuevoCamarero.EmployeeRow.HorasPactadas_LuneasCP = 0
                    NuevoCamarero.EmployeeRow.HorasPactadas_MartesCP = 0
                    NuevoCamarero.EmployeeRow.HorasPactadas_MiercolesCP = 0
                    NuevoCamarero.EmployeeRow.HorasPactadas_JuevesCP = 0
                    NuevoCamarero.EmployeeRow.HorasPactadas_ViernesCP = 0
                    NuevoCamarero.EmployeeRow.HorasPactadas_SabadoCP = 0
                    NuevoCamarero.EmployeeRow.HorasPactadas_DomingoCP = 0
                    NuevoCamarero.EmployeeRow.TotalHorasParciales = 0

                    '
                    Permisos.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_a_PLUS_Camareros, False)
                    Permisos.SetOption(SyncOptionsC.SyncOptionsCKind.Visión_limitada_del_personal, False)
                    Permisos.SetOption(SyncOptionsC.SyncOptionsCKind.Uso_del_Cajón_podemos_lanzarlo_y_abrirlo_con_llave, False)
                    Permisos.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_controlado_a_los_informes_anular_lineas, False)
                    Permisos.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_controlado_a_las_utilidades, False)
                    Permisos.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_a_Recepcion_y_Almacen, False)
                    Permisos.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_al_modulo_Cliente_VIP, False)
                    Permisos.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_controlado_a_las_Reservas_Mesas, False)
                    Permisos.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_al_Mantenimiento_de_Clientes, False)
                    NuevoCamarero.EmployeeRow.NuevosPermisos = Permisos.Label
                    '...........................................................................................
                    NuevoCamarero.EmployeeRow.PerfilInformes = 0
                    NuevoCamarero.EmployeeRow.SoloInformesDelPerfil = False
                    NuevoCamarero.EmployeeRow.SoloAccesoInformesBackOfficeWeb = False
                    NuevoCamarero.EmployeeRow.Inicio_Cta_IBAN = ""
                    NuevoCamarero.EmployeeRow.Cuenta_Corriente = ""
                    NuevoCamarero.EmployeeRow.BIC = ""
                    ' Copies the name assigned from field 3, so this line must stay after that
                    ' assignment.
                    NuevoCamarero.EmployeeRow.Nombre_ListadosControlPresencia = NuevoCamarero.EmployeeRow.Nombre
                    NuevoCamarero.EmployeeRow.CodigoEmpleado_Timenet = ""
                    NuevoCamarero.EmployeeRow.Nexus_StaffId = 0
                    NuevoCamarero.EmployeeRow.Nexus_StaffName = ""
                    NuevoCamarero.EmployeeRow.Nexus_StaffReviewsURL = ""

                    '---------------------------------

                    'Guardamos el camarero en la base de datos.
                    Dim ColumnasSustituidas As New List(Of String)
                    ' Saves repeatedly until Grabar succeeds. Each failed pass either corrects
                    ' columns and retries, abandons this waiter through Final, or ends the whole
                    ' import.
                    Do While Not NuevoCamarero.Grabar(False, True, True, True)

                        ' A failure with no column marked in error cannot be corrected. The method
                        ' returns the exception text at once, and later waiters are not imported.
                        If NuevoCamarero.EmployeeRow.GetColumnsInError.Length = 0 Then
                            Return NuevoCamarero.CadenaExcepcion
                        End If

                        'Recorremos todos los campos con problema detectado para corregirlos
                        For Each dc_error In NuevoCamarero.EmployeeRow.GetColumnsInError
                            ' Each pass corrects the known columns and the Do loop retries the
                            ' save. Tipo_Empleado and PassWord are the only columns fixed
                            ' automatically, and only once: a column still rejected after its
                            ' correction is handled as any other column.
                            Dim ColumnaError As String = If(ColumnasSustituidas.Contains(dc_error.ColumnName), "", dc_error.ColumnName)
                            ' Records each rejected column. Once a column is in this list, a later
                            ' rejection of it yields an empty name that falls into Case Else,
                            ' which ends the retry loop instead of applying the same correction
                            ' forever.
                            ColumnasSustituidas.Add(dc_error.ColumnName)
                            Select Case ColumnaError
                                Case "Tipo_Empleado"
                                    NuevoCamarero.EmployeeRow.Tipo_Empleado = 99D
                                    WriteLog("Tipo de Empleado inexistente, se asignará tipo genérico (código 99)", 1)

                                Case "PassWord"
                                    ' A rejected password is replaced by "0000" once, and a log
                                    ' line reports it.
                                    NuevoCamarero.EmployeeRow.PassWord = "0000"
                                    WriteLog("Password de Camarero incorrecto, se asignará 0000 por defecto", 1)

                                Case Else
                                    ' Logged at level 2, so the line carries the "*** " prefix.
                                    ' The waiter stays unsaved, and its code remains in the seen
                                    ' list.
                                    WriteLog("Camarero " & CStr(dfatsCamarero.CampoCodigo(1, 0L)) & " no generado." & NuevoCamarero.CadenaExcepcion, 2)
                                    GoTo Final
                            End Select
                        Next
                    Loop
' Jump target that leaves the save loop for the current waiter only, so the For Each continues
' with the next row.
Final:
                End If

            Next
            'Si hemos llegado hasta aquí, el proceso ha ido bien.
            Return ""

        End If
        '-----------------------------------------

    End Function

#End Region

End Class
