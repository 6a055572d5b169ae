' Builds the installer's shared configuration at start-up. InicializaConfiguracion chooses the
' working folder and detects the product group from marker .ini files. It then sets that group's
' prerequisite flags and folder name. After that it fills the remaining module fields in a fixed
' order: version and date, prerequisite paths, the application and firewall lists from XML, and
' finally the certificate in the current user's RENVEREL store. The XML loaders and the
' certificate steps swallow errors, so setup continues with partial data. The module also holds a
' line encoder that turns text into checksummed digit blocks between random padding.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Security.Cryptography.X509Certificates


Module InstaladorConfig
    ''' <summary>
    ''' Default group, kept when no marker .ini file is found in the setup folder.
    ''' </summary>
    Public GrupoInstalacion As TipoGrupoInstalacion = TipoGrupoInstalacion.TpvNet
    Public KdiAtencion As String = "¡ A T E N C I Ó N !"
    Public Marca As String = "Renverel-Net"
    Public VersionInstalador As Decimal = 9.1D
    ''' <summary>
    ''' Working folder, kept without a trailing backslash; every path built below starts from it.
    ''' </summary>
    Public DirectorioSetup As String
    Public DirectorioSalida As String
    ''' <summary>
    ''' Stays empty when no Version-*.txt file is found, which makes the application and firewall
    ''' list loaders return early.
    ''' </summary>
    Public sVersion As String = ""
    ''' <summary>
    ''' Numeric form of sVersion as parsed by Val, which reads only the leading number with a period
    ''' as decimal point, so "9.1b" gives 9.1.
    ''' </summary>
    Public Version As Double = 0.0
    Public Fecha As Date
    Public PathPrerrequisitos As String

    ''' <summary>
    ''' Folder name looked for by _ComponerPathPrerrequisitos; replaced per group in
    ''' InicializaConfiguracion before that search runs.
    ''' </summary>
    Private CarpetaPrerrequisitos As String = "_PrerrequisitosV2"
    Private CarpetaPrerrequisitosRED As String = "Instal"
    ''' <summary>
    ''' Set to the Instal subfolder of the working folder when it exists, otherwise empty.
    ''' </summary>
    Public PathPrerrequisitosRED As String
    ''' <summary>
    ''' Prerequisite flags start False; InicializaConfiguracion switches some of them according to
    ''' the installation group.
    ''' </summary>
    Public PrerequisitoWin7Minimo As Boolean
    Public PrerequisitoWin7SP1Minimo As Boolean
    Public PrerequisitoWin10Minimo As Boolean
    Public PrerequisitoSQL_TPV_VersionesIncompatibles As Boolean
    Public PrerequisitoCrystal As Boolean
    Public PrerequisitoCrystalSAP As Boolean
    Public PrerequisitoNetFramework35 As Boolean
    Public PrerequisitoNetFramework47 As Boolean
    Public PrerequisitoNetFramework472 As Boolean
    Public PrerequisitoNetNetCore As Boolean
    Public PrerequisitoSQL_TpvXP As Boolean
    Public PrerequisitoSQL_TpvWin7 As Boolean
    Public PrerequisitoSQL_TpvWin10 As Boolean
    Public PrerequisitoSQL_Hotel As Boolean
    ''' <summary>
    ''' Starts empty and keeps its previous content when Applications.xml is missing or cannot be
    ''' deserialized.
    ''' </summary>
    Public ListaAplicaciones As New List(Of InfoAplicacion)
    Public FicheroApps As String = "Applications.xml"

    ''' <summary>
    ''' Same loading rules as ListaAplicaciones, read from Firewall.xml as a list of strings.
    ''' </summary>
    Public ListaFirewall As New List(Of String)

    Public FicheroFirewall As String = "Firewall.xml"

    Public Idioma As TipoIdioma = TipoIdioma.Castellano

    Public Sub InicializaConfiguracion()
        ' Falls back to the executable's folder; only the first command-line argument is
        ' considered, and only when it names an existing directory.
        DirectorioSetup = My.Application.Info.DirectoryPath

        'Realiza un control por si llegan parametros al ejecutar Setup
        'para determinar cual es el directorio de trabajo
        If (My.Application.CommandLineArgs.Count > 0) Then
            Dim sPath As String = My.Application.CommandLineArgs(0)
            If (Not String.IsNullOrEmpty(sPath)) Then
                If (My.Computer.FileSystem.DirectoryExists(sPath)) Then
                    DirectorioSetup = sPath
                End If
            End If
        End If

        'Elimina posibles '\' al final de la ruta de directorio.
        If DirectorioSetup.EndsWith("\") Then
            DirectorioSetup = DirectorioSetup.Substring(0, DirectorioSetup.Length - 1)
        End If
        DirectorioSalida = BelsaNor.InfoOS.SystemDrive() & "\" & Marca
        'Aplicación que se está instalando, puede ser TPV-NET, HOTEL-NET o ANALYTICS
        If My.Computer.FileSystem.FileExists(DirectorioSetup & "\ANALYTICS.ini") Then
            GrupoInstalacion = TipoGrupoInstalacion.Analytics
        End If
        If My.Computer.FileSystem.FileExists(DirectorioSetup & "\HOTEL.ini") Then
            GrupoInstalacion = TipoGrupoInstalacion.HotelNet
        End If
        If My.Computer.FileSystem.FileExists(DirectorioSetup & "\TPV.ini") Then
            GrupoInstalacion = TipoGrupoInstalacion.TpvNet
        End If

        'Determina los prerrequisitos a mostrar o comprobar.
        Select Case GrupoInstalacion
            Case TipoGrupoInstalacion.TpvNet
                CarpetaPrerrequisitos = "_PrerrequisitosV2"
                PrerequisitoSQL_TPV_VersionesIncompatibles = True
                PrerequisitoCrystalSAP = True
                PrerequisitoWin10Minimo = True
                PrerequisitoNetFramework472 = True
                PrerequisitoNetNetCore = True
                PrerequisitoSQL_TpvWin10 = True
            Case TipoGrupoInstalacion.HotelNet
                CarpetaPrerrequisitos = "_PrerrequisitosV1"
                PrerequisitoWin7Minimo = True
                PrerequisitoNetFramework47 = True
                PrerequisitoSQL_Hotel = True
            Case TipoGrupoInstalacion.Analytics
                CarpetaPrerrequisitos = "_PrerrequisitosV2"
                PrerequisitoSQL_TPV_VersionesIncompatibles = True
                PrerequisitoCrystalSAP = False
                PrerequisitoWin10Minimo = True
                PrerequisitoNetFramework472 = False
                PrerequisitoNetNetCore = True
                PrerequisitoSQL_TpvWin10 = True
        End Select

        ' Order matters: the version must be read before the two XML loaders, which skip while
        ' sVersion is empty, and CarpetaPrerrequisitos must already be set by the Select Case
        ' before the path search.
        _ExtraeVersion_y_Fecha(DirectorioSetup)
        _ComponerPathPrerrequisitos(DirectorioSetup)
        _ComponerPathPrerrequisitosRED(DirectorioSetup)
        _AplicacionesInstalables(DirectorioSetup)
        _AplicacionesConFirewall(DirectorioSetup)
        _GestionAlmacenRENVEREL()
    End Sub

    Private Sub _ExtraeVersion_y_Fecha(DirectorioRaiz As String)
        ' With no folder or no Version-*.txt, sVersion stays empty and Fecha keeps its value; when
        ' several files match, only the first one returned is used.
        If Not My.Computer.FileSystem.DirectoryExists(DirectorioRaiz) Then
            Return
        End If

        Dim col0 As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        col0 = My.Computer.FileSystem.GetFiles(DirectorioRaiz, FileIO.SearchOption.SearchTopLevelOnly, "Version-*.txt")
        If col0.Count = 0 Then Return
        Dim fich As String = col0(0)
        Dim sTexto As String = My.Computer.FileSystem.ReadAllText(fich).Trim()
        ' The text returned by zDesEncriptaLinea must hold the day in characters 0-1, the month in
        ' 3-4, the four-digit year in 6-9 and the version from character 10 on; characters 2 and 5
        ' are never checked.
        Dim sTextoDes As String = zDesEncriptaLinea(sTexto)

        sVersion = sTextoDes.Substring(10)
        Version = Val(sVersion)

        Dim dia As Integer = CInt(sTextoDes.Substring(0, 2))
        Dim mes As Integer = CInt(sTextoDes.Substring(3, 2))
        Dim anyo As Integer = CInt(sTextoDes.Substring(6, 4))
        ' New Date throws if the day and month do not form a valid date for that year.
        Fecha = New Date(anyo, mes, dia)
    End Sub

    Private Sub _AplicacionesInstalables(DirectorioRaiz As String)
        ' Skipped while no version was read; when the file exists, a deserialization error is
        ' swallowed and the list keeps its earlier value, and a Nothing result is replaced by an
        ' empty list.
        If (sVersion = "") Then Return

        'Formación del path teórico que debería de tener
        Dim FicheroAplicaciones As String = DirectorioRaiz & "\" & FicheroApps

        If My.Computer.FileSystem.FileExists(FicheroAplicaciones) Then
            Try
                Dim serializer As New XmlSerializer(GetType(List(Of InfoAplicacion)))
                Using strmrd As New StreamReader(FicheroAplicaciones)
                    ListaAplicaciones = DirectCast(serializer.Deserialize(strmrd), List(Of InfoAplicacion))
                End Using
            Catch ex As Exception
            End Try
            If (ListaAplicaciones Is Nothing) Then ListaAplicaciones = New List(Of InfoAplicacion)
        End If
    End Sub

    Private Sub _AplicacionesConFirewall(DirectorioRaiz As String)
        ' Follows the same rules as _AplicacionesInstalables, for a plain list of strings.
        If (sVersion = "") Then Return

        'Formación del path teórico que debería de tener
        Dim FicheroAplicaciones As String = DirectorioRaiz & "\" & FicheroFirewall

        If My.Computer.FileSystem.FileExists(FicheroAplicaciones) Then
            Try
                Dim serializer As New XmlSerializer(GetType(List(Of String)))
                Using strmrd As New StreamReader(FicheroAplicaciones)
                    ListaFirewall = DirectCast(serializer.Deserialize(strmrd), List(Of String))
                End Using
            Catch ex As Exception
            End Try
            If (ListaFirewall Is Nothing) Then ListaFirewall = New List(Of String)
        End If
    End Sub

    Private Sub _ComponerPathPrerrequisitos(DirectorioRaiz As String)
        'Formación del path teórico que debería de tener
        Dim PathElegido As String = DirectorioRaiz & "\" & CarpetaPrerrequisitos

        If My.Computer.FileSystem.DirectoryExists(PathElegido) Then
            PathPrerrequisitos = PathElegido
            Return
        End If

        ' Stops without changing PathPrerrequisitos when the root is empty, a single backslash,
        ' one character long, or ends with a colon or colon-backslash, since a drive root has no
        ' siblings to search.
        If Not (DirectorioRaiz <> "" AndAlso DirectorioRaiz <> "\" AndAlso DirectorioRaiz.Length <> 1 AndAlso Not DirectorioRaiz.EndsWith(":")) _
            OrElse DirectorioRaiz.EndsWith(":\") Then
            Return
        End If

        Dim DirectorioBase As String

        ' A folder without a parent, or one whose information cannot be read, also ends the search
        ' with PathPrerrequisitos left as it was.
        Try
            Dim diAux As IO.DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo(DirectorioRaiz)
            If diAux.Parent Is Nothing Then Return
            DirectorioBase = My.Computer.FileSystem.GetParentPath(DirectorioRaiz)
        Catch ex As Exception
            Return
        End Try

        Dim col1 As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        col1 = _DameDirectorios(DirectorioBase)

        'Pasada 'rápida' en busca del path teórico
        For Each dir1 In col1
            If My.Computer.FileSystem.GetName(dir1) = CarpetaPrerrequisitos Then
                PathPrerrequisitos = dir1
                Return
            End If
        Next dir1

        'Pasada SDI: En busca del path teórico pero en 'Directorios sin Imagenes'
        For Each dir1 In col1
            Dim col2 As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
            col2 = _DameDirectorios(dir1)
            For Each dir2 In col2
                If My.Computer.FileSystem.GetName(dir2) = CarpetaPrerrequisitos Then
                    Dim dirInfo = My.Computer.FileSystem.GetDirectoryInfo(dir2)
                    If _DirectoriosValido(dirInfo) Then
                        PathPrerrequisitos = dir2
                        Return
                    End If
                End If
            Next dir2
        Next dir1
        ' Only a full search without a match clears the path; the early returns above leave it
        ' unchanged.
        PathPrerrequisitos = ""
    End Sub

    Private Sub _ComponerPathPrerrequisitosRED(DirectorioRaiz As String)
        'Formación del path teórico que debería de tener
        Dim PathElegido As String = DirectorioRaiz & "\" & CarpetaPrerrequisitosRED

        If My.Computer.FileSystem.DirectoryExists(PathElegido) Then
            PathPrerrequisitosRED = PathElegido
            Return
        End If
        PathPrerrequisitosRED = ""
    End Sub

    ''' <summary>
    ''' Returns the immediate subfolders, or an empty collection when a non-root folder fails
    ''' _DirectoriosValido or when listing throws; roots are listed without the attribute check.
    ''' </summary>
    Private Function _DameDirectorios(DirectorioBase As String) As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        Dim col As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        Try
            Dim diAux As IO.DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo(DirectorioBase)
            If diAux.Parent IsNot Nothing Then
                If Not _DirectoriosValido(diAux) Then Return New System.Collections.ObjectModel.ReadOnlyCollection(Of String)(New String() {})
            End If
            col = My.Computer.FileSystem.GetDirectories(DirectorioBase)
        Catch ex As Exception
            col = New System.Collections.ObjectModel.ReadOnlyCollection(Of String)(New String() {})
        End Try
        Return col
    End Function

    ''' <summary>
    ''' A folder counts as valid only when none of the Hidden, System or Compressed attributes is
    ''' set; an error reading the attributes counts as invalid.
    ''' </summary>
    Private Function _DirectoriosValido(DI As IO.DirectoryInfo) As Boolean
        Try
            Dim Atributos = DI.Attributes
            Dim NoValido As Boolean
            If (Atributos And IO.FileAttributes.Hidden) = IO.FileAttributes.Hidden Then NoValido = True
            If (Atributos And IO.FileAttributes.System) = IO.FileAttributes.System Then NoValido = True
            If (Atributos And IO.FileAttributes.Compressed) = IO.FileAttributes.Compressed Then NoValido = True
            Return Not NoValido
        Catch ex As Exception
            Return False
        End Try
    End Function

#Region " ******************* Almacen RENVEREL ******************************* "

    ''' <summary>
    ''' The certificate is imported only when no certificate with the expected serial number is in
    ''' the current user's RENVEREL store.
    ''' </summary>
    Private Sub _GestionAlmacenRENVEREL()
        If Not AlmacenRENVEREL_Check() Then
            AlmacenRENVEREL_Activa()
        End If
    End Sub

    Private Function AlmacenRENVEREL_Check() As Boolean
        ' Any exception, such as the store failing to open, is swallowed and the method returns
        ' False, which leads to an import attempt.
        Dim sNumSerie As String = zDesEncriptaLinea("31PL669933484367244382266305282310218473367249386270318218460353232360255430227475300294476302279316349283032079NK2")
        Dim store As X509Store = Nothing

        Try
            store = New X509Store("RENVEREL", StoreLocation.CurrentUser)
            store.Open(OpenFlags.ReadOnly)
            ' Returning True from inside the loop still runs the Finally block, so the store is
            ' closed on every path.
            For Each Cert As X509Certificate2 In store.Certificates
                If Cert.SerialNumber = sNumSerie Then Return True
            Next Cert
        Catch ex As Exception
        Finally
            Try
                If store IsNot Nothing Then store.Close()
            Catch ex As Exception
            End Try
        End Try
        Return False
    End Function

    Private Sub AlmacenRENVEREL_Activa()
        ' Loads the certificate with its private key from the X9KJ7R2B resource; PersistKeySet
        ' with UserKeySet keeps the key in the current user's key store, and any failure is
        ' swallowed so setup continues without the certificate.
        Dim sPass As String = zDesEncriptaLinea("ENCRYPTED_CERTIFICATE_PASSWORD")
        Try
            Dim Cert As New X509Certificate2(My.Resources.X9KJ7R2B, sPass, X509KeyStorageFlags.PersistKeySet Or X509KeyStorageFlags.UserKeySet)
            Dim store As New X509Store("RENVEREL", StoreLocation.CurrentUser)
            store.Open(OpenFlags.ReadWrite)
            store.Add(Cert)
            store.Close()
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region " ******************* Encriptar y Desencriptar ******************************* "

    ''' <summary>
    ''' Each character of the trimmed line becomes a three-digit block, framed by random padding and
    ''' keyed by a checksum; output length is 3 × length + 19, so a one-character line gives 22
    ''' characters, and blank input returns an empty string.
    ''' </summary>
    Private Function zEncriptaLinea(s As String) As String
        Dim Acumulador As String = ""
        Dim a As String = Trim(s)

        If a = "" Then Return ""

        ' Randomize reseeds Rnd from the timer, so the padding differs between calls and the same
        ' input gives different output.
        Randomize()

        Dim j As Integer
        Dim azar(4) As String
        Dim zazar(4) As String
        ' Index 0 of every array is left unused; padding letters fall in A to Z and padding
        ' numbers in 256 to 998, always three digits.
        For j = 1 To 4
            azar(j) = Chr(65 + Int(Rnd() * 26))
            zazar(j) = Trim(Str(256 + Int(Rnd() * 743)))
            zazar(j) = Right("000" & zazar(j), 3)
        Next

        Dim lon As Integer = Len(a)
        Dim v(lon) As String
        Dim x(lon) As Integer
        Dim z(lon) As String
        Dim zz(lon + 4) As String
        Dim i As Integer

        For i = 1 To lon
            v(i) = Mid(a, i, 1)
            x(i) = Asc(v(i))
        Next i

        Dim bXxX As Byte
        Dim bZzZ As Byte
        Dim bCcC As Byte
        Dim zXxX As Integer
        ' Each code is shifted by its position plus 7, then XORed with 195 plus the position; for
        ' A (65) at position 1: 65 + 1 + 7 = 73, and 73 XOR 196 = 141.
        For i = 1 To lon
            x(i) = (x(i) + i + 7) Mod 256
            bXxX = CByte(x(i))
            zXxX = CInt(195 + i)
            bZzZ = CByte(zXxX Mod 256)
            bCcC = bXxX Xor bZzZ
            x(i) = bCcC
        Next i

        ' Running sum modulo 256: each value adds the already-chained previous one, so a change in
        ' one character alters every later block.
        For i = 2 To lon
            x(i) = (x(i) + x(i - 1)) Mod 256
        Next

        For i = 1 To lon
            ' Str puts a leading space before positive numbers, hence the Trim before padding to
            ' three digits.
            z(i) = Right("000" & Trim(Str(x(i))), 3)
        Next

        zz(1) = zazar(1)
        zz(2) = zazar(2)

        For i = 1 To lon
            zz(i + 2) = z(i)
        Next i

        zz(lon + 3) = zazar(3)
        zz(lon + 4) = zazar(4)

        ' The checksum is the sum of all lon + 4 blocks, padding included, modulo 256.
        Dim cLRCe As Integer = 0
        For i = 1 To lon + 4
            cLRCe = (cLRCe + Val(zz(i))) Mod 256
        Next i

        Dim sLRCe As String = Trim(Str(cLRCe))
        sLRCe = Right("000" & sLRCe, 3)

        Dim vA As String = Mid(sLRCe, 1, 1)
        Dim vB As String = Mid(sLRCe, 2, 1)
        Dim vC As String = Mid(sLRCe, 3, 1)

        Dim t As String
        Dim u As String
        Dim digito As String
        Dim r As Integer
        ' Each digit of every block is shifted by the checksum digit at the same position, modulo
        ' 10; with checksum 047 the block 141 becomes 1+0, 4+4, 1+7, giving 188.
        For i = 1 To lon + 4
            t = zz(i)
            u = ""
            For j = 1 To 3
                digito = Mid(zz(i), j, 1)
                r = (Val(digito) + Val(Mid(sLRCe, j, 1))) Mod 10
                u = u & Trim(Str(r))
            Next j
            zz(i) = u
        Next i

        Acumulador = azar(1) & azar(2)
        For i = 1 To lon + 4
            Acumulador = Acumulador & zz(i)
        Next i
        Acumulador = Acumulador + azar(3) + azar(4)
        ' The checksum digits are split around the body: the second and third go in front, the
        ' first goes at the end.
        Acumulador = vB + vC + Acumulador + vA
        Return Acumulador
    End Function
#End Region

    ''' <summary>
    ''' Values 1 to 3 identify the product group chosen from the marker .ini files.
    ''' </summary>
    Public Enum TipoGrupoInstalacion
        TpvNet = 1
        HotelNet = 2
        Analytics = 3
    End Enum

    ''' <summary>
    ''' The module starts with Castellano (0) as its language.
    ''' </summary>
    Public Enum TipoIdioma
        Castellano = 0
        Catalan = 1
        Ingles = 2
        Frances = 3
        Euskera = 4
    End Enum
End Module
