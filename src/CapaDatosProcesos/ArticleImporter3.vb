' Copies rows read from FATS files into employee records, and into client records with their sales
' totals. Each import method loads its source tables through LoadFatsTable and walks the rows
' through a reused DatarowFATS binder. It fills one reused editor object field by field and saves
' it. Progress text and log lines all go through the shared _progressCallback delegate, and
' WriteLog marks errors in that stream. Both methods return an empty string on success and a
' message when a needed table cannot be read or a save fails with no column in error.
' ImportClients first makes sure zone 99 and street 99 exist, because every client it saves points
' at street 99.
Imports CapaUtil
Imports Traducs

Partial Public Class ArticleImporter3

    '------------------------------------------------------------------------------------------
    Public Event Progress As ProgressHandler
    '------------------------------------------------------------------------------------------
    Dim _fatsBase As CapaUtil.clsFatsBase
    Private WithEvents SqlTools As CapaUtil.zClsHerramientasSQL
    Dim Fecha_Operacion As Date
    Dim Numero_Operacion As String
    Dim oListaDesgloseIvas As List(Of Decimal)
    Dim ClsEncripta_PassWord_Factory As CapaUtil.zClsEncriptacion
    Dim Impuestos_Incluidos_En_Precios As String
    ''' <summary>
    ''' Receives every progress message and log line. Each use goes through ?.Invoke, so when it is
    ''' Nothing the import still runs but reports nothing.
    ''' </summary>
    Dim _progressCallback As ProgressHandler

    ''' <summary>
    ''' Reads a whole FATS file in key order into a table with columns C1 to C(pNumCampos).
    ''' Nothing when the file cannot be opened.
    ''' </summary>
    Private Function LoadFatsTable(ByVal pTabla As Integer, ByVal pClave As Integer, ByVal pNumCampos As Integer) As DataTable
        ' Passes this instance's _fatsBase to the shared ArticleImporter.LeerTablaFats. The
        ' callers check for Nothing and turn it into a translated error return or, for the
        ' optional profile table, a fallback.
        Return ArticleImporter.LeerTablaFats(_fatsBase, pTabla, pClave, pNumCampos)
    End Function

    ''' <summary>
    ''' Writes a line of the import log through the progress callback. Level 2 marks an error.
    ''' </summary>
    Private Sub WriteLog(ByVal pTexto As String, ByVal pNivel As Integer)
        ' Level 2 or higher gets a "*** " prefix so errors stand out among the progress text. For
        ' example, WriteLog("Camarero 7 no generado.", 2) sends "*** Camarero 7 no generado.",
        ' while level 1 sends the text unchanged.
        _progressCallback?.Invoke(If(pNivel >= 2, "*** ", "") & pTexto)
    End Sub
    '---------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------
    Public Function ImportEmployees() As String

        ' The method returns "" once all rows are handled. It returns translated text 8270 when
        ' the employee table cannot be read. When a save fails without reporting any column in
        ' error, it returns the editor's CadenaExcepcion and stops at that row.
        Dim oDtHaRmCab As New DataTable  ' Empleados
        Dim oDtHaRmPerfilesGastro As New DataTable  ' Perfiles gastronomicos
        Dim oDrRowHaRmCab As DataRow
        Dim oDrPG As DataRow
        Dim oDcFields As New DatarowFATS

        ' A single editor serves all rows. Nuevo is called with each row's code before any of that
        ' row's fields are set.
        Dim ocCamarero As New EmployeeMaintenance(False, False)

        Dim Campo_Ruta_Imagenes_Partial As String
        Dim Imagen_Partial_Temp As String
        Dim default_Perfiles As Boolean = False
        Dim aCodigosEmpleados As New List(Of Long)
        ' The same option set is reused for every employee. The same nine options are set to False
        ' each time before its Label is copied into NuevosPermisos.
        Dim ocPerfilEmpleado As New SyncOptionsC

        _progressCallback?.Invoke(Traducs.Traducs.Traduc(8269))

        ' Employee rows come from table 70 with 51 fields and profile rows from table 201 with 16
        ' fields, both read by key 1.
        oDtHaRmCab = LoadFatsTable(70, 1, 51)
        oDtHaRmPerfilesGastro = LoadFatsTable(201, 1, 16)

        ' Without the employee table nothing can be imported, so the method ends with the
        ' translated message. A missing profile table is tolerated below instead.
        If oDtHaRmCab Is Nothing Then
            ImportEmployees = Traducs.Traducs.Traduc(8270)
            Exit Function
        End If

        '==================================================================================================================================================================================================
        '  EMPLEADOS Y PERFILES DE EMPLEADOS
        '      PERFILES DE EMPLEADOS  PK: C1, tipo de empleado en C16
        '==================================================================================================================================================================================================

        If oDtHaRmPerfilesGastro Is Nothing Then
            ' With no profile table, every employee gets type 99 rather than the import failing.
            ' The line is logged at level 1, so it carries no error prefix.
            WriteLog("Error al leer Tabla de Empleados, se asignará tipo genérico (código 99) a todos los empleados ", 1)
            default_Perfiles = True
        End If

        ' Image paths keep only the source file name, appended to this prefix.
        Campo_Ruta_Imagenes_Partial = "@\Plus\"
        WriteLog("--- EMPLEADOS ---", 1)

        ' Rows whose code was already seen are skipped without a log entry.
        For Each oDrRowHaRmCab In oDtHaRmCab.Select
            ' Enlazar points the reused binder at the current row, so the Campo reads below come
            ' from this row.
            oDcFields.Enlazar(oDrRowHaRmCab)
            '
            _progressCallback?.Invoke("Importando Camarero " & oDcFields.CampoCodigo(1) & "...")
            '
            If Not ArticleImporter.Lista_empleados_Contiene(aCodigosEmpleados, oDcFields.CampoCodigo(1)) Then
                '
                ocCamarero.Nuevo(oDcFields.CampoCodigo(1))
                '
                ocCamarero.EmployeeRow.Nombre = oDcFields.CampoString(3)
                ocCamarero.EmployeeRow.Direccion = oDcFields.CampoString(6)
                ocCamarero.EmployeeRow.Poblacion = oDcFields.CampoString(7)
                ocCamarero.EmployeeRow.Nif = oDcFields.CampoString(8)
                ocCamarero.EmployeeRow.Tel_Fijo = oDcFields.CampoString(9)
                ' The commission type is read as a decimal from field 4. Address, town, NIF and
                ' phone are copied as strings from fields 6 to 9.
                ocCamarero.EmployeeRow.Tipo_Comision = oDcFields.CampoDecimal(4)

                If default_Perfiles Then
                    ocCamarero.EmployeeRow.Tipo_Empleado = 99
                Else
                    ' Type 99 is preset so that an employee whose profile code (field 13) matches
                    ' no C1 in the profile table still gets the generic type. When several rows
                    ' match, the C16 of the last one wins. For example, field 13 "3" with one
                    ' profile row C1='3', C16=5 gives type 5.
                    ocCamarero.EmployeeRow.Tipo_Empleado = 99
                    For Each oDrPG In oDtHaRmPerfilesGastro.Select(String.Concat("C1='", oDcFields.CampoString(13), "'"))
                        ocCamarero.EmployeeRow.Tipo_Empleado = CDec(oDrPG("C16"))
                    Next

                End If

                ocCamarero.EmployeeRow.PassWord = oDcFields.CampoString(11)
                ' Field 12 drives both the password switch and the presence password switch.
                ocCamarero.EmployeeRow.Activar_PassWord = oDcFields.CampoLogico(12)
                ocCamarero.EmployeeRow.Activar_passWord_Presencia = oDcFields.CampoLogico(12)
                ocCamarero.EmployeeRow.Con_Presencia = oDcFields.CampoLogico(14)
                ocCamarero.EmployeeRow.Zurdo = oDcFields.CampoLogico(15)
                ocCamarero.EmployeeRow.Codigo_Pulsera = oDcFields.CampoString(16)

                Try

                    ' GetName keeps only the last path segment. So "C:\img\ana.jpg" becomes
                    ' "ana.jpg" and then "@\Plus\ana.jpg". An empty field stays empty. Any
                    ' exception while parsing the path leaves the image path empty instead of
                    ' stopping the import.
                    Imagen_Partial_Temp = My.Computer.FileSystem.GetName(oDcFields.CampoString(17))

                    If Imagen_Partial_Temp <> "" Then
                        Imagen_Partial_Temp = String.Concat(Campo_Ruta_Imagenes_Partial, Imagen_Partial_Temp)
                    End If
                Catch ex As Exception
                    Imagen_Partial_Temp = ""
                End Try

                ocCamarero.EmployeeRow.Ruta_Grafico = Imagen_Partial_Temp
                '
                ocCamarero.EmployeeRow.Nombre_Abrev1 = oDcFields.CampoString(18)
                ocCamarero.EmployeeRow.Nombre_Abrev2 = oDcFields.CampoString(19)
                '
                ocCamarero.EmployeeRow.Opc_AnularLinea = oDcFields.CampoLogico(21)
                ocCamarero.EmployeeRow.Opc_DtoLinea = oDcFields.CampoLogico(22)
                ocCamarero.EmployeeRow.Opc_Cobros = oDcFields.CampoLogico(23)
                ocCamarero.EmployeeRow.Opc_OtrasOpciones = oDcFields.CampoLogico(24)
                ocCamarero.EmployeeRow.Opc_TicketsFactura = oDcFields.CampoLogico(25)
                ocCamarero.EmployeeRow.Opc_TraspasoMesas = oDcFields.CampoLogico(26)
                ocCamarero.EmployeeRow.Opc_BorrarTicket = oDcFields.CampoLogico(27)
                ocCamarero.EmployeeRow.Opc_Invitacion = oDcFields.CampoLogico(28)
                ocCamarero.EmployeeRow.Opc_Dto = oDcFields.CampoLogico(29)
                ocCamarero.EmployeeRow.Opc_Propina = oDcFields.CampoLogico(30)
                ocCamarero.EmployeeRow.Opc_Cajon = oDcFields.CampoLogico(31)
                ocCamarero.EmployeeRow.Opc_TransferenciaPago = oDcFields.CampoLogico(32)
                ocCamarero.EmployeeRow.Opc_RepetirTicket = oDcFields.CampoLogico(33)
                ocCamarero.EmployeeRow.Opc_Caja = oDcFields.CampoLogico(34)
                ocCamarero.EmployeeRow.Opc_Personal = oDcFields.CampoLogico(35)
                ocCamarero.EmployeeRow.Opc_AbonoTicket = oDcFields.CampoLogico(36)
                ocCamarero.EmployeeRow.Opc_Utilidades = oDcFields.CampoLogico(37)
                ocCamarero.EmployeeRow.Opc_Precio = oDcFields.CampoLogico(38)
                ocCamarero.EmployeeRow.Opc_Comprobante = oDcFields.CampoLogico(39)
                ocCamarero.EmployeeRow.Opc_DividirFactura = oDcFields.CampoLogico(40)
                ocCamarero.EmployeeRow.Opc_Regalo = oDcFields.CampoLogico(42)
                ocCamarero.EmployeeRow.Opc_SepararFacturas = oDcFields.CampoLogico(43)
                '
                Select Case oDcFields.CampoDecimal(20)
                    Case 1
                        ocCamarero.EmployeeRow.Supervisor = True
                    Case 2
                        ocCamarero.EmployeeRow.Supervisor = False
                    Case 3
                        ocCamarero.EmployeeRow.Supervisor = True
                End Select
                '
                ocCamarero.EmployeeRow.Opc_AbonoPorLinea = oDcFields.CampoLogico(48)
                ocCamarero.EmployeeRow.Opc_AnularLineaCocina = oDcFields.CampoLogico(50)
                ocCamarero.EmployeeRow.Opc_ModificarPrecio = oDcFields.CampoLogico(51)
                ocCamarero.EmployeeRow.Opc_ConsultaSaldo = oDcFields.CampoLogico(47)
                ocCamarero.EmployeeRow.Opc_CargaTarjeta = oDcFields.CampoLogico(46)
                ocCamarero.EmployeeRow.Opc_Encargos = oDcFields.CampoLogico(45)
                ' From here on no source field is read. Contact data, bank data and the presence
                ' schedule get fixed values. Nearly all other permissions are set False, while
                ' Empleado_Vendedor and Acceso_Informes are set True.
                ocCamarero.EmployeeRow.Codigo_Postal = ""
                '
                ocCamarero.EmployeeRow.Tel_Movil = ""
                ocCamarero.EmployeeRow.E_Mail = ""
                ocCamarero.EmployeeRow.Opc_Recargo = False
                ocCamarero.EmployeeRow.Opc_Reservas = False
                ocCamarero.EmployeeRow.Opc_VerBorrarCaja = False
                ocCamarero.EmployeeRow.Opc_Informes = False
                ocCamarero.EmployeeRow.Opc_ConsultaDocumentos = False
                ocCamarero.EmployeeRow.Opc_ApuntesCaja = False
                ocCamarero.EmployeeRow.Opc_Cierres = False
                ocCamarero.EmployeeRow.Opc_Arqueo = False
                ocCamarero.EmployeeRow.Opc_ImpArqueoCiego = False
                ocCamarero.EmployeeRow.Opc_ImpArqueoGeneral = False
                ocCamarero.EmployeeRow.Opc_ImpArqueoSimple = False
                ocCamarero.EmployeeRow.Opc_ImpArqueoUnaSolaVez = False
                ocCamarero.EmployeeRow.Opc_CerrarTurno = False
                ocCamarero.EmployeeRow.Opc_CerrarDia = False
                ocCamarero.EmployeeRow.Opc_ConfInformesAut = False
                ocCamarero.EmployeeRow.Opc_LiquidacionCamareros = False
                ocCamarero.EmployeeRow.Opc_ConceptosCaja = False
                ocCamarero.EmployeeRow.Opc_EnvioSMS = False
                ocCamarero.EmployeeRow.Opc_Deposito = False
                ocCamarero.EmployeeRow.Opc_CajonEnCaja = False
                ocCamarero.EmployeeRow.Opc_AnularApunte = False
                ocCamarero.EmployeeRow.Opc_NoBorrar_SiComprobante = False
                ocCamarero.EmployeeRow.Opc_AnularLineaComandaAparcada = False
                ocCamarero.EmployeeRow.Opc_VariarUniComprobante = False
                ocCamarero.EmployeeRow.Opc_Fra_Rectificativas = False
                ocCamarero.EmployeeRow.Empleado_Vendedor = True
                ocCamarero.EmployeeRow.Supervisor_CP = False
                ocCamarero.EmployeeRow.Observaciones = ""
                ocCamarero.EmployeeRow.Handy_Modif_Precio = False
                ocCamarero.EmployeeRow.Handy_Unidades_Negativas = False
                ocCamarero.EmployeeRow.Handy_Anular_Linea_Envio_Cocina = False
                ocCamarero.EmployeeRow.Handy_VariarUniEnviadasCocina = False
                ocCamarero.EmployeeRow.Handy_Anular_Linea = False
                ocCamarero.EmployeeRow.Handy_Traspaso_Mesas = False
                ocCamarero.EmployeeRow.Handy_Invitacion = False
                ocCamarero.EmployeeRow.Handy_Anular_Linea_Comprobante = False
                ocCamarero.EmployeeRow.Handy_AnularLineaComandaAparcada = False
                ocCamarero.EmployeeRow.Handy_VariarUniComprobante = False
                ocCamarero.EmployeeRow.Handy_Emitir_Ticket = False
                ocCamarero.EmployeeRow.Handy_Emitir_Comprobante = False
                ocCamarero.EmployeeRow.Acceso_Informes = True
                ocCamarero.EmployeeRow.RestriccCambioFechaInf = False
                ocCamarero.EmployeeRow.Opc_Cierres_Centralizados = False
                ocCamarero.EmployeeRow.Opc_InformesAutomaticos = False
                ocCamarero.EmployeeRow.Opc_Planning = False
                ocCamarero.EmployeeRow.Opc_Rtf_FichasTecnicas = False
                ocCamarero.EmployeeRow.Handy_P1_P5 = False
                ocCamarero.EmployeeRow.Handy_SepararComanda = False
                ocCamarero.EmployeeRow.Opc_UtilidadExterna = False
                ocCamarero.EmployeeRow.Opc_ModifArqueoUnaVez = False
                ocCamarero.EmployeeRow.Opc_Arreglos = False
                ocCamarero.EmployeeRow.Opc_ReservasTyC = False
                ocCamarero.EmployeeRow.Opc_ChequeRegalo = False
                ocCamarero.EmployeeRow.Opc_UtilidadesCajonAut = False
                ocCamarero.EmployeeRow.Opc_ResumenSaldos = False
                ocCamarero.EmployeeRow.Opc_DesconexionHandys = False
                ocCamarero.EmployeeRow.Opc_VariarUniEnviadasCocina = False
                ocCamarero.EmployeeRow.Opc_VariarPrecioComprobante = False
                ocCamarero.EmployeeRow.Handy_VariarPrecioComprobante = False
                ocCamarero.EmployeeRow.Impresora_Cajon = 0
                ocCamarero.EmployeeRow.Opc_BorradorGuardarropa = False
                ocCamarero.EmployeeRow.Opc_BorradorConsumiciones = False
                ocCamarero.EmployeeRow.Permiso_Para_Modificar_CP = False
                ocCamarero.EmployeeRow.Handy_Anular_SubLineaComandaAparcada = False
                ocCamarero.EmployeeRow.Handy_Anular_SubLineaEmisionComprobante = False
                ocCamarero.EmployeeRow.Handy_Anular_SubLineaEnviadaCocina = False
                ocCamarero.EmployeeRow.Opc_Anular_SubLineaComandaAparcada = False
                ocCamarero.EmployeeRow.Opc_Anular_SubLineaEmisionComprobante = False
                ocCamarero.EmployeeRow.Opc_Anular_SubLineaEnviadaCocina = False
                ocCamarero.EmployeeRow.Opc_ReabrirTurnos = False
                ocCamarero.EmployeeRow.Opc_ModificarClientes = False
                ocCamarero.EmployeeRow.Opc_EstadisticaVentas = False
                ' The working-day type is set to 1. Every daily and agreed hour count is zero, and
                ' so are both totals, so the totals match their parts.
                ocCamarero.EmployeeRow.TipoJornada_CP = 1
                ocCamarero.EmployeeRow.Horas_LunesCP = 0
                ocCamarero.EmployeeRow.Horas_MartesCP = 0
                ocCamarero.EmployeeRow.Horas_MiercolesCP = 0
                ocCamarero.EmployeeRow.Horas_JuevesCP = 0
                ocCamarero.EmployeeRow.Horas_ViernesCP = 0
                ocCamarero.EmployeeRow.Horas_SabadoCP = 0
                ocCamarero.EmployeeRow.Horas_DomingoCP = 0
                ocCamarero.EmployeeRow.TotalHoras = 0
                ocCamarero.EmployeeRow.HorasPactadas_LuneasCP = 0
                ocCamarero.EmployeeRow.HorasPactadas_MartesCP = 0
                ocCamarero.EmployeeRow.HorasPactadas_MiercolesCP = 0
                ocCamarero.EmployeeRow.HorasPactadas_JuevesCP = 0
                ocCamarero.EmployeeRow.HorasPactadas_ViernesCP = 0
                ocCamarero.EmployeeRow.HorasPactadas_SabadoCP = 0
                ocCamarero.EmployeeRow.HorasPactadas_DomingoCP = 0
                ocCamarero.EmployeeRow.TotalHorasParciales = 0


                ' The option set is cleared one option at a time. Its Label, not the options
                ' themselves, is what the employee row stores.
                ocPerfilEmpleado.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_a_PLUS_Camareros, False)
                ocPerfilEmpleado.SetOption(SyncOptionsC.SyncOptionsCKind.Visión_limitada_del_personal, False)
                ocPerfilEmpleado.SetOption(SyncOptionsC.SyncOptionsCKind.Uso_del_Cajón_podemos_lanzarlo_y_abrirlo_con_llave, False)
                ocPerfilEmpleado.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_controlado_a_los_informes_anular_lineas, False)
                ocPerfilEmpleado.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_controlado_a_las_utilidades, False)
                ocPerfilEmpleado.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_a_Recepcion_y_Almacen, False)
                ocPerfilEmpleado.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_al_modulo_Cliente_VIP, False)
                ocPerfilEmpleado.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_controlado_a_las_Reservas_Mesas, False)
                ocPerfilEmpleado.SetOption(SyncOptionsC.SyncOptionsCKind.Acceso_al_Mantenimiento_de_Clientes, False)

                ocCamarero.EmployeeRow.NuevosPermisos = ocPerfilEmpleado.Label

                ocCamarero.EmployeeRow.PerfilInformes = 0
                ocCamarero.EmployeeRow.SoloInformesDelPerfil = False
                ocCamarero.EmployeeRow.SoloAccesoInformesBackOfficeWeb = False

                ocCamarero.EmployeeRow.Inicio_Cta_IBAN = ""
                ocCamarero.EmployeeRow.Cuenta_Corriente = ""
                ocCamarero.EmployeeRow.BIC = ""

                ' Copies the name already taken from field 3, so presence listings show the same
                ' name.
                ocCamarero.EmployeeRow.Nombre_ListadosControlPresencia = ocCamarero.EmployeeRow.Nombre

                ocCamarero.EmployeeRow.CodigoEmpleado_Timenet = ""

                ocCamarero.EmployeeRow.Nexus_StaffId = 0
                ocCamarero.EmployeeRow.Nexus_StaffName = ""
                ocCamarero.EmployeeRow.Nexus_StaffReviewsURL = ""

                ' Each failed save is retried after patching known bad columns. An employee type
                ' is replaced by 99 and a password by "0000". Any other bad column, or one still
                ' rejected after its patch, skips the employee.
                Dim ColumnasSustituidas As New List(Of String)
                ' Grabar returns False on failure. Each pass either patches and retries, skips
                ' this employee through GoTo, or ends the whole import.
                While Not ocCamarero.Grabar()

                    Dim Columnas_Mal() As System.Data.DataColumn

                    Columnas_Mal = ocCamarero.EmployeeRow.GetColumnsInError()

                    ' A failed save with no column in error gives nothing to patch. The method
                    ' returns CadenaExcepcion, and no later employee is imported.
                    If Columnas_Mal.Length <= 0 Then
                        ImportEmployees = ocCamarero.CadenaExcepcion
                        Exit Function
                    End If

                    ' Trace: the first save rejects Tipo_Empleado, so it is set to 99, its name is
                    ' recorded, and the save is retried. If the second save rejects Tipo_Empleado
                    ' again, the recorded name sends it to Case Else and the employee is skipped.
                    ' If PassWord and an unknown column fail together, whichever the loop meets
                    ' first is handled before the jump.
                    For Each Columna As System.Data.DataColumn In Columnas_Mal

                        ' A column still rejected after its patch is handled as one without a
                        ' known patch.
                        Dim ColumnaError As String = If(ColumnasSustituidas.Contains(Columna.ColumnName), "", Columna.ColumnName)
                        ' Every failing column name is recorded, including ones with no patch;
                        ' those go to Case Else anyway.
                        ColumnasSustituidas.Add(Columna.ColumnName)
                        Select Case ColumnaError

                            Case "Tipo_Empleado"
                                ocCamarero.EmployeeRow.Tipo_Empleado = 99
                                WriteLog("Tipo de Empleado inexistente, se asignará tipo genérico (código 99)", 1)
                            Case "PassWord"
                                ' The password replacement is logged at level 1, as a warning
                                ' without the error prefix.
                                ocCamarero.EmployeeRow.PassWord = "0000"
                                WriteLog("Password de Camarero incorrecto, se asignará 0000 por defecto", 1)
                            Case Else
                                ' GoTo jumps out of both the For and the While to the label before
                                ' Next, dropping this employee. The next row then begins with its
                                ' own Nuevo call.
                                WriteLog("Camarero " & oDcFields.CampoCodigo(1) & " no generado." & ocCamarero.CadenaExcepcion, 2)
                                GoTo Siguiente
                        End Select
                    Next Columna
                End While
                '
            End If
            '
Siguiente:
            '
        Next oDrRowHaRmCab

        ' Reached only after every row was either saved or skipped.
        ImportEmployees = ""

    End Function

    Public Function ImportClients() As String

        ' The method returns "" on success. If zone or street 99 cannot be created, it returns
        ' that save's exception. If either client table cannot be read, it returns translated text
        ' 11934. If a client's save fails without any column in error, it returns that client's
        ' CadenaExcepcion.
        Dim oDtClientesSDOGastro As New DataTable  ' Clientes
        Dim oDtlClientesSDOGastro As New DataTable  ' Lineas de clientes

        _progressCallback?.Invoke(Traducs.Traducs.Traduc(11927))

        '==================================================================================================================================================================================================
        '  Creaciones previas a CLIENTES: zona y calle por defecto (código 99).
        '==================================================================================================================================================================================================

        Dim ocClienteSDOGastro_Previo_A_Grabar As New ZoneRecord

        ' Zone 99 is created only when Leer(99) finds none, so a repeated import reuses the
        ' existing zone. Its offer settings are type 1, price type 1 and discount 0.
        If Not ocClienteSDOGastro_Previo_A_Grabar.Leer(99) Then
            ocClienteSDOGastro_Previo_A_Grabar.Nuevo(99)
            ocClienteSDOGastro_Previo_A_Grabar.Cabecera.Descripcion = Traducs.Traducs.Traduc(11928)

            ocClienteSDOGastro_Previo_A_Grabar.Cabecera.Tipo_Oferta = 1
            ocClienteSDOGastro_Previo_A_Grabar.Cabecera.Tipo_Precio_Oferta = 1
            ocClienteSDOGastro_Previo_A_Grabar.Cabecera.Dto_Oferta = 0
            If Not ocClienteSDOGastro_Previo_A_Grabar.Grabar() Then
                ImportClients = ocClienteSDOGastro_Previo_A_Grabar.CadenaExcepcion
                Exit Function
            End If
        End If

        Dim ocCalleZona_Previo_A_Grabar As New StreetRecord

        _progressCallback?.Invoke(Traducs.Traducs.Traduc(11929))
        ' Street 99 is created only when missing. It belongs to zone 99 through Codigo_Zona and
        ' covers even numbers 0 to 100 and odd numbers 1 to 99, with postal code "00000". It
        ' exists before any client is saved, and every client below stores 99 as both Codigo_Calle
        ' and Codigo_Calle_Envio.
        If Not ocCalleZona_Previo_A_Grabar.Leer(99) Then
            ocCalleZona_Previo_A_Grabar.Nuevo(99)
            ocCalleZona_Previo_A_Grabar.Cabecera.Codigo_Zona = 99
            ocCalleZona_Previo_A_Grabar.Cabecera.Nombre_Calle = Traducs.Traducs.Traduc(11930)
            ocCalleZona_Previo_A_Grabar.Cabecera.Num_Inicial_Par = "0"
            ocCalleZona_Previo_A_Grabar.Cabecera.Num_Final_Par = "100"
            ocCalleZona_Previo_A_Grabar.Cabecera.Num_Inicial_Impar = "1"
            ocCalleZona_Previo_A_Grabar.Cabecera.Num_Final_Impar = "99"
            ocCalleZona_Previo_A_Grabar.Cabecera.Codigo_Postal = "00000"
            ocCalleZona_Previo_A_Grabar.Cabecera.Poblacion = Traducs.Traducs.Traduc(11932)

            ocCalleZona_Previo_A_Grabar.Cabecera.Tipo_Oferta = 1
            ocCalleZona_Previo_A_Grabar.Cabecera.Tipo_Precio_Oferta = 1
            ocCalleZona_Previo_A_Grabar.Cabecera.Dto_Oferta = 0
            If Not ocCalleZona_Previo_A_Grabar.Grabar() Then
                ImportClients = ocCalleZona_Previo_A_Grabar.CadenaExcepcion
                Exit Function
            End If
        End If


        '==================================================================================================================================================================================================
        '  CLIENTES SDO
        '      CLIENTES             PK: Codigo
        '      L_CLIENTES           PK: Codigo, Linea
        '==================================================================================================================================================================================================

        _progressCallback?.Invoke(Traducs.Traducs.Traduc(11933))
        ' The line table (81, 10 fields) is loaded before the clients so that each client can pick
        ' its lines by code.
        oDtlClientesSDOGastro = LoadFatsTable(81, 1, 10)

        If oDtlClientesSDOGastro Is Nothing Then
            ImportClients = Traducs.Traducs.Traduc(11934)
            Exit Function
        End If

        Dim oDrPlus_GP_ClienteSDO_Gastro As DataRow
        Dim oDrlPlus_GP_ClienteSDO_Gastro As DataRow
        Dim oDcPlus_lGP_ClienteSDO_Gastro As New DatarowFATS

        ' This added Long column gives the lines a numeric client key that the per-client filter
        ' matches. The loop fills it from the two-argument CampoString of field 1. The DataTable
        ' converts that text to Long on assignment, so non-numeric text raises an exception that
        ' this method does not catch.
        oDtlClientesSDOGastro.Columns.Add("Codigo", GetType(Long))

        For Each oDrlPlus_GP_ClienteSDO_Gastro In oDtlClientesSDOGastro.Select()
            oDcPlus_lGP_ClienteSDO_Gastro.Enlazar(oDrlPlus_GP_ClienteSDO_Gastro)
            oDrlPlus_GP_ClienteSDO_Gastro.Item("Codigo") = oDcPlus_lGP_ClienteSDO_Gastro.CampoString(1, 6)
        Next oDrlPlus_GP_ClienteSDO_Gastro


        '
        _progressCallback?.Invoke(Traducs.Traducs.Traduc(11935))
        ' Client headers come from table 56 with 86 fields. A missing header table returns the
        ' same message as a missing line table.
        oDtClientesSDOGastro = LoadFatsTable(56, 1, 86)

        If oDtClientesSDOGastro Is Nothing Then
            ImportClients = Traducs.Traducs.Traduc(11934)
            Exit Function
        End If

        WriteLog("--- CLIENTES SDO---", 1)
        ' A single editor serves all clients. Nuevo is called with each client's code before that
        ' row's fields are set.
        Dim ocClienteSDO As New ClientEditor
        Dim oDcPlus_GP_ClienteSDO_Gastro As New DatarowFATS
        For Each oDrPlus_GP_ClienteSDO_Gastro In oDtClientesSDOGastro.Select
            oDcPlus_GP_ClienteSDO_Gastro.Enlazar(oDrPlus_GP_ClienteSDO_Gastro)
            '
            _progressCallback?.Invoke("Importando Cliente " & oDcPlus_GP_ClienteSDO_Gastro.CampoCodigo(1) & "...")
            '
            ocClienteSDO.Nuevo(oDcPlus_GP_ClienteSDO_Gastro.CampoCodigo(1))

            ocClienteSDO.Registro.Nombre = oDcPlus_GP_ClienteSDO_Gastro.CampoString(2)
            ocClienteSDO.Registro.Nombre_Fiscal_Largo = ""
            ' Both billing and shipping addresses point at street 99. House numbers are fixed to
            ' "0", and the source address text goes into the Direccion fields.
            ocClienteSDO.Registro.Codigo_Calle = 99
            ocClienteSDO.Registro.Direccion = oDcPlus_GP_ClienteSDO_Gastro.CampoString(3) 'Dirección

            ocClienteSDO.Registro.Numero = "0"

            ocClienteSDO.Registro.Codigo_Postal = oDcPlus_GP_ClienteSDO_Gastro.CampoString(5)
            ocClienteSDO.Registro.Poblacion = oDcPlus_GP_ClienteSDO_Gastro.CampoString(4)

            ocClienteSDO.Registro.Tel_Fijo = oDcPlus_GP_ClienteSDO_Gastro.CampoString(7) 'Teléfono
            ocClienteSDO.Registro.Tel_Movil = oDcPlus_GP_ClienteSDO_Gastro.CampoString(8) 'Móvil
            ocClienteSDO.Registro.Nif = oDcPlus_GP_ClienteSDO_Gastro.CampoString(9)  'NIF

            ocClienteSDO.Registro.Notas = oDcPlus_GP_ClienteSDO_Gastro.CampoString(14)

            ocClienteSDO.Registro.Codigo_Calle_Envio = 99

            ocClienteSDO.Registro.Direccion_Envio = oDcPlus_GP_ClienteSDO_Gastro.CampoString(12)

            ocClienteSDO.Registro.Numero_Envio = "0"

            ' The shipping postal code and town repeat fields 5 and 4 of the billing address, and
            ' both shipping phones come from field 13.
            ocClienteSDO.Registro.Codigo_Postal_Envio = oDcPlus_GP_ClienteSDO_Gastro.CampoString(5)
            ocClienteSDO.Registro.Poblacion_Envio = oDcPlus_GP_ClienteSDO_Gastro.CampoString(4)

            ocClienteSDO.Registro.Tel_Fijo_Envio = oDcPlus_GP_ClienteSDO_Gastro.CampoString(13)
            ocClienteSDO.Registro.Tel_Movil_Envio = oDcPlus_GP_ClienteSDO_Gastro.CampoString(13)
            ocClienteSDO.Registro.Entrega_Cliente = 0
            '-----------------------------------------------------------------------------------
            ocClienteSDO.Registro.Nota_Ultimo_Pedido1 = ""
            ocClienteSDO.Registro.Nota_Ultimo_Pedido2 = ""
            ocClienteSDO.Registro.Nota_Ultimo_Pedido3 = ""
            ocClienteSDO.Registro.Nota_Ultimo_Pedido4 = ""
            ocClienteSDO.Registro.Tipo_Ultimo_Consumo = 0
            ocClienteSDO.Registro.Numero_Ultimo_Consumo = 0
            ocClienteSDO.Registro.Terminal_Ultimo_Consumo = 0
            ocClienteSDO.Registro.Serie_Ultimo_Consumo = ""
            ocClienteSDO.Registro.Fecha_Ultimo_Consumo = CapaUtil.zSQL.FechaMinima()
            ocClienteSDO.Registro.E_Mail = ""
            ocClienteSDO.Registro.Enviar_Documentacion_Email = False
            ocClienteSDO.Registro.TipoDocumento_Cliente = 1
            ocClienteSDO.Registro.Codigo_Pulsera = ""
            ocClienteSDO.Registro.CodigoPaisResidencia_Cliente = 0
            '
            For Each oDrlPlus_GP_ClienteSDO_Gastro In oDtlClientesSDOGastro.Select(String.Concat("Codigo=", oDcPlus_GP_ClienteSDO_Gastro.CampoCodigo(1)))
                oDcPlus_lGP_ClienteSDO_Gastro.Enlazar(oDrlPlus_GP_ClienteSDO_Gastro)
                ' Field 10 of each line picks which total receives the amount in field 6. Values 1
                ' to 4 set the last consumption amount and the month, year and overall sales
                ' totals. Values 5 to 7 set the month, year and overall sales counts, and other
                ' values set nothing. For example, lines (10=2, 6=120) and (10=4, 6=900) give
                ' Total_Ventas_Mes 120 and Total_Ventas 900.
                Select Case oDcPlus_lGP_ClienteSDO_Gastro.CampoDecimal(10)
                    Case 1
                        ocClienteSDO.Registro.Importe_Ultimo_Consumo = oDcPlus_lGP_ClienteSDO_Gastro.CampoDecimal(6)
                    Case 2
                        ocClienteSDO.Registro.Total_Ventas_Mes = oDcPlus_lGP_ClienteSDO_Gastro.CampoDecimal(6)
                    Case 3
                        ocClienteSDO.Registro.Total_Ventas_Anyo = oDcPlus_lGP_ClienteSDO_Gastro.CampoDecimal(6)
                    Case 4
                        ocClienteSDO.Registro.Total_Ventas = oDcPlus_lGP_ClienteSDO_Gastro.CampoDecimal(6)
                    Case 5
                        ocClienteSDO.Registro.Numero_Ventas_Mes = oDcPlus_lGP_ClienteSDO_Gastro.CampoDecimal(6)
                    Case 6
                        ocClienteSDO.Registro.Numero_Ventas_Anyo = oDcPlus_lGP_ClienteSDO_Gastro.CampoDecimal(6)
                    Case 7
                        ocClienteSDO.Registro.Numero_Ventas = oDcPlus_lGP_ClienteSDO_Gastro.CampoDecimal(6)
                End Select
                ' Month and year are taken from every line, whatever its kind, so the last line
                ' read for the client decides them.
                ocClienteSDO.Registro.Mes_Ventas = oDcPlus_lGP_ClienteSDO_Gastro.CampoDecimal(8)
                ocClienteSDO.Registro.Anyo_Ventas = oDcPlus_lGP_ClienteSDO_Gastro.CampoDecimal(9)
            Next oDrlPlus_GP_ClienteSDO_Gastro

            ' Unlike employees, nothing is patched here. The loop ends on success, returns when no
            ' column is in error, or logs the failure and skips the client. So Grabar is called at
            ' most once per client.
            While Not ocClienteSDO.Grabar()
                Dim Columnas_Mal() As System.Data.DataColumn

                Columnas_Mal = ocClienteSDO.Registro.GetColumnsInError()

                If Columnas_Mal.Length <= 0 Then
                    ImportClients = ocClienteSDO.CadenaExcepcion
                    Exit Function
                End If

                For Each Columna As System.Data.DataColumn In Columnas_Mal
                    WriteLog("Cliente SDO " & oDcPlus_GP_ClienteSDO_Gastro.CampoCodigo(1) & " no generado." & ocClienteSDO.CadenaExcepcion, 2)
                    ' GoTo leaves both loops for the label before Next, so only one log line is
                    ' written however many columns are in error.
                    GoTo Siguiente
                Next Columna
            End While
            '
Siguiente:
            '
        Next oDrPlus_GP_ClienteSDO_Gastro

        ' Reached after every client row was saved or skipped.
        ImportClients = ""

    End Function

End Class
