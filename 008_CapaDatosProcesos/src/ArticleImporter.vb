Partial Public Class ArticleImporter

#Region " --------- Propiedades --------- "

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
        Clientes = 56
        Desglose_Camareros = 70
        Empleados_de_FATS = 201
    End Enum

    ''' <summary>
    ''' FATS key the rows of a file are read in.
    ''' </summary>
    Public Enum OrderByFats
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
        Return LeerTablaFats(_fatsSource, pTabla, pClave, pNumCampos)
    End Function

    Friend Shared Function LeerTablaFats(ByVal pBase As CapaUtil.clsFatsBase, ByVal pTabla As Integer, ByVal pClave As Integer, ByVal pNumCampos As Integer) As DataTable
        If pBase Is Nothing OrElse pTabla > pBase.MaxTablas OrElse pBase.gMax(pTabla) = 0 Then Return Nothing
        Dim fFichero As CapaUtil.clsFatsTabla
        Try
            fFichero = pBase.CrearPunteroDeTabla(pTabla)
        Catch ex As Exception
            Return Nothing
        End Try
        If fFichero.ErrorFats <> 0 Then Return Nothing

        Dim fDatos As New DataTable
        For fCampo As Integer = 1 To pNumCampos
            fDatos.Columns.Add("C" & fCampo.ToString(), GetType(String))
        Next
        fFichero.LeerPrimero(pClave)
        Do While fFichero.ErrorFats = 0
            Dim fFila As DataRow = fDatos.NewRow()
            For fCampo As Integer = 1 To Math.Min(pNumCampos, fFichero.NumeroCampos)
                fFila(fCampo - 1) = fFichero(fCampo)
            Next
            fDatos.Rows.Add(fFila)
            fFichero.LeerSiguiente(pClave)
        Loop
        fFichero.CerrarTabla()
        Return fDatos
    End Function

    ''' <summary>
    ''' Report numbering flags, one per line of the file from index 1 ("S" is on). Nothing when
    ''' the file does not exist.
    ''' </summary>
    Friend Shared Function ReadReportFlags(ByVal pFichero As String) As Boolean()
        If Not IO.File.Exists(pFichero) Then Return Nothing
        Dim fLineas() As String = IO.File.ReadAllLines(pFichero, Text.Encoding.GetEncoding(1252))
        Dim fMarcas(fLineas.Length) As Boolean
        For fIndice As Integer = 0 To fLineas.GetUpperBound(0)
            fMarcas(fIndice + 1) = fLineas(fIndice).Trim().ToUpperInvariant() = "S"
        Next
        Return fMarcas
    End Function

    ''' <summary>
    ''' True when the code was already seen; otherwise it is recorded and False is returned.
    ''' </summary>
    Friend Shared Function Lista_empleados_Contiene(ByVal pLista As List(Of Long), ByVal pCodigo As Long) As Boolean
        If pLista.Contains(pCodigo) Then Return True
        pLista.Add(pCodigo)
        Return False
    End Function

    ''' <summary>
    ''' Writes a line of the import log through ProgressChanged. Level 2 marks an error.
    ''' </summary>
    Private Sub WriteLog(ByVal pTexto As String, ByVal pNivel As Integer)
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

        Dim dfatsCamarero As CapaUtil.DatarowFATS = New CapaUtil.DatarowFATS
        ' One instance is reused for every employee, and Nuevo is called for each imported row.
        Dim NuevoCamarero As EmployeeMaintenance = New EmployeeMaintenance(False, False)

        Dim No_Se_Carga_Presencia As Boolean = False

        Dim Plst_empleados_en_la_Presencia As List(Of Long) = New List(Of Long)
        ' One Permisos instance is shared by every employee in the loop. All nine kinds are set on
        ' each pass, so no value carries over from the previous employee.
        Dim Permisos As SyncOptionsC = New SyncOptionsC

        RaiseEvent ProgressChanged("Importando Tablas de Camareros...")
        'Leemos la tabla de los camareros.
        Tabla_Empleados = LoadFatsTable(ArchivoFats.Desglose_Camareros, 1, 15)
        Tabla_EmpleadosFats = LoadFatsTable(ArchivoFats.Empleados_de_FATS, 1, 16)

        ' Without the waiter table nothing is imported and the message is returned. An empty
        ' string return means the whole import succeeded.
        If Tabla_Empleados Is Nothing Then
            'Si al menos la tabla de lectura no se ha creado (por ejemplo, porque no existe) pasamos de importarla.
            Return "Error cargando información FATS de Empleados"
            '-------------------------------------------------------------------------------
        Else
            ' Unlike a missing waiter table, a missing FATS employee table does not stop the
            ' import. Only the employee type falls back to 99 for everyone.
            If Tabla_EmpleadosFats Is Nothing Then
                'Si al menos la tabla de lectura no se ha creado (por ejemplo, porque no existe) pasamos de importarla.
                WriteLog("Error al leer Tabla de Empleados, se asignará tipo genérico (código 99) a todos los empleados ", 1)
                No_Se_Carga_Presencia = True
                '-------------------------------------------------------------------------------
            End If

            WriteLog("--- EMPLEADOS ---", 1)

            'Recorremos todos los camareros de la tabla.
            For Each Fila_Camareros In Tabla_Empleados.Select
                ' The same wrapper is rebound to each row, so every Campo read below refers to the
                ' current row.
                dfatsCamarero.Enlazar(Fila_Camareros)
                RaiseEvent ProgressChanged("Importando Empleado " & CStr(dfatsCamarero.CampoCodigo(1, 0L)) & "...")
                '------

                If Lista_empleados_Contiene(Plst_empleados_en_la_Presencia, dfatsCamarero.CampoCodigo(1, 0L)) Then

                Else

                    ' The code from field 1 starts the new record, and the dr fields below are
                    ' filled after this call.
                    NuevoCamarero.Nuevo(dfatsCamarero.CampoCodigo(1, 0L))

                    NuevoCamarero.dr.Nombre = dfatsCamarero.CampoString(3, 0)
                    NuevoCamarero.dr.Direccion = dfatsCamarero.CampoString(6, 0)
                    NuevoCamarero.dr.Poblacion = dfatsCamarero.CampoString(7, 0)
                    NuevoCamarero.dr.Nif = dfatsCamarero.CampoString(8, 0)
                    NuevoCamarero.dr.Tel_Fijo = dfatsCamarero.CampoString(9, 0)
                    NuevoCamarero.dr.Tipo_Comision = dfatsCamarero.CampoDecimal(4, 0D)
                    '---------------------------------

                    If No_Se_Carga_Presencia Then

                        ' Without the FATS employee table there is nothing to look up, so every
                        ' employee gets the generic type.
                        NuevoCamarero.dr.Tipo_Empleado = 99D
                    Else

                        'Buscar código Tipo
                        NuevoCamarero.dr.Tipo_Empleado = 99D
                        ' Single quotes are doubled so the code stays valid inside the DataTable
                        ' filter literal. If several rows match, the last one wins. If none match,
                        ' the type stays 99.
                        For Each Fila_Empleados In Tabla_EmpleadosFats.Select("C1='" & dfatsCamarero.CampoString(13, 0).Replace("'", "''") & "'")
                            NuevoCamarero.dr.Tipo_Empleado = CDec(Fila_Empleados.Item("C16"))
                        Next


                    End If
                    '---------------------------------

                    NuevoCamarero.dr.PassWord = dfatsCamarero.CampoString(11, 0)
                    ' Field 12 drives both the sales and the presence password flags.
                    NuevoCamarero.dr.Activar_PassWord = dfatsCamarero.CampoLogico(12)
                    NuevoCamarero.dr.Activar_passWord_Presencia = dfatsCamarero.CampoLogico(12)
                    NuevoCamarero.dr.Con_Presencia = dfatsCamarero.CampoLogico(14)
                    NuevoCamarero.dr.Zurdo = dfatsCamarero.CampoLogico(15)
                    NuevoCamarero.dr.Codigo_Pulsera = ""
                    NuevoCamarero.dr.Ruta_Grafico = ""
                    NuevoCamarero.dr.Nombre_Abrev1 = ""
                    NuevoCamarero.dr.Nombre_Abrev2 = ""
                    NuevoCamarero.dr.Opc_AnularLinea = False
                    NuevoCamarero.dr.Opc_DtoLinea = False
                    NuevoCamarero.dr.Opc_Cobros = False
                    NuevoCamarero.dr.Opc_OtrasOpciones = False
                    NuevoCamarero.dr.Opc_TicketsFactura = False
                    NuevoCamarero.dr.Opc_TraspasoMesas = False
                    NuevoCamarero.dr.Opc_BorrarTicket = False
                    NuevoCamarero.dr.Opc_Invitacion = False
                    NuevoCamarero.dr.Opc_Dto = False
                    NuevoCamarero.dr.Opc_Propina = False
                    NuevoCamarero.dr.Opc_Cajon = False
                    NuevoCamarero.dr.Opc_TransferenciaPago = False
                    NuevoCamarero.dr.Opc_RepetirTicket = False
                    NuevoCamarero.dr.Opc_Caja = False
                    NuevoCamarero.dr.Opc_Personal = False
                    NuevoCamarero.dr.Opc_AbonoTicket = False
                    NuevoCamarero.dr.Opc_Utilidades = False
                    NuevoCamarero.dr.Opc_Precio = False
                    NuevoCamarero.dr.Opc_Comprobante = False
                    NuevoCamarero.dr.Opc_DividirFactura = False
                    NuevoCamarero.dr.Opc_Regalo = False
                    NuevoCamarero.dr.Opc_SepararFacturas = False
                    NuevoCamarero.dr.Supervisor = True
                    NuevoCamarero.dr.Opc_AbonoPorLinea = False
                    NuevoCamarero.dr.Opc_AnularLineaCocina = False
                    NuevoCamarero.dr.Opc_VariarUniEnviadasCocina = False
                    NuevoCamarero.dr.Opc_ModificarPrecio = False
                    NuevoCamarero.dr.Opc_ConsultaSaldo = False
                    NuevoCamarero.dr.Opc_CargaTarjeta = False
                    NuevoCamarero.dr.Opc_Encargos = False
                    NuevoCamarero.dr.Codigo_Postal = ""
                    NuevoCamarero.dr.Tel_Movil = ""
                    NuevoCamarero.dr.E_Mail = ""
                    NuevoCamarero.dr.Opc_Recargo = False
                    NuevoCamarero.dr.Opc_Reservas = False
                    NuevoCamarero.dr.Opc_VerBorrarCaja = False
                    NuevoCamarero.dr.Opc_Informes = False
                    NuevoCamarero.dr.Opc_ConsultaDocumentos = False
                    NuevoCamarero.dr.Opc_ApuntesCaja = False
                    NuevoCamarero.dr.Opc_Cierres = False
                    NuevoCamarero.dr.Opc_Arqueo = False
                    NuevoCamarero.dr.Opc_ImpArqueoCiego = False
                    NuevoCamarero.dr.Opc_ImpArqueoGeneral = False
                    NuevoCamarero.dr.Opc_ImpArqueoSimple = False
                    NuevoCamarero.dr.Opc_ImpArqueoUnaSolaVez = False
                    NuevoCamarero.dr.Opc_CerrarTurno = False
                    NuevoCamarero.dr.Opc_CerrarDia = False
                    NuevoCamarero.dr.Opc_ConfInformesAut = False
                    NuevoCamarero.dr.Opc_LiquidacionCamareros = False
                    NuevoCamarero.dr.Opc_ConceptosCaja = False
                    NuevoCamarero.dr.Opc_EnvioSMS = False
                    NuevoCamarero.dr.Opc_Deposito = False
                    NuevoCamarero.dr.Opc_CajonEnCaja = False
                    NuevoCamarero.dr.Opc_AnularApunte = False
                    NuevoCamarero.dr.Opc_NoBorrar_SiComprobante = False
                    NuevoCamarero.dr.Opc_AnularLineaComandaAparcada = False
                    NuevoCamarero.dr.Opc_VariarUniComprobante = False
                    NuevoCamarero.dr.Opc_Fra_Rectificativas = False
                    NuevoCamarero.dr.Empleado_Vendedor = True
                    NuevoCamarero.dr.Supervisor_CP = False
                    NuevoCamarero.dr.Observaciones = ""
                    '
                    NuevoCamarero.dr.Handy_Modif_Precio = False
                    NuevoCamarero.dr.Handy_Unidades_Negativas = False
                    NuevoCamarero.dr.Handy_Anular_Linea_Envio_Cocina = False
                    NuevoCamarero.dr.Handy_VariarUniEnviadasCocina = False
                    NuevoCamarero.dr.Handy_Anular_Linea = False
                    NuevoCamarero.dr.Handy_Traspaso_Mesas = False
                    NuevoCamarero.dr.Handy_Invitacion = False
                    NuevoCamarero.dr.Handy_Anular_Linea_Comprobante = False
                    NuevoCamarero.dr.Handy_AnularLineaComandaAparcada = False
                    NuevoCamarero.dr.Handy_VariarUniComprobante = False
                    NuevoCamarero.dr.Handy_Emitir_Ticket = False
                    NuevoCamarero.dr.Handy_Emitir_Comprobante = False
                    '
                    NuevoCamarero.dr.Acceso_Informes = True
                    NuevoCamarero.dr.RestriccCambioFechaInf = False
                    NuevoCamarero.dr.Opc_Cierres_Centralizados = False
                    NuevoCamarero.dr.Opc_InformesAutomaticos = False
                    NuevoCamarero.dr.Opc_Planning = False
                    NuevoCamarero.dr.Opc_Rtf_FichasTecnicas = False
                    NuevoCamarero.dr.Handy_P1_P5 = False
                    NuevoCamarero.dr.Handy_SepararComanda = False
                    NuevoCamarero.dr.Opc_UtilidadExterna = False
                    '
                    NuevoCamarero.dr.Opc_ModifArqueoUnaVez = False
                    NuevoCamarero.dr.Opc_DesconexionHandys = False
                    NuevoCamarero.dr.Opc_VariarPrecioComprobante = False
                    NuevoCamarero.dr.Handy_VariarPrecioComprobante = False
                    '
                    NuevoCamarero.dr.Impresora_Cajon = 0
                    NuevoCamarero.dr.Permiso_Para_Modificar_CP = False
                    NuevoCamarero.dr.Opc_BorradorConsumiciones = False
                    NuevoCamarero.dr.Opc_BorradorGuardarropa = False
                    '
                    NuevoCamarero.dr.Handy_Anular_SubLineaComandaAparcada = False
                    NuevoCamarero.dr.Handy_Anular_SubLineaEmisionComprobante = False
                    NuevoCamarero.dr.Handy_Anular_SubLineaEnviadaCocina = False
                    NuevoCamarero.dr.Opc_Anular_SubLineaComandaAparcada = False
                    NuevoCamarero.dr.Opc_Anular_SubLineaEmisionComprobante = False
                    NuevoCamarero.dr.Opc_Anular_SubLineaEnviadaCocina = False
                    NuevoCamarero.dr.Opc_ReabrirTurnos = False
                    NuevoCamarero.dr.Opc_ModificarClientes = False
                    NuevoCamarero.dr.Opc_EstadisticaVentas = False
                    '
                    NuevoCamarero.dr.TipoJornada_CP = 1
                    NuevoCamarero.dr.Horas_LunesCP = 0
                    NuevoCamarero.dr.Horas_MartesCP = 0
                    NuevoCamarero.dr.Horas_MiercolesCP = 0
                    NuevoCamarero.dr.Horas_JuevesCP = 0
                    NuevoCamarero.dr.Horas_ViernesCP = 0
                    NuevoCamarero.dr.Horas_SabadoCP = 0
                    NuevoCamarero.dr.Horas_DomingoCP = 0
                    ' The total is 0 to match the daily hours above, which are all 0.
                    NuevoCamarero.dr.TotalHoras = 0
                    '-----------------------------------------
                    NuevoCamarero.dr.HorasPactadas_LuneasCP = 0
                    NuevoCamarero.dr.HorasPactadas_MartesCP = 0
                    NuevoCamarero.dr.HorasPactadas_MiercolesCP = 0
                    NuevoCamarero.dr.HorasPactadas_JuevesCP = 0
                    NuevoCamarero.dr.HorasPactadas_ViernesCP = 0
                    NuevoCamarero.dr.HorasPactadas_SabadoCP = 0
                    NuevoCamarero.dr.HorasPactadas_DomingoCP = 0
                    ' The total is 0 to match the agreed daily hours above, which are all 0.
                    NuevoCamarero.dr.TotalHorasParciales = 0

                    '
                    Permisos.EstablecerValor(CType(1, SyncOptionsCKind), False)
                    Permisos.EstablecerValor(CType(2, SyncOptionsCKind), False)
                    Permisos.EstablecerValor(CType(3, SyncOptionsCKind), False)
                    Permisos.EstablecerValor(CType(4, SyncOptionsCKind), False)
                    Permisos.EstablecerValor(CType(5, SyncOptionsCKind), False)
                    Permisos.EstablecerValor(CType(6, SyncOptionsCKind), False)
                    Permisos.EstablecerValor(CType(7, SyncOptionsCKind), False)
                    Permisos.EstablecerValor(CType(8, SyncOptionsCKind), False)
                    Permisos.EstablecerValor(CType(9, SyncOptionsCKind), False)
                    ' The label is read only after all nine kinds are set, so it holds this
                    ' employee's values.
                    NuevoCamarero.dr.NuevosPermisos = Permisos.Label
                    '...........................................................................................
                    NuevoCamarero.dr.PerfilInformes = 0
                    NuevoCamarero.dr.SoloInformesDelPerfil = False
                    NuevoCamarero.dr.SoloAccesoInformesBackOfficeWeb = False
                    NuevoCamarero.dr.Inicio_Cta_IBAN = ""
                    NuevoCamarero.dr.Cuenta_Corriente = ""
                    NuevoCamarero.dr.BIC = ""
                    ' Copies Nombre, so this must stay after Nombre is set from field 3.
                    NuevoCamarero.dr.Nombre_ListadosControlPresencia = NuevoCamarero.dr.Nombre
                    NuevoCamarero.dr.CodigoEmpleado_Timenet = ""
                    NuevoCamarero.dr.Nexus_StaffId = 0
                    NuevoCamarero.dr.Nexus_StaffName = ""
                    NuevoCamarero.dr.Nexus_StaffReviewsURL = ""

                    '---------------------------------

                    'Guardamos el camarero en la base de datos.
                    Do While Not NuevoCamarero.Grabar(False, True, True, True)

                        ' A failed save with no column marked in error cannot be corrected here,
                        ' so the whole import stops and returns the exception text, and employees
                        ' after this one are not processed.
                        If NuevoCamarero.dr.GetColumnsInError.Length = 0 Then
                            Return NuevoCamarero.CadenaExcepcion
                        End If

                        'Recorremos todos los campos con problema detectado para corregirlos
                        For Each dc_error In NuevoCamarero.dr.GetColumnsInError
                            ' Each pass corrects the known columns and the Do loop retries the
                            ' save. Tipo_Empleado and PassWord are the only columns fixed
                            ' automatically.
                            Select Case dc_error.ColumnName
                                Case "Tipo_Empleado"
                                    ' Falls back to the same generic type used when the FATS type
                                    ' cannot be found.
                                    NuevoCamarero.dr.Tipo_Empleado = 99D
                                    WriteLog("Tipo de Empleado inexistente, se asignará tipo genérico (código 99)", 1)

                                Case "PassWord"
                                    ' A rejected password is replaced with 0000, and the next
                                    ' Grabar attempt uses this value.
                                    NuevoCamarero.dr.PassWord = "0000"
                                    WriteLog("Password de Camarero incorrecto, se asignará 0000 por defecto", 1)

                                Case Else
                                    ' Passes 2 instead of the 1 used for corrected values, since
                                    ' this employee is skipped.
                                    WriteLog("Camarero " & CStr(dfatsCamarero.CampoCodigo(1, 0L)) & " no generado." & NuevoCamarero.CadenaExcepcion, 2)
                                    ' Any other column in error cannot be corrected, so this jump
                                    ' leaves both the For and the Do loop and moves on to the next
                                    ' employee without saving this one.
                                    GoTo Final
                            End Select
                        Next
                    Loop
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
