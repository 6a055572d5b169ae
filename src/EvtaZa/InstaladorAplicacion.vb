' Installs an application by copying its program files and optional test data into the destination
' folder, opening firewall ports, copying and registering system controls, and creating a Start
' menu shortcut. IniciarInstalacion is the only entry point and runs the numbered steps in order.
' Each step after the first runs only while _CadenaError is still empty, so the first failure
' skips everything after it. Steps 1 to 3 fill the path fields and file lists that steps 4 and 5
' then read. Progress goes out through three levels of events, and the final outcome is reported
' through MensajeFinalInstalacion instead of a return value.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Management
Imports System.ServiceProcess
Imports System.Security.AccessControl


Imports BelsaNor
Imports VeldeTia

Public Class InstaladorAplicacion

#Region "PROPIEDADES E INICIALIZACION"

	''' <summary>
	''' Win32 DeleteFileW reports failure by returning False rather than throwing. This lets callers
	''' remove a file, or a ":Zone.Identifier" alternate stream, that may not exist without any
	''' error handling.
	''' </summary>
	Private Declare Unicode Function DeleteFile Lib "kernel32" Alias "DeleteFileW" ( _
			ByVal name As String) As Boolean


	' INFORMACION APLICACION PUBLICO O PRIVADO
	Protected _Aplicacion As InfoAplicacion
	''' <summary>
	''' When False, step 5 returns success without copying anything, and step 3 never builds the
	''' test-data list.
	''' </summary>
	Protected _InstalarDatosPrueba As Boolean
	''' <summary>
	''' Empty means no error so far. IniciarInstalacion checks it before each step, and it ends up
	''' as the text of the final message.
	''' </summary>
	Protected _CadenaError As String
	''' <summary>
	''' These stay Nothing when the source folder is missing. Steps 4 and 5 treat Nothing
	''' differently: program files are skipped, but missing test data is a failure.
	''' </summary>
	Protected _ListaFicherosCopiar As ObjectModel.ReadOnlyCollection(Of String)
	Protected _ListaDatosPruebaCopiar As ObjectModel.ReadOnlyCollection(Of String)

	' VARIABLES INTERNAS
	Protected _RutaOrigenPrograma As String
	''' <summary>
	''' Source prefixes are cut off each full source path by length to rebuild the same relative
	''' path under _RutaDestinoInstalacion.
	''' </summary>
	Protected _RutaOrigenDatosPrueba As String
	Protected _RutaDestinoInstalacion As String

	' EVENTOS DE PROGRESO
	Public Event ProgresoNivel1(ByVal Mensaje As String)
	Public Event ProgresoNivel2(ByVal Mensaje As String)
	''' <summary>
	''' Realizado counts from 1 to TotalTareas so a listener can show a percentage.
	''' </summary>
	Public Event ProgresoNivel3(ByVal Mensaje As String, ByVal Realizado As Integer, ByVal TotalTareas As Integer)
	Public Event MensajeFinalInstalacion(Mensaje As String, icono As MessageBoxIcon)

	' INICIALIZACION
	Public Sub New(Aplicacion As InfoAplicacion, InstalarDatosPrueba As Boolean)
		_Aplicacion = Aplicacion
		_InstalarDatosPrueba = InstalarDatosPrueba
		_CadenaError = ""
	End Sub

