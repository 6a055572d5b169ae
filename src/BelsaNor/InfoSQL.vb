Imports System.Management
Imports Microsoft.Win32
Imports BelsaNor.ROOT.CIMV2
Imports System.ServiceProcess

Public Module InfoSQL
    'A modo de compartición de constantes, registros y versiones requeridos

    Public PuertoRENVEREL As String = "60012"
    Public VersionMinimaSQL As Integer = 2019
    Public sInstanciaRenverelSoftware As String = "BDPSOFTWARECF"
    ''' <summary>
    ''' These interpolated paths are built once when the module initializes; changing
    ''' sInstanciaRenverelSoftware afterwards updates neither them nor sServicioRenverelSoftware.
    ''' </summary>
    Public RutaPuertoGet As String = $"SOFTWARE\Microsoft\Microsoft SQL Server\{sInstanciaRenverelSoftware}\MSSQLServer\SuperSocketNetLib\Tcp"
    ''' <summary>
    ''' &lt;ID_Instancia&gt; is literal text, not interpolated; the path points nowhere until it is
    ''' replaced.
    ''' </summary>
    Public RutaPuertoSet As String = "SOFTWARE\Microsoft\Microsoft SQL Server\<ID_Instancia>\MSSQLServer\SuperSocketNetLib\Tcp\IPAll"
    Public RutaBusquedaNumeroInstancia As String = "SOFTWARE\Microsoft\Microsoft SQL Server\Instance Names\SQL"
    Public CampoPuerto As String = "TcpPort"
    Public RutaVersionGet As String = $"SOFTWARE\Microsoft\Microsoft SQL Server\{sInstanciaRenverelSoftware}\MSSQLServer\CurrentVersion"
    Public CampoVersion As String = "CurrentVersion"

    ''' <summary>
    ''' A named instance runs as service MSSQL$&lt;instance&gt;; service names match regardless of
    ''' case.
    ''' </summary>
    Public sServicioRenverelSoftware As String = $"Mssql${sInstanciaRenverelSoftware}"
    Public WMI_SQL_2005 As String = "root\Microsoft\SqlServer\ComputerManagement"
    Public WMI_SQL_2008 As String = "root\Microsoft\SqlServer\ComputerManagement10"
    Public WMI_SQL_2012 As String = "root\Microsoft\SqlServer\ComputerManagement11"
    Public WMI_SQL_2019 As String = "root\Microsoft\SqlServer\ComputerManagement15"
    ''' <summary>
    ''' Order matters: both WMI lookups below walk these namespaces oldest first and stop at the
    ''' first match.
    ''' </summary>
    Public _
        WMI_SQL() As String = {WMI_SQL_2005, WMI_SQL_2008, WMI_SQL_2012,
                               WMI_SQL_2019}

    ''' <summary>
    ''' Existe tells whether the service is installed; a missing service returns False here, just
    ''' like a stopped one.
    ''' </summary>
    Public Function InstanciaRenverelSoftwareActiva(ByRef Existe As Boolean) As Boolean
        Return InfoWindowsServices.EstadoDelServicio(sServicioRenverelSoftware, Existe) = ServiceControllerStatus.Running

    End Function

    ''' <summary>
    ''' Maps the major number of CurrentVersion to a release year, e.g. "15.0.2000.5" gives "15" and
    ''' then 2019. Every path that reaches no Return yields the Integer default 0, including a
    ''' missing key or an empty value.
    ''' </summary>
    Public Function VersionSQL() As Integer
        Dim HasException As Boolean
        Dim sVersion = TorraLiaro.LeerString(RutaVersionGet, CampoVersion, "", HasException)
        If Not HasException AndAlso sVersion IsNot Nothing OrElse sVersion <> "" Then
            Dim aExploded = sVersion.Split(New String() {"."}, StringSplitOptions.RemoveEmptyEntries)
            If aExploded.GetUpperBound(0) >= 0 Then
                Select Case aExploded(0)
                    Case "9" : Return 2005
                    Case "10" : Return 2008
                    Case "11" : Return 2012
                    Case "12" : Return 2014
                    Case "13" : Return 2016
                    Case "14" : Return 2017
                    Case "15" : Return 2019
                    Case Else
                        If Val(aExploded(0)) < 9 Then
                            Return 0
                        Else
                            Return 9999
                        End If
                End Select
            End If
        End If
    End Function
    ''' <summary>
    ''' A missing key or value gives 0; the error flag is discarded.
    ''' </summary>
    Public Function PuertoUtilizado_TorraLiaro() As Integer
        Return TorraLiaro.LeerInteger(RutaPuertoGet, CampoPuerto, 0, Nothing)
    End Function

    ''' <summary>
    ''' An absent namespace gives an empty list. A value that is not a number throws, and the next
    ''' namespace is tried. 0 means no namespace gave a port.
    ''' </summary>
    Public Function PuertoUtilizado_InfoWMI() As Integer
        Dim Lista As List(Of ManagementObject) = Nothing
        For Each sWMI_NameSpace In WMI_SQL
            Try
                Lista = ListaManagementObject(sWMI_NameSpace,
                                              "select * FROM ServerNetworkProtocolProperty WHERE " +
                                              "ProtocolName = 'Tcp' AND " +
                                              "PropertyName = 'TcpPort' AND " +
                                              "IPAddressName = 'IPAll' AND " +
                                              "InstanceName = '" + sInstanciaRenverelSoftware +
                                              "'")

                For Each mo In Lista
                    Return CType(
                        mo.GetPropertyValue("PropertyStrVal").ToString,
                        Integer)
                Next
            Catch ex As Exception
            End Try
        Next

        Return 0
    End Function

    ''' <summary>
    ''' Returns the whole INSTANCEID value of the first property that contains the instance name
    ''' (case-sensitive), or "" if none does.
    ''' </summary>
    Public Function NombreInstanciaBDPSOFTWARE_InfoWMI() As String
        Dim Lista As List(Of ManagementObject) = Nothing
        Try
            For Each sWMI_NameSpace In WMI_SQL
                Try
                    Lista = ListaManagementObject(sWMI_NameSpace,
                                                  "select * from SqlServiceAdvancedProperty")
                    For Each MO In Lista
                        If MO("PropertyName").ToString = "INSTANCEID" Then
                            Dim Valor = MO("PropertyStrValue").ToString
                            If Valor.Contains(sInstanciaRenverelSoftware) Then _
                                Return Valor
                        End If
                    Next

                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception
        End Try
        Return ""
    End Function

    Public Function MotoresSqlInstalablesMinXP() As List(Of Integer)
        MotoresSqlInstalablesMinXP = New List(Of Integer)

        Dim sVersion As String
        Try
            ' Normalized to two-digit parts, then cut to five characters: "6.1.7601" becomes
            ' "06.01.7601" and then "06.01", so the text comparisons below order versions.
            ' Normalization always yields at least "00.00", so Substring cannot fail on short
            ' input.
            sVersion = InfoVersion.NormalizaCadenaVersion(InfoOS.Version()).Substring(0, 5)
        Catch ex As Exception
            Return MotoresSqlInstalablesMinXP
        End Try

        ' Versions up to and including 06.01 get 2005.
        If sVersion <= "06.01" Then MotoresSqlInstalablesMinXP.Add(2005)

        'Si xp tiene instalados los siguientes paquetes framework 4.5.1 , 4.5.2, 4.6,4.6.1,4.6.2,
        '4.7,4.7.1,4.7.2 y sobre win XP SP3 puede instalar sql server 2012 version 11.0.3000.0
        'en adelante.
        If sVersion >= "06.02" Then
            MotoresSqlInstalablesMinXP.Add(2012)
        ElseIf sVersion = "06.01" Then
            ' Exactly 06.01 gets 2012 only when some installed framework normalizes to "04.05" or
            ' above; Exit For keeps 2012 from being added twice.
            Dim lista = InfoFramework.DameListaFrameworks()

            For Each framework In lista
                If InfoVersion.NormalizaCadenaVersion(framework.Version) >= "04.05" Then
                    MotoresSqlInstalablesMinXP.Add(2012)
                    Exit For
                End If
            Next
        End If

    End Function

    ''' <summary>
    ''' 2012 is always offered. 2019 needs 64-bit Windows, major version 10 or above and ReleaseId
    ''' above 1507. If VersionNT or the bitness query fails, those read 0 and only 2012 remains.
    ''' </summary>
    Public Function MotoresSqlInstalablesMinWin7() As List(Of Integer)
        MotoresSqlInstalablesMinWin7 = New List(Of Integer)
        'en el caso de win7 con sp1 va todo y sin sp, nada. En net4.5 si se detecta 32b, dará un error
        'aunque se trate de 64b. El error es de net, no nuestro. Es un tema del instalador de sql server,
        'hay que esperar a que se actualice. Este hilo es el triste error.
        'https://social.msdn.microsoft.com/Forums/en-US/bb84ccb6-432a-4c13-8b0a-d14cfcda2388/setup-failure-while-install-sql-server-2014-on-win-7-64-bits?forum=sqlsetupandupgrade
        'Las versiones sin errores reportados son 12 y 14
        'En cualquier caso, nosotros nos cubrimos las espaldas para net 4.5, cubriendo 32b para win7/xp

        Dim MajorVersion As Integer
        Dim MinorVersion As Integer
        Dim Build As Integer
        Dim ReleaseID As Integer
        InfoOS.VersionNT(MajorVersion, MinorVersion, Build, ReleaseID)

        MotoresSqlInstalablesMinWin7.Add(2012)
        If InfoOS.BitsDelSistemaOperativo() = 64 AndAlso MajorVersion >= 10 AndAlso ReleaseID > 1507 Then 'Es win 10, y el Release de aniversario de win10 nos avisa de que el instalador ya es capaz de detectar bien el so de 64b
            MotoresSqlInstalablesMinWin7.Add(2019)
        End If
    End Function
End Module
