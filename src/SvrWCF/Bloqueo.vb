Imports System
Imports System.Data
Imports System.IO
Imports QualaVik.Utilidades
Imports System.IO.Compression
Imports System.ServiceModel
Imports System.Collections.ObjectModel
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.CompilerServices

''' <summary>
''' WCF para control de licencias de usuario y envio y recepción de ficheros
''' </summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Multiple, IncludeExceptionDetailInFaults:=True)>
Public Class Bloqueo
	Implements Ibloqueo


	Private ReadOnly mDsBloqueos As DsBloqueos = New DsBloqueos
	Private Shared ReadOnly objBloqueoBloqueos As Object = New Object()
	Private Shared ReadOnly objBloqueoUsuarios As Object = New Object()
	Private ReadOnly mUnidadWCF As String = ""
	Private Const MaxBufferComunicacion As Integer = 60 * 1024 * 1024

	Private Enum Tipo_usuario
		Denegado
		Nuevo
		Activo
	End Enum
	Private Enum Tipo_version
		Distinta
		Solo_Version
		VersionSubversion
	End Enum

	Public Sub New()
		'almacenamos la unidad donde se encuentra el servicio WCF
		mUnidadWCF = My.Application.Info.DirectoryPath.Split(CChar("\"))(0)
	End Sub
	''' <summary>
	''' Bloqueos para controlar transacción de actualizar datos entre varios usuarios
	''' </summary>
	Public Function Desbloquear(ByVal id_maquina As String, ByVal id_aplicacion As String, ByVal cad_blo As String) As Integer Implements Ibloqueo.Desbloquear
		If ValidarId_Interno(id_maquina, id_aplicacion) = Tipo_usuario.Denegado Then Return 0
		DesbloquearInterno(id_maquina, id_aplicacion, cad_blo)
		Return 1
	End Function
	''' <summary>
	''' Bloqueos para controlar las interacciones entre usuarios al actualizar datos
	''' </summary>
	Private Sub DesbloquearInterno(ByVal id_maquina As String, ByVal id_aplicacion As String, ByVal cad_blo As String)

		SyncLock objBloqueoBloqueos
			Try
				Dim drE As DataRow
				Dim lsdrE As DataRow() = mDsBloqueos.Bloqueos.Select(String.Format("Id_maquina='{0}' AND Id_aplicacion='{1}' AND Cad_Blo='{2}'", id_maquina, id_aplicacion, cad_blo))
				For Each drE In lsdrE
					mDsBloqueos.Bloqueos.Rows.Remove(drE)
				Next
			Catch ex As Exception
				ClsDebug.AddLog(String.Format("Error en zDesbloquearInterno con parámetros [{0}] [{1}] [{2}]", id_maquina, id_aplicacion, cad_blo))
			End Try
		End SyncLock
	End Sub
	''' <summary>
	''' Bloqueos para control de las transacciones para actualizar datos
	''' </summary>
	Public Function Bloquear(ByVal id_maquina As String, ByVal id_aplicacion As String, ByVal cad_blo As String) As Integer Implements Ibloqueo.Bloquear
		If ValidarId_Interno(id_maquina, id_aplicacion) = Tipo_usuario.Denegado Then Return 0
		Return BloquearInterno(id_maquina, id_aplicacion, cad_blo)
	End Function
	''' <summary>
	''' Bloqueos para controlar las transacciones para actualizar datos
	''' </summary>
	Private Function BloquearInterno(ByVal id_maquina As String, ByVal id_aplicacion As String, ByVal cad_blo As String) As Integer

		SyncLock objBloqueoBloqueos
			Try
				Dim cad_blo_des As String = DecodificarDatosSimplex(cad_blo)
				If mDsBloqueos.Bloqueos.Rows.Count > 0 Then
					'Solo el * final es comodín (bloqueo jerárquico de tabla, "L_User_*"); el resto se compara literalmente
					Dim lsdrS As DataRow() = mDsBloqueos.Bloqueos.Select(String.Format("Cad_Blo_Des LIKE '{0}' AND Id_aplicacion='{1}'", System.Text.RegularExpressions.Regex.Replace(cad_blo_des.Replace("'", "''"), "[\[\]%]|\*(?!$)", "[$0]"), id_aplicacion))
					If lsdrS.Length = 0 Then
						mDsBloqueos.Bloqueos.AddBloqueosRow(id_maquina, id_aplicacion, cad_blo, cad_blo_des)
						Return 1
					Else
						Return 0
					End If
				Else
					mDsBloqueos.Bloqueos.AddBloqueosRow(id_maquina, id_aplicacion, cad_blo, cad_blo_des)
					Return 1
				End If
			Catch ex As Exception
				ClsDebug.AddLog(String.Format("Error en zBloquearInterno con parámetros [{0}] [{1}] [{2}]", id_maquina, id_aplicacion, cad_blo))
				Return 0
			End Try
		End SyncLock
	End Function

	''' <summary>
	''' Codifica la cadena con el valor como texto codificado en utf8 devolviendolo en base64 en el mismo valor del parámetro
	''' </summary>
	''' <param name="cadena">Cadena de texto a codificar en utf8
	''' Devuelve en Base64 el valor original</param>
	Public Sub CodificardatosSimplex(ByRef cadena As String)
		Dim lByteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(cadena)
		'Y lo guardamos en un string en base64
		cadena = Convert.ToBase64String(lByteArray)
	End Sub
	''' <summary>
	''' Decodifica la cadena en base64 y devuelve su valor parseado como cadena de texto en utf8
	''' </summary>
	''' <param name="token">Cadena texto en base64</param>
	''' <returns>Cadena de texto en utf 8, con la cadena codificada en base64 en el parámetro de entrada</returns>
	Public Function DecodificarDatosSimplex(ByVal token As String) As String
		Dim lByteArray As Byte() = Convert.FromBase64String(token)
		Return System.Text.Encoding.UTF8.GetString(lByteArray)
	End Function
	''' <summary>
	''' Obtiene los bloqueos actuales ([Bloqueos])
	''' </summary>
	Public Function Obtener_bloqueos() As DataSet Implements Ibloqueo.Obtener_bloqueos
		Dim lDsBloqueosResultado As DsBloqueos = New DsBloqueos
		SyncLock objBloqueoBloqueos
			lDsBloqueosResultado.Bloqueos.Merge(mDsBloqueos.Bloqueos)
		End SyncLock
		Return lDsBloqueosResultado
	End Function
	''' <summary>
	''' Obtiene los registros de los usuarios conectados
	''' </summary>
	Public Function Obtener_registros() As DataSet Implements Ibloqueo.Obtener_registros
		Dim lDsBloqueosResultado As DsBloqueos = New DsBloqueos
		SyncLock objBloqueoUsuarios
			lDsBloqueosResultado.Usuarios.Merge(mDsBloqueos.Usuarios)
		End SyncLock
		Return lDsBloqueosResultado
	End Function
	''' <summary>
	''' Limpia los bloqueos de la tabla ([Bloqueos]).
	''' En principio se utilizara para limpiar todos los bloqueos 
	''' de una misma maquina y con la misma aplicación cuando esta se cierre via login
	''' </summary>
	Private Sub Limpiar_bloqueos(ByVal id_maquina As String, ByVal id_aplicacion As String)
		SyncLock objBloqueoBloqueos
			Try
				Dim lsdrS As DataRow()
				lsdrS = mDsBloqueos.Bloqueos.Select(String.Format("Id_maquina='{0}' AND Id_aplicacion='{1}'", id_maquina, id_aplicacion))
				For Each dR As DataRow In lsdrS
					mDsBloqueos.Bloqueos.Rows.Remove(dR)
				Next
			Catch ex As Exception
				ClsDebug.AddLog(String.Format("Error en limpiar_bloqueos con parámetros [{0}] [{1}]", id_maquina, id_aplicacion))
			End Try
		End SyncLock
	End Sub
	''' <summary>
	''' Limpia el usuario de la tabla ([Usuarios])
	''' </summary>
	Private Sub Limpiar_usuario(ByVal Id_maquina As String, ByVal Id_aplicacion As String)
		SyncLock objBloqueoUsuarios
			Try
				Dim lsdrS As DataRow()
				lsdrS = mDsBloqueos.Usuarios.Select(String.Format("Id_maquina='{0}' AND Id_aplicacion='{1}'", Id_maquina, Id_aplicacion))
				For Each dR As DataRow In lsdrS
					mDsBloqueos.Usuarios.Rows.Remove(dR)
				Next
			Catch ex As Exception
				ClsDebug.AddLog(String.Format("Error en limpiar_usuario con parámetros [{0}] [{1}]", Id_maquina, Id_aplicacion))
			End Try
		End SyncLock
	End Sub

	Public Function Comprobar_ver(ByVal ver As String, ByVal subver As String) As Integer Implements Ibloqueo.Comprobar_ver
		If ver <> Version Then Return Tipo_version.Distinta
		If subver = Subversion Then Return Tipo_version.VersionSubversion
		Return Tipo_version.Solo_Version
	End Function
	''' <summary>
	''' Devuelve si el cliente está activo
	''' </summary>
	Private Function ValidarId_Interno(ByVal Id_maquina As String, ByVal Id_aplicacion As String) As Integer
		SyncLock objBloqueoUsuarios
			Try
				Dim sqlSelect As String = String.Format("Id_maquina='{0}' AND Id_aplicacion='{1}'", Id_maquina, Id_aplicacion)
				If mDsBloqueos.Usuarios.Select(sqlSelect).Length = 0 Then
					Return Tipo_usuario.Denegado
				Else
					Return Tipo_usuario.Activo
				End If
			Catch ex As Exception
				ClsDebug.AddLog(String.Format("Error en zValidarId_Interno con parámetros [{0}] [{1}]", Id_maquina, Id_aplicacion))
				Return Tipo_usuario.Denegado
			End Try
		End SyncLock
	End Function
	Public Function Validar_usuario(ByVal Id_maquina As String, ByVal Id_aplicacion As String, ByVal Id_licencia As String, ByVal desc_licencia As String) As Integer
		Return ValidarUsuarioInterno(Id_maquina, Id_aplicacion, Id_licencia, desc_licencia)
	End Function

	''' <returns>Tipo_usuario.Denegado, no puede entrar con esos datos:Tipo_usuario.Nuevo, es la primera vez que se conecta:Tipo_usuario.Activo, el usuario ya ha realizado el login anteriormente</returns>
	Private Function ValidarUsuarioInterno(ByVal Id_maquina As String, ByVal Id_aplicacion As String, ByVal Id_licencia As String, ByVal desc_licencia As String) As Integer
		Try
			SyncLock objBloqueoUsuarios
				Dim lin_uact As String = DecodificarDatosSimplex(Id_licencia)
				Dim drU As DsBloqueos.UsuariosRow
				Dim lsdrS As DataRow() = mDsBloqueos.Usuarios.Select(String.Format("Id_licencia='{0}'", Id_licencia))
				Dim lId_licencia_nueva As String
				For Each drU In lsdrS
					If lin_uact.Length > 6 Then
						Return Tipo_usuario.Activo
					Else
						If drU.Id_maquina <> Id_maquina OrElse drU.Id_aplicacion <> Id_aplicacion Then
							Return Tipo_usuario.Denegado
						Else
							Return Tipo_usuario.Activo
						End If
					End If
				Next
				If lin_uact.Length > 6 Then
					lId_licencia_nueva = desc_licencia
				Else
					lId_licencia_nueva = String.Format("{0} - {1}", desc_licencia, lin_uact)
				End If
				mDsBloqueos.Usuarios.AddUsuariosRow(lId_licencia_nueva, Id_maquina, Id_aplicacion, Id_licencia)
			End SyncLock
			Return Tipo_usuario.Nuevo
		Catch ex As Exception
			ClsDebug.AddLog(String.Format("Error en zValidarUsuarioInterno con parámetros [{0}] [{1}] [{2}] [{3}]", Id_maquina, Id_aplicacion, Id_licencia, desc_licencia))
			Return Tipo_usuario.Denegado
		End Try
	End Function

	''' <returns>0, Sin acceso
	''' 1, conectado por primera vez
	''' 1, reconectado accediendo con la misma id_licencia sin haber cerrado la sesion anterior</returns>
	Public Function Login(ByVal Id_maquina As String, ByVal Id_aplicacion As String, ByVal Id_licencia As String, ByVal Desc_licencia As String) As Integer Implements Ibloqueo.Login
		Select Case Validar_usuario(Id_maquina, Id_aplicacion, Id_licencia, Desc_licencia)
			Case Tipo_usuario.Denegado
				ClsDebug.AddLog(String.Format("Login <Denegado> con parámetros [{0}] [{1}] [{2}] [{3}]", Id_maquina, Id_aplicacion, Id_licencia, Desc_licencia))
				Return 0
			Case Tipo_usuario.Nuevo
				ClsDebug.AddLog(String.Format("Login <Nuevo> con parámetros [{0}] [{1}] [{2}] [{3}]", Id_maquina, Id_aplicacion, Id_licencia, Desc_licencia))
				Return 1
			Case Tipo_usuario.Activo ' se ha reconectado
				ClsDebug.AddLog(String.Format("Login <Activo> con parámetros [{0}] [{1}] [{2}] [{3}]", Id_maquina, Id_aplicacion, Id_licencia, Desc_licencia))
				Limpiar_bloqueos(Id_maquina, Id_aplicacion) 'El limpiar los bloqueos, desbloquearía al usuario que hubiera podido crear bloqueos por culpa de la desconexión
				Return 1
			Case Else
				ClsDebug.AddLog(String.Format("Login <No controlado> con parámetros [{0}] [{1}] [{2}] [{3}]", Id_maquina, Id_aplicacion, Id_licencia, Desc_licencia))
				Return 0
		End Select
	End Function

	Public Function Logout(ByVal Id_maquina As String, ByVal Id_aplicacion As String) As Integer Implements Ibloqueo.Logout
		ClsDebug.AddLog(String.Format("Logout con parámetros [{0}] [{1}]", Id_maquina, Id_aplicacion))
		Limpiar_bloqueos(Id_maquina, Id_aplicacion)
		Limpiar_usuario(Id_maquina, Id_aplicacion)
		Return 1
	End Function
	''' <summary>
	''' Version de la aplicación
	''' </summary>
	Private ReadOnly Property Version As String
		Get
			Return "1"
		End Get
	End Property
	''' <summary>
	''' Subversion de la versión de la aplicación. 
	''' </summary>
	Private ReadOnly Property Subversion As String
		Get
			Return "1"
		End Get
	End Property
	''' <summary>
	''' Devuelve el dataset con la lista de bloqueos y usuarios conectados 
	''' que se mantiene en la memoria del servicio de bloqueos instrumentado en este ejecutable
	''' </summary>
	Public ReadOnly Property DsBloqueosyUsuariosMemoria As DsBloqueos
		Get
			Return mDsBloqueos
		End Get
	End Property
	''' <summary>
	''' Envia un archivo a la ruta y nombre del fichero. Realiza el chequeo del archivo con el MD5
	''' </summary>
	Public Function Enviar_archivo(ByVal ruta As String, ByVal nombre_fit As String, ByVal fit_bin() As Byte, ByVal checksum As String) As Integer Implements Ibloqueo.Enviar_archivo
		ruta = RutaCorrecta(ruta)
		If ruta = "" Then Return 0
		Try
			Return EnviarArchivoInterno(ruta, nombre_fit, fit_bin, checksum)
		Catch ex As Exception
			ClsDebug.AddLog(String.Format("Error en Enviar_archivo con parámetros [{0}] [{1}]", ruta, nombre_fit))
			Return 0
		End Try
	End Function


	Private Function EnviarArchivoInterno(ByVal ruta As String, ByVal nombre_fit As String, ByVal fit_bin() As Byte, ByVal checksum As String) As Integer
		Dim lAppend As Boolean
		Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
		Dim lChecksum As String = BitConverter.ToString(md5.ComputeHash(fit_bin))
		If lChecksum <> checksum Then
			Return 0
		Else
			If Not My.Computer.FileSystem.DirectoryExists(ruta) Then
				Try
					My.Computer.FileSystem.CreateDirectory(ruta)
				Catch ex As Exception
					Return 0
				End Try
				If Not My.Computer.FileSystem.DirectoryExists(ruta) Then Return 0
			End If
			If nombre_fit.StartsWith("<Append>") Then
				lAppend = True
				nombre_fit = nombre_fit.Replace("<Append>", "")
			End If
			If Path.GetFileName(nombre_fit) <> nombre_fit Then Return 0
			Try
				My.Computer.FileSystem.WriteAllBytes(ruta & "\" & nombre_fit, fit_bin, lAppend)
				Return 1
			Catch ex As Exception
				Return 0
			End Try
		End If
	End Function
	''' <summary>
	''' Lee el archivo o ejecuta la orden indicada en el nombre y devuelve el resultado en bytes.
	''' Realiza el chequeo con el MD5
	''' </summary>
	Public Function Recibir_archivo(ByVal ruta As String, ByVal nombre_fit As String, ByRef checksum As String) As Byte() Implements Ibloqueo.Recibir_archivo
		ruta = RutaCorrecta(ruta)
		If ruta = "" Then Return Nothing
		Try
			Return RecibirArchivoInterno(ruta, nombre_fit, checksum)
		Catch ex As Exception
			ClsDebug.AddLog(String.Format("Error en Recibir_archivo con parámetros [{0}] [{1}]", ruta, nombre_fit))
			Return Nothing
		End Try
	End Function

	Private Function RecibirArchivoInterno(ByVal ruta As String, ByVal nombre_fit As String, ByRef checksum As String) As Byte()
		Dim MaxByteLectura As Integer = 67108860
		Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
		'No es lo mas ortodoxo ni lo mas limpio, usamos el prefijo del nombre del fichero para indicar la orden a realizar
		If nombre_fit.StartsWith("<FileExists>") Then
			Dim lbuffer_bin(0) As Byte
			nombre_fit = nombre_fit.Replace("<FileExists>", "")
			If My.Computer.FileSystem.FileExists(ruta & "\" & nombre_fit) Then
				lbuffer_bin(0) = 49
			Else
				lbuffer_bin(0) = 48
			End If
			Dim lhash() As Byte = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		ElseIf nombre_fit.StartsWith("<GetFiles>") Then 'Obtiene los archivos de un subdirectorio, esperando que haya un mínimo de dos palabras separadas por > 
			Dim lbuffer_bin() As Byte
			Dim lRtaFiles As String
			Dim lhash As Byte()
			nombre_fit = nombre_fit.Replace("<GetFiles>", "")
			Dim FilesRtA As String() = nombre_fit.Split(CChar(">"))
			If FilesRtA.GetUpperBound(0) < 1 Then Return Nothing 'Sólo se esperan dos palabras en la cadena. Patrón y SearchOption
			FilesRtA = System.IO.Directory.GetFiles(ruta, FilesRtA(0), CType(FilesRtA(1), System.IO.SearchOption))
			'Unir con el String.Join
			lRtaFiles = String.Join(">", FilesRtA)
			'Pasar a bytes en UTF8
			lbuffer_bin = System.Text.Encoding.UTF8.GetBytes(lRtaFiles)
			lhash = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		ElseIf nombre_fit.StartsWith("<RenameFile>") Then
			Dim lbuffer_bin(0) As Byte
			Dim lhash() As Byte
			nombre_fit = nombre_fit.Replace("<RenameFile>", "")
			Dim NamesFile As String() = nombre_fit.Split(CChar("|"))
			If NamesFile.Length < 2 Then Return Nothing
			If My.Computer.FileSystem.FileExists(ruta & "\" & NamesFile(0)) Then
				My.Computer.FileSystem.RenameFile(ruta & "\" & NamesFile(0), NamesFile(1))
				lbuffer_bin(0) = 49
			Else
				lbuffer_bin(0) = 48
			End If
			lhash = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		ElseIf nombre_fit.StartsWith("<DeleteFile>") Then
			Dim lbuffer_bin(0) As Byte
			Dim lhash() As Byte
			nombre_fit = nombre_fit.Replace("<DeleteFile>", "")
			If My.Computer.FileSystem.FileExists(ruta & "\" & nombre_fit) Then
				My.Computer.FileSystem.DeleteFile(ruta & "\" & nombre_fit)
				lbuffer_bin(0) = 49
			Else
				lbuffer_bin(0) = 48
			End If
			lhash = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		ElseIf nombre_fit.StartsWith("<DeleteDirectory>") Then
			Dim lbuffer_bin(0) As Byte
			Dim lhash() As Byte
			Try
				My.Computer.FileSystem.DeleteDirectory(ruta, DeleteDirectoryOption.DeleteAllContents)
				lbuffer_bin(0) = 49
			Catch ex As Exception
				lbuffer_bin(0) = 48
			End Try
			lhash = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		ElseIf nombre_fit.StartsWith("<CreateDirectory>") Then
			Dim lbuffer_bin(0) As Byte
			Dim lhash() As Byte
			If Not My.Computer.FileSystem.DirectoryExists(ruta) Then
				Try
					My.Computer.FileSystem.CreateDirectory(ruta)
					lbuffer_bin(0) = 49
				Catch ex As Exception
					lbuffer_bin(0) = 48
				End Try
			Else
				lbuffer_bin(0) = 49
			End If
			lhash = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		ElseIf nombre_fit.StartsWith("<DirectoryExist>") Then
			Dim lbuffer_bin(0) As Byte
			Dim lhash() As Byte
			If Not My.Computer.FileSystem.DirectoryExists(ruta) Then
				lbuffer_bin(0) = 48
			Else
				lbuffer_bin(0) = 49
			End If
			lhash = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		ElseIf nombre_fit.StartsWith("<Copy>") Then
			Dim lbuffer_bin(0) As Byte
			Dim lhash() As Byte
			Try
				nombre_fit = nombre_fit.Replace("<Copy>", "")
				If Not My.Computer.FileSystem.DirectoryExists(ruta) Then My.Computer.FileSystem.CreateDirectory(ruta)
				My.Computer.FileSystem.CopyFile(nombre_fit, ruta & "\" & My.Computer.FileSystem.GetName(nombre_fit))
				lbuffer_bin(0) = 49
			Catch ex As Exception
				lbuffer_bin(0) = 48
			End Try
			lhash = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		ElseIf nombre_fit.StartsWith("<CopyFiles>") Then
			Dim lbuffer_bin(0) As Byte
			Dim lhash() As Byte
			Dim lFilesSplit As String()
			Dim lFiles As ReadOnlyCollection(Of String)
			Dim lnuevorutaFit As String
			nombre_fit = nombre_fit.Replace("<CopyFiles>", "")
			'Deben venir el directorio de origen y el de destino separados por |
			lFilesSplit = nombre_fit.Split(CChar("|"))
			If lFilesSplit.GetUpperBound(0) < 1 Then Return Nothing 'No esperamos solo una cadena
			Try
				If Not My.Computer.FileSystem.DirectoryExists(lFilesSplit(0)) Then Return Nothing
				If Not My.Computer.FileSystem.DirectoryExists(lFilesSplit(1)) Then My.Computer.FileSystem.CreateDirectory(lFilesSplit(1))
				lFiles = My.Computer.FileSystem.GetFiles(lFilesSplit(0), FileIO.SearchOption.SearchTopLevelOnly)
				For linc As Integer = 0 To lFiles.Count - 1
					If lFiles(linc).ToLower.Contains(".mdf") OrElse lFiles(linc).ToLower.Contains(".ldf") Then
						Continue For
					End If
					lnuevorutaFit = lFilesSplit(1) & "\" & My.Computer.FileSystem.GetName(lFiles(linc))
					My.Computer.FileSystem.CopyFile(lFiles(linc), lnuevorutaFit, True)
				Next
				lbuffer_bin(0) = 49
			Catch ex As Exception
				lbuffer_bin(0) = 48
			End Try
			lhash = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		ElseIf nombre_fit.StartsWith("<CopyDirectories>") Then
			Dim lbuffer_bin(0) As Byte
			Dim lhash() As Byte
			Dim lDirectoriesSplit As String()
			nombre_fit = nombre_fit.Replace("<CopyDirectories>", "")
			'Deben venir el directorio de origen y el de destino separados por |
			lDirectoriesSplit = nombre_fit.Split(CChar("|"))
			If lDirectoriesSplit.GetUpperBound(0) < 1 Then Return Nothing
			Try
				My.Computer.FileSystem.CopyDirectory(lDirectoriesSplit(0), lDirectoriesSplit(1), True)
				lbuffer_bin(0) = 49
			Catch ex As Exception
				lbuffer_bin(0) = 48
			End Try
			lhash = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		ElseIf nombre_fit.StartsWith("<GetDirectories>") Then 'Obtiene los subdirectorios de la ruta separados por >
			Dim lbuffer_bin() As Byte
			Dim lRtaDirectories As String
			Dim lDirectories As String()
			Dim lhash() As Byte

			lDirectories = System.IO.Directory.GetDirectories(ruta)
			lRtaDirectories = String.Join(">", lDirectories)
			lbuffer_bin = System.Text.Encoding.UTF8.GetBytes(lRtaDirectories)
			lhash = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		ElseIf nombre_fit.StartsWith("<GetFileLength>") Then
			Dim lbuffer_bin() As Byte
			Dim lhash() As Byte
			Dim llength As Long
			Try
				llength = My.Computer.FileSystem.GetFileInfo($"{ruta}").Length
			Catch ex As Exception
				llength = 0
			End Try

			lbuffer_bin = System.Text.Encoding.UTF8.GetBytes(llength.ToString("0"))
			lhash = md5.ComputeHash(lbuffer_bin)
			checksum = BitConverter.ToString(lhash)
			Return lbuffer_bin
		Else
			Dim lFichero As FileStream = Nothing
			Dim lcomprimirfichero As Boolean = False
			Try
				Dim lFile As FileInfo = My.Computer.FileSystem.GetFileInfo(ruta & "\" & nombre_fit)
				If Not lFile.Exists Then Return Nothing
				If String.IsNullOrEmpty(checksum) Then
					If lFile.Length > MaxByteLectura Then Return Nothing
					Dim lbuffer_bin() As Byte = My.Computer.FileSystem.ReadAllBytes(lFile.FullName)
					Dim lhash() As Byte = md5.ComputeHash(lbuffer_bin)
					checksum = BitConverter.ToString(lhash)
					Return lbuffer_bin
				Else
					lFichero = lFile.OpenRead
				End If
			Catch ex As Exception
				Return Nothing
			End Try
			Try
				Dim lSplit() As String = checksum.Split(CChar(":"))
				Dim lPosicion As Long = Long.Parse(lSplit(0))
				lFichero.Position = lPosicion
				lcomprimirfichero = lSplit(1).CompareTo("S") = 0
				Dim lMemory As New MemoryStream
				Dim ldataread As Integer = 0
				Dim lbuffer_bin(524288) As Byte 'Los bloques siempre de 512k
				Dim ltotalread As Integer = 0
				Dim lStreamMemory As Stream
				If lcomprimirfichero Then
					lStreamMemory = New GZipStream(lMemory, CompressionMode.Compress)
				Else
					lStreamMemory = lMemory
				End If
				Dim lfinfichero As Boolean = False
				Do
					ldataread = lFichero.Read(lbuffer_bin, 0, lbuffer_bin.Length)
					If ldataread = Nothing Then
						lfinfichero = True
						Exit Do
					End If
					lStreamMemory.Write(lbuffer_bin, 0, ldataread)
					ltotalread += ldataread
				Loop While ltotalread < MaxBufferComunicacion
				lFichero.Close()
				lFichero.Dispose()
				lStreamMemory.Close()
				lMemory.Close()
				Dim lfichero_bin As Byte() = lMemory.ToArray
				lStreamMemory.Dispose()
				lMemory.Dispose()
				If lfinfichero Then
					checksum = "S"
				Else
					checksum = "N"
				End If
				If Not lcomprimirfichero Then checksum = checksum & BitConverter.ToString(md5.ComputeHash(lfichero_bin))
				Return lfichero_bin
			Catch ex As Exception
				GoTo fin
			End Try
fin:
			lFichero.Close()
			lFichero.Dispose()
			Return Nothing
		End If
	End Function

	Private Function RutaCorrecta(ByVal sRuta As String) As String
		If mUnidadWCF = "" Then Return ""
		sRuta = sRuta.Trim
		If sRuta.StartsWith("\\") Then Return ""
		If My.Computer.FileSystem.DirectoryExists(sRuta) Then Return sRuta
		Dim lLaboratorio As String = ""
		Dim lRutaSplit As String() = sRuta.Split(CChar("\"))
		If lRutaSplit.GetUpperBound(0) > 0 Then
			lLaboratorio = lRutaSplit(1).ToUpper
		End If
		If lLaboratorio.StartsWith("BDP-NET") OrElse lLaboratorio.StartsWith("KDI-NET") OrElse lLaboratorio.StartsWith("BKI-NET") Then ' La base de datos estará situada en BDP-NET, KDI-NET o BKI-NET
			Dim lFitRutasplit As String() = sRuta.Split(CChar(":"))
			If lFitRutasplit.Length < 2 Then Return ""
			If mUnidadWCF <> lRutaSplit(0) Then sRuta = mUnidadWCF & lFitRutasplit(1)
		End If
		Return sRuta
	End Function
End Class