#End Region

	''' <summary>
	''' Runs all steps synchronously on the caller's thread. Several steps show modal message boxes,
	''' so this must run where a UI thread is available.
	''' </summary>
	Public Sub IniciarInstalacion()


		_Paso1_PreparaVariablesInternas()

		' A non-empty message here means the license check refused the update, and no files are
		' touched.
		_CadenaError = _Paso2_ControlarMantenimiento()

		If _CadenaError = "" Then _Paso3_CargarListaFicheros()

		If _CadenaError = "" Then If _Paso4_CopiarFicheros() = False Then _CadenaError = "ERROR AL COPIAR LOS FICHEROS DE LA INSTALACIÓN"
		If _CadenaError = "" Then If _Paso5_CopiarDatosPrueba() = False Then _CadenaError = "ERROR AL COPIAR LOS DATOS DE PRUEBA"
		If _CadenaError = "" Then _Paso6_ConfiguracionFirewallPorDefecto()
		If _CadenaError = "" Then If _Paso7_InstalaControles() = False Then _CadenaError = "ERROR AL INSTALAR LOS CONTROLES"
		If _CadenaError = "" Then If _Paso8_GlobalPayments() = False Then _CadenaError = "ERROR AL INSTALAR GLOBAL PAYMENTS"

		If _CadenaError = "" Then _Paso8_CrearGrupoProgramasAccesoDirecto()

		' An empty level-1 message clears the progress text before the final message is raised.
		RaiseEvent ProgresoNivel1("")

		If _CadenaError = "" Then
			Dim Mensaje As String = "INSTALACIÓN FINALIZADA CORRECTAMENTE" & vbCrLf & vbCrLf
			Mensaje += "RECUERDE QUE SI HA ADQUIRIDO UNA LICENCIA DE USO, DEBE ACTIVARLA LLAMANDO AL Nº DE TELÉFONO INDICADO O BIEN MEDIANTE INTERNET."
			RaiseEvent MensajeFinalInstalacion(Mensaje, MessageBoxIcon.Information)
		Else
			RaiseEvent MensajeFinalInstalacion(_CadenaError, MessageBoxIcon.Error)
		End If

	End Sub

#Region "PASO 1 - PREPARAR VARIABLES INTERNAS"

	Protected Sub _Paso1_PreparaVariablesInternas()

		_RutaOrigenPrograma = _Aplicacion.PathOrigenPrograma()
		_RutaOrigenDatosPrueba = _Aplicacion.PathOrigenDatosPrueba()
		_RutaDestinoInstalacion = _Aplicacion.PathDestinoInstalacion()

	End Sub

#End Region

#Region "PASO 2 - CONTROL MANTENIMIENTO"

	''' <summary>
	''' Reads the license stored in the effective destination folder and decides whether this media
	''' may be installed over it. Returns an empty string to proceed, or the refusal message. The
	''' user may override a refusal by answering Yes and entering the password in
	''' FormPasswordActualizacionPuntual.
	''' </summary>
	Protected Function _Paso2_ControlarMantenimiento() As String

		Dim CadenaError As String = ""

		Dim MantenimientoActivo As Boolean
		Dim PuntualEnVigor As Boolean
		Dim BloqueoEnVigor As Boolean
		Dim VersionLicencia As String = ""
		Dim FechaCreacionLicencia As DateTime
		Dim FechaFinVigorLicencia As DateTime

		Dim FechaCdActual As DateTime

		'Obtenemos la info de la licencia desde el fichero de licencia
		EstadoLicenciaPorFichero.InformacionLicencia(_Aplicacion.DirectorioDestinoEfectivo(), MantenimientoActivo, VersionLicencia, FechaCreacionLicencia, PuntualEnVigor, BloqueoEnVigor)
		' The update window lasts one year from license creation, unless a lock is in force, which
		' pushes the end far into the future.
		FechaFinVigorLicencia = FechaCreacionLicencia.AddYears(1)
		If BloqueoEnVigor Then
			FechaFinVigorLicencia = New DateTime(2100, 1, 1)
		End If
		FechaCdActual = InstaladorConfig.Fecha

		Dim resultado As DialogResult
		Dim cVersionCd As String
		Dim PasswordAcertado As Boolean

		cVersionCd = ""

		Dim ListaVersiones() As String
		' Builds a zero-padded "major.minor" so text comparison orders versions. For example,
		' sVersion "3.12.4" gives "03.12", which compares above a license version "03.09". With
		' fewer than two parts, cVersionCd stays empty.
		ListaVersiones = InstaladorConfig.sVersion.Split("."c)
		If Not ListaVersiones Is Nothing Then
			If Not ListaVersiones.GetUpperBound(0) < 1 Then
				cVersionCd = ListaVersiones(0).PadLeft(2, "0"c) & "." & ListaVersiones(1).PadLeft(2, "0"c)
			End If
		End If

		' Checks run only when the license file reports maintenance and the application manages
		' maintenance. Otherwise the result is always empty.
		If MantenimientoActivo And _Aplicacion.GestionMantenimiento Then
			If PuntualEnVigor Then
				' With an update option in force, the media date decides; without one, the media
				' version compared against the licensed version decides.
				If FechaCdActual > FechaFinVigorLicencia Then
					CadenaError = "LA VERSIÓN DEL CD EXCEDE LAS FECHAS DE SU OPCIÓN DE ACTUALIZACIÓN. NO SE PUEDE ACTUALIZAR EL PROGRAMA."
					resultado = MessageBox.Show(CadenaError & vbCrLf & "¿DESEA REALIZAR UNA INSTALACIÓN PUNTUAL?", InstaladorConfig.KdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
					If resultado = DialogResult.Yes Then

						Using FormIntroduccionPasswordActualizacionPuntual = New FormPasswordActualizacionPuntual
							PasswordAcertado = FormIntroduccionPasswordActualizacionPuntual.PasswordAcertado()
						End Using

					End If
					If PasswordAcertado Then CadenaError = ""
				End If
			Else
				If cVersionCd > VersionLicencia Then
					CadenaError = "NO DISPONE DE OPCIÓN DE ACTUALIZACIÓN Y NO ES POSIBLE ACTUALIZAR EL PROGRAMA."
					resultado = MessageBox.Show(CadenaError & vbCrLf & "¿DESEA REALIZAR UNA INSTALACIÓN PUNTUAL?", InstaladorConfig.KdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
					If resultado = DialogResult.Yes Then
						Using FormIntroduccionPasswordActualizacionPuntual = New FormPasswordActualizacionPuntual
							PasswordAcertado = FormIntroduccionPasswordActualizacionPuntual.PasswordAcertado()
						End Using
					End If
					If PasswordAcertado Then CadenaError = ""
				End If
			End If
		End If

		_Paso2_ControlarMantenimiento = CadenaError

	End Function

#End Region

#Region "PASO 3 - CARGAR LISTA FICHEROS"

	''' <summary>
	''' Lists every file under each source folder, recursively, with no name filter.
	''' </summary>
	Protected Sub _Paso3_CargarListaFicheros()

		RaiseEvent ProgresoNivel1("Preparando los ficheros de la instalación...")

		' CONSTRUIMOS LA LISTA DE FICHEROS A COPIAR
		If My.Computer.FileSystem.DirectoryExists(_RutaOrigenPrograma) Then
			_ListaFicherosCopiar = My.Computer.FileSystem.GetFiles(_RutaOrigenPrograma, FileIO.SearchOption.SearchAllSubDirectories, Nothing)
		End If

		If _InstalarDatosPrueba Then
			If My.Computer.FileSystem.DirectoryExists(_RutaOrigenDatosPrueba) Then
				_ListaDatosPruebaCopiar = My.Computer.FileSystem.GetFiles(_RutaOrigenDatosPrueba, FileIO.SearchOption.SearchAllSubDirectories, Nothing)
			End If
		End If

	End Sub

#End Region

#Region "PASO 4 - COPIAR FICHEROS INSTALACION"

	''' <summary>
	''' Copies each program file to the same relative path under the destination. Returns False at
	''' the first file the user gives up on, leaving earlier files copied. For example, with source
	''' "C:\Src\Prog", the file "C:\Src\Prog\a\b.dll" goes to the destination followed by
	''' "\a\b.dll".
	''' </summary>
	Protected Function _Paso4_CopiarFicheros() As Boolean

		Dim FicheroOrigen As String
		Dim FicheroDestino As String
		Dim NumeroTotalTareas As Integer
		Dim TareasEjecutadas As Integer
		Dim VariableProceso As Integer

		If _ListaFicherosCopiar Is Nothing Then Return True

		RaiseEvent ProgresoNivel1("Copiando ficheros de la instalación...")

		NumeroTotalTareas = _ListaFicherosCopiar.Count
		VariableProceso = _RutaOrigenPrograma.Length

		For Each FicheroOrigen In _ListaFicherosCopiar
			FicheroDestino = _RutaDestinoInstalacion & FicheroOrigen.Substring(VariableProceso)

			' ANNADIMOS EL FICHERO A EXCLUIR DE LOS FIREWALLS
			AccionFirewall.Add_AplicacionDeLista(FicheroDestino, InstaladorConfig.ListaFirewall)

			TareasEjecutadas += 1
			RaiseEvent ProgresoNivel3(FicheroDestino, TareasEjecutadas, NumeroTotalTareas)

			If _CopiaFicheroConReintento(FicheroOrigen, FicheroDestino) = False Then Return False

		Next

		Return True

	End Function

#End Region

#Region "PASO 5 - COPIAR FICHEROS DATOS DE PRUEBA"

	''' <summary>
	''' Files are copied with the same relative-path mapping as in step 4, but progress is reported
	''' per file at level 2 without counts.
	''' </summary>
	Protected Function _Paso5_CopiarDatosPrueba() As Boolean

		Dim FicheroOrigen As String
		Dim FicheroDestino As String
		Dim VariableProceso As Integer

		If _InstalarDatosPrueba = False Then Return True

		' Test data was requested but its source folder was not found, so the step fails.
		If _ListaDatosPruebaCopiar Is Nothing Then Return False

		RaiseEvent ProgresoNivel1("Copiando datos de prueba...")

		VariableProceso = _RutaOrigenDatosPrueba.Length

		For Each FicheroOrigen In _ListaDatosPruebaCopiar
			FicheroDestino = _RutaDestinoInstalacion & FicheroOrigen.Substring(VariableProceso)

			RaiseEvent ProgresoNivel2(FicheroDestino)

			If _CopiaFicheroConReintento(FicheroOrigen, FicheroDestino) = False Then Return False

		Next

		Return True

	End Function

#End Region

#Region "PASO 6 - CONFIGURACION FIREWALL"

	''' <summary>
	''' Adds fixed TCP and UDP ports, plus the SQL port taken from InfoSQL, then runs the
	''' accumulated firewall actions in one call.
	''' </summary>
	Protected Sub _Paso6_ConfiguracionFirewallPorDefecto()

		RaiseEvent ProgresoNivel1("Comprobando la configuración del firewall de windows...")

		' PUERTOS DEFAULT
		AccionFirewall.Add_Puerto("RENVEREL-ServidorB", "9011", "TCP")
		AccionFirewall.Add_Puerto("RENVEREL-MonitorEntregas", "9019", "TCP")
		AccionFirewall.Add_Puerto("RENVEREL-SQLBrowser", "1434", "UDP")
		AccionFirewall.Add_Puerto("RENVEREL-SQLSrvCF", BelsaNor.InfoSQL.PuertoRENVEREL, "TCP")

		' EJECUTAMOS LAS TAREAS PENDIENTES
		AccionFirewall.Ejecutar_AccionesPendientes()

	End Sub

#End Region

#Region "PASO 7 - INSTALAR CONTROLES"

	''' <summary>
	''' Reads OrdRegistro.lst from the setup CtrlReg folder, one control file name per CRLF line,
	''' with empty lines dropped. A leading "@" means copy without registering. A control is copied
	''' into the system directory only when its normalized version string is greater than the one
	''' already installed there.
	''' </summary>
	Protected Function _Paso7_InstalaControles() As Boolean
		Dim RutaCtrlReg As String
		Dim RutaSysDir As String
		Dim FicheroRegSvr32 As String

		RaiseEvent ProgresoNivel1("Instalando controles...")

		Try

			RutaCtrlReg = InstaladorConfig.DirectorioSetup & "\CtrlReg"
			RutaSysDir = InfoOS.SystemDirectory()

			' COPIAMOS EL REGSVR32.EXE SI NO EXISTE
			FicheroRegSvr32 = RutaSysDir & "\REGSVR32.EXE"
			' REGSVR32.EXE is supplied from the setup folder only when the system directory lacks
			' it, because the registration below runs that exact path.
			If My.Computer.FileSystem.FileExists(FicheroRegSvr32) = False Then
				Dim FicheroRegSVR32Origen As String = RutaCtrlReg & "\REGSVR32.EXE"
				If _CopiaFicheroConReintento(FicheroRegSVR32Origen, FicheroRegSvr32) = False Then Return False
			End If

			Dim OrdenRegistro As String = RutaCtrlReg & "\OrdRegistro.lst"

			Dim TextoFichero As String = My.Computer.FileSystem.ReadAllText(OrdenRegistro)
			Dim ListaClaves() As String = TextoFichero.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

			Dim ControlIndividual As String
			Dim bRegistrar As Boolean

			For Each ControlIndividual In ListaClaves

				If ControlIndividual.StartsWith("@") Then
					bRegistrar = False
					ControlIndividual = ControlIndividual.Substring(1) ' QUITAMOS LA @ INICIAL

				Else
					bRegistrar = True
				End If

				RaiseEvent ProgresoNivel2(ControlIndividual)

				Dim FicheroCtrlOrigen As String = RutaCtrlReg & "\" & ControlIndividual
				Dim FicheroCtrlDestino As String = RutaSysDir & "\" & ControlIndividual
				Dim VersionORIG As String = VersionControl(FicheroCtrlOrigen)
				Dim VersionDEST As String = VersionControl(FicheroCtrlDestino)

				Dim CopiarFichero As Boolean
				' VersionControl returns "" for a missing file, so a missing destination always
				' loses to a readable source version. If both are "", the file is not copied.
				If VersionORIG > VersionDEST Then
					CopiarFichero = True
				Else
					CopiarFichero = False
				End If

				If CopiarFichero Then

					' COPIA FICHERO + REINTENTOS
					If _CopiaFicheroConReintento(FicheroCtrlOrigen, FicheroCtrlDestino) = False Then Return False

					If bRegistrar Then
						' REGISTRAMOS EL CONTROL

						Dim CadErr As String = AccionShell.EsperaShell(FicheroRegSvr32, FicheroCtrlDestino & " /s")
						If CadErr <> "" Then
							MessageBox.Show(String.Format("ERROR REGISTRANDO {0}:  {1}", FicheroCtrlDestino, CadErr), InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Error)
							Return False
						End If

					End If

				End If

			Next

		Catch ex As Exception
			MessageBox.Show(String.Format("ERROR INSTALANDO CONTROLES:  {0}", ex.Message), InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return False
		End Try

		' The optional MSI packages run in their own Try block. A non-empty result from
		' ComprobarInstalacionMsi only shows a warning and does not fail the step. Only an
		' exception makes the step return False.
		Try

			' INSTALAMOS CONTROLES GALVONIA
			If _Aplicacion.ControlesGalvonia Then
				Dim CadSalida As String
				Dim DirGalvonia As String = InstaladorConfig.DirectorioSetup & "\Instal\GalvoniaInstaller"

				' DRIVER PACKAGE DE GALVONIA - THREADS = O (NO ENCOLADO)
				RaiseEvent ProgresoNivel2("GALVONIA DRIVER PACKAGE")
				CadSalida = AccionMSI.ComprobarInstalacionMsi(DirGalvonia, InfoGalvonia.sMsiDriverPackage, False, 0D)
				If CadSalida <> "" Then
					MessageBox.Show(String.Format("INCIDENCIA INSTALANDO GALVONIA DRIVER PACKAGE:  {0}", CadSalida), InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Warning)
				End If

				' GALVONIA COMM SERVER SERVICE - THREADS = 4 (ENCOLAMIENTO POR DEFECTO)
				RaiseEvent ProgresoNivel2("GALVONIA COMM SERVER SERVICE")
				CadSalida = AccionMSI.ComprobarInstalacionMsi(DirGalvonia, InfoGalvonia.sMsiCommServerService, True, 4D)
				If CadSalida <> "" Then
					MessageBox.Show(String.Format("INCIDENCIA INSTALANDO GALVONIA COMM SERVER SERVICE:  {0}", CadSalida), InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Warning)
				End If

			End If

		Catch ex As Exception
			MessageBox.Show(String.Format("ERROR INSTALANDO CONTROLES GALVONIA:  {0}", ex.Message), InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return False
		End Try

		Return True

	End Function

	''' <summary>
	''' Returns True with no other work, so the step chain always continues past it.
	''' </summary>
	Protected Function _Paso8_GlobalPayments() As Boolean
		Return True
	End Function
	''' <summary>
	''' Returns the normalized version of the file's version resource, or "" when the path is empty,
	''' the file is absent, or reading fails, so callers can compare without checking errors.
	''' </summary>
	Protected Function VersionControl(ImagePath As String) As String

		If ImagePath Is Nothing OrElse ImagePath = "" Then
			Return ""
		End If

		Try
			If My.Computer.FileSystem.FileExists(ImagePath) = False Then
				Return ""
			End If

			Dim versionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(ImagePath)

			Return InfoVersion.CadenaVersionNormalizada(versionInfo)

		Catch
		End Try

		Return ""

	End Function

#End Region

#Region "PASO 9 - CREAR GRUPO DE PROGRAMAS Y ACCESO DIRECTO"

	''' <summary>
	''' Runs only when the application names a shortcut target. Places "&lt;description&gt;.lnk" in
	''' a subfolder of the user's Start menu Programs folder named after InstaladorConfig.Marca,
	''' pointing at the executable under "\Prog\" in the destination.
	''' </summary>
	Protected Sub _Paso8_CrearGrupoProgramasAccesoDirecto()

		If _Aplicacion.AccesoDirecto = "" Then Return

		RaiseEvent ProgresoNivel1("Creando acceso directo...")

		Dim PathPrograms As String = Environment.GetFolderPath(Environment.SpecialFolder.Programs) & "\" & InstaladorConfig.Marca
		If My.Computer.FileSystem.DirectoryExists(PathPrograms) = False Then My.Computer.FileSystem.CreateDirectory(PathPrograms)

		Dim sTargetPath As String = _RutaDestinoInstalacion & "\Prog\" & _Aplicacion.AccesoDirecto
		Dim sShortcutPath As String = PathPrograms
		Dim sShortcutName As String = _Aplicacion.DescripcionEfectiva()
		Dim sWorkingDirectory As String = ""
		Dim sArguments As String = ""
		' These stay at 0, so Create_Shortcut leaves the window style and icon at their defaults.
		Dim iWindowStyle As Integer
		Dim iIconNum As Integer

		Create_Shortcut(sTargetPath, sShortcutPath, sShortcutName, sWorkingDirectory, sArguments, iWindowStyle, iIconNum)

	End Sub

	''' <summary>
	''' Uses the late-bound WScript.Shell COM object. Only non-empty or positive optional values are
	''' applied. Any failure is swallowed, so a missing shortcut never fails the installation.
	''' </summary>
	Protected Sub Create_Shortcut(ByVal Target_Path As String, ByVal Shortcut_Path As String, ByVal Shortcut_Name As String, ByVal Working_Directory As String,
																ByVal Arguments As String, ByVal Window_Style As Integer, ByVal Icon_Num As Integer)

		Try
			Dim shell As Object = CreateObject("WScript.Shell")
			Dim shortcut As Object = shell.CreateShortcut(Shortcut_Path & "\" & Shortcut_Name & ".lnk")
			shortcut.TargetPath = Target_Path
			If Working_Directory <> "" Then shortcut.WorkingDirectory = Working_Directory
			If Arguments <> "" Then shortcut.Arguments = Arguments
			If Window_Style > 0 Then shortcut.WindowStyle = Window_Style
			If Icon_Num > 0 Then shortcut.IconLocation = Target_Path & "," & Icon_Num
			shortcut.Save()
		Catch ex As Exception
		End Try

	End Sub

#End Region

#Region "FUNCIONES AUXILIARES DE COPIA"

	''' <summary>
	''' Clears attributes such as read-only and deletes any existing destination, copies with
	''' overwrite, then removes the copied file's Zone.Identifier stream. On an exception the user
	''' chooses Retry, which repeats the whole attempt, or Cancel, which returns False.
	''' </summary>
	Protected Function _CopiaFicheroConReintento(ByVal sFicheroOrigen As String, ByVal sFicheroDestino As String) As Boolean
		Dim bRetry As Boolean
		Dim bRealizado As Boolean
		Do
			Try
				bRetry = False
				bRealizado = False

				If My.Computer.FileSystem.FileExists(sFicheroDestino) Then
					File.SetAttributes(sFicheroDestino, FileAttributes.Normal)
					DeleteFile(sFicheroDestino)
				End If

				My.Computer.FileSystem.CopyFile(sFicheroOrigen, sFicheroDestino, True)

				DeleteFile(sFicheroDestino & ":Zone.Identifier")

				bRealizado = True

			Catch ex As Exception
				bRealizado = False
				Dim result As DialogResult = MessageBox.Show(ex.Message, InstaladorConfig.KdiAtencion, MessageBoxButtons.RetryCancel, MessageBoxIcon.Warning)
				If result = DialogResult.Retry Then
					bRetry = True
				End If
			End Try
		Loop Until bRealizado = True OrElse bRetry = False

		Return bRealizado

	End Function

	''' <summary>
	''' Removes only the Zone.Identifier stream that carries the download-zone mark. Both a missing
	''' stream and any exception are ignored.
	''' </summary>
	Private Sub BorrarInfoBloqueoSmartScreen(fichero As String)

		Try

			DeleteFile(fichero & ":Zone.Identifier")

		Catch ex As Exception
		End Try
	End Sub

	''' <summary>
	''' Copies the content alone by rewriting the bytes into a new or overwritten destination. Any
	''' read or write exception gives False.
	''' </summary>
	Protected Function _CopiaFicheroSmartScreen(ByVal sFicheroOrigen As String, ByVal sFicheroDestino As String) As Boolean
		Try
			Dim FileBytes() As Byte = My.Computer.FileSystem.ReadAllBytes(sFicheroOrigen)
			My.Computer.FileSystem.WriteAllBytes(sFicheroDestino, FileBytes, False)
		Catch ex As Exception
			Return False
		End Try
		Return True
	End Function

	''' <summary>
	''' SetAttributes throws when the destination does not exist, so this returns False unless a
	''' file is already there to overwrite.
	''' </summary>
	Protected Function _CopiaFicheroAccesoDenegado(ByVal sFicheroOrigen As String, ByVal sFicheroDestino As String) As Boolean
		Try
			File.SetAttributes(sFicheroDestino, FileAttributes.Normal)
			My.Computer.FileSystem.CopyFile(sFicheroOrigen, sFicheroDestino, True)
		Catch ex As Exception
			Return False
		End Try
		Return True
	End Function

#End Region

End Class
