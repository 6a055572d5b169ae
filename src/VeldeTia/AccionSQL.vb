Imports Microsoft.Win32

Public Module AccionSQL

    Private Declare Unicode Function DeleteFile Lib "kernel32" Alias "DeleteFileW" (ByVal name As String) As Boolean

    ''' <summary>
    ''' Built once, when the module is first used, so it keeps the instance name read at that
    ''' moment. The 2005 setup takes quiet-mode KEY=VALUE pairs rather than slash switches.
    ''' </summary>
    Private sParamInstall_2005 As String = "/qn ADDLOCAL=ALL INSTANCENAME=" & BelsaNor.InfoSQL.sInstanciaRenverelSoftware & " SECURITYMODE=SQL SAPWD=SA_PASSWORD_PLACEHOLDER SQLAUTOSTART=1 SQLBROWSERAUTOSTART=1 DISABLENETWORKPROTOCOLS=2"
    Private sParamInstall_2012 As String = "/QS /HIDECONSOLE /ACTION=Install /IACCEPTSQLSERVERLICENSETERMS /FEATURES=SQL /INSTANCENAME=" & BelsaNor.InfoSQL.sInstanciaRenverelSoftware & " /SECURITYMODE=SQL /SAPWD=SA_PASSWORD_PLACEHOLDER /SQLSVCSTARTUPTYPE=Automatic /BROWSERSVCSTARTUPTYPE=Automatic /TCPENABLED=1 "
    ''' <summary>
    ''' This is a function rather than a field, so the password is decoded on each call.
    ''' zDesEncriptaLinea returns an empty string when its input fails the format checks.
    ''' </summary>
    Private Function sParamInstall_2019() As String
        Dim sSAPWD As String = zDesEncriptaLinea("32HM032911274186374368356346127142219238144284251182158346150334173256228167345050759TA1")
        Return "/QS /HIDECONSOLE /ACTION=Install /IACCEPTSQLSERVERLICENSETERMS /FEATURES=SQL /INSTANCENAME=" & BelsaNor.InfoSQL.sInstanciaRenverelSoftware & " /SECURITYMODE=SQL /SAPWD=" & sSAPWD & " /SQLSVCSTARTUPTYPE=Automatic /BROWSERSVCSTARTUPTYPE=Automatic /TCPENABLED=1 "
    End Function

    '''<summary>
    ''' Instala SQL y lo configura para BDPSOFTWARE
    ''' </summary>
    ''' <param name="sExe">Ruta del EXE de instalación</param>
    ''' <param name="Version">Versión de instalación 2005, 2012 o 2019.</param>
    ''' <param name="NecesitaReiniciar">Si tras la instalación se ha de reiniciar el PC, para dar de alta la BBDD.</param>
    ''' <param name="DirectorioSetup">Ruta de trabajo del setup y similares</param>
    ''' <param name="DirectorioSalida">directorio de salida, para el archivo .bat </param>
    ''' <returns>Cadena vacía si va bien. En caso de error, el mensaje de error.</returns>
    Public Function InstalarSQL(ByVal sExe As String, ByVal Version As Integer, ByRef NecesitaReiniciar As Boolean, ByVal DirectorioSetup As String, ByVal DirectorioSalida As String, ByVal contenidoBAT As String) As String
        ' Steps run in a fixed order: setup, firewall, port utility, port script, SQL user,
        ' service check. Each step runs only if the one before it returned an empty string.
        ' The first non-empty text becomes the result.
        Dim sParamInstall As String
        Dim sRetorno As String
        Dim sResultado As String

        NecesitaReiniciar = False

        'Parametros instalación.
        Select Case Version
            Case 2005
                sParamInstall = sParamInstall_2005
            Case 2012
                sParamInstall = sParamInstall_2012
            Case 2019
                sParamInstall = sParamInstall_2019
            ' An unknown version number falls back to the 2019 switches.
            Case Else
                sParamInstall = sParamInstall_2019
        End Select

        'Llamar a la instalación.
        sRetorno = AccionShell.EsperaShell(sExe, sParamInstall)
        ' A non-empty return from EsperaShell is treated as an error text.
        If sRetorno <> "" Then
            'Algunos retorno tipo 3010 en realidad se instala correctamente,
            'pero después hay que reiniciar el PC.
            If sRetorno.Trim = "3010" OrElse sRetorno.Trim.EndsWith("3010") Then
                NecesitaReiniciar = True
                sResultado = ""
            Else
                sResultado = sRetorno
            End If

        Else
            'Config plus
            Configurar_Firewall()
            sRetorno = Configurar_PuertoSQL_UtilidadExterna(DirectorioSetup)
            If sRetorno <> "" Then
                sResultado = sRetorno
            Else
                '17-2-2023
                Copiar_BAT_JOSE(DirectorioSalida, contenidoBAT)
                sRetorno = Configurar_PuertoSQL_BAT_Jose(DirectorioSetup, contenidoBAT)
                If sRetorno <> "" Then
                    sResultado = sRetorno
                Else
                    If Not ConexRenverel.AsegurarConexionSQL() Then
                        sResultado = "ERROR ACTIVANDO EL USUARIO DE SQL"
                    Else
                        'Configuración OK, compruebo que ha instalado.
                        Dim bEncontrado, bArrancado As Boolean
                        ' bEncontrado separates "service not installed" from "installed but
                        ' stopped", so each case gets its own message.
                        bArrancado = BelsaNor.InfoSQL.InstanciaRenverelSoftwareActiva(bEncontrado)
                        If Not bEncontrado Then
                            sResultado = "NO SE HA INSTALADO EL SERVICIO SQL"
                        ElseIf Not bArrancado Then

                            sResultado = "EL SERVICIO SQL SE HA INSTALADO, PERO NO ESTÁ ACTIVO"
                        Else
                            sResultado = ""
                        End If
                    End If
                End If
            End If
        End If

        InstalarSQL = sResultado
    End Function

    Private Sub Configurar_Firewall()
        AccionFirewall.Add_Puerto("SQL Server BDPSOFTWARECF TCP 60012", BelsaNor.InfoSQL.PuertoRENVEREL, "TCP")
        AccionFirewall.Ejecutar_AccionesPendientes()
    End Sub

    ''' <summary>
    ''' Prepara el puerto renverel ejecutando la utilidad DralaVan
    ''' </summary>
    Private Function Configurar_PuertoSQL_UtilidadExterna(ByVal DirectorioSetup As String) As String
        Dim Comando As String
        Dim sRetorno As String

        ' The utility must sit in a DralaVan subfolder of DirectorioSetup.
        Comando = String.Format("{0}\DralaVan\DralaVan.exe", DirectorioSetup)

        '15-2-2023
        'TEMÓN DE SMARTSCREEN. Borra la banderita de bloqueo de la utilidad.
        BorrarInfoBloqueoSmartScreen(Comando)

        Try
            ' Arguments are "IPALL <instance> <port>". An exception message is returned as the
            ' error text, so InstalarSQL stops here.
            sRetorno = AccionShell.EsperaShell(Comando, String.Format("IPALL {0} {1}", BelsaNor.InfoSQL.sInstanciaRenverelSoftware, BelsaNor.InfoSQL.PuertoRENVEREL))
        Catch ex As Exception
            sRetorno = ex.Message
        End Try

        Configurar_PuertoSQL_UtilidadExterna = sRetorno
    End Function

    Private Sub Copiar_BAT_JOSE(ByVal DirectorioEjecucion As String, ByVal contenidoBAT As String)
        ' Every error is swallowed, so this step can never make the installation fail.
        Try
            Dim DirectorioTemporal As String = String.Format("{0}\Temp", DirectorioEjecucion)

            If Not My.Computer.FileSystem.DirectoryExists(DirectorioTemporal) Then My.Computer.FileSystem.CreateDirectory(DirectorioTemporal)

            Dim RutaBat As String = String.Format("{0}\ConfigurarPuertos.bat", DirectorioTemporal)

            My.Computer.FileSystem.WriteAllText(RutaBat, contenidoBAT, False, System.Text.Encoding.UTF8)

            '15-2-2023
            'TEMÓN DE SMARTSCREEN. Borra la banderita de bloqueo del fichero.
            BorrarInfoBloqueoSmartScreen(RutaBat)

            '21-2-2023
            'OPCION: mensaje y abrimos explorador con carpeta. Indico al usuario que lance manualmente el bat.
            MessageBox.Show($"PARA FINALIZAR LA INSTALACIÓN DE LA BASE DE DATOS DEBE EJECUTAR MANUALMENTE EL BAT: {vbCrLf & vbCrLf & RutaBat & vbCrLf & vbCrLf} AL PULSAR ACEPTAR SE ABRIRÁ UNA VENTANA DEL EXPLORADOR DE WINDOWS", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Process.Start("explorer.exe", DirectorioTemporal)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Prepara el puerto renverel ejecutando el BAT facilitado.
    ''' </summary>
    ''' <param name="DirectorioEjecucion">carpeta donde dejará el BAT y lo lanzará</param>
    ''' <param name="contenidoBAT">contenido del BAT</param>
    Private Function Configurar_PuertoSQL_BAT_Jose(ByVal DirectorioEjecucion As String, ByVal contenidoBAT As String) As String
        Dim sRetorno As String

        Try
            'Quito los pause.
            contenidoBAT = contenidoBAT.Replace("pause", "").Replace("PAUSE", "").Replace("Pause", "")


            Dim DirectorioTemporal As String = String.Format("{0}\Temp", DirectorioEjecucion)

            If Not My.Computer.FileSystem.DirectoryExists(DirectorioTemporal) Then My.Computer.FileSystem.CreateDirectory(DirectorioTemporal)

            Dim RutaBat As String = String.Format("{0}\ConfigurarPuertos.bat", DirectorioTemporal)

            ' Same file name as the manual copy. When DirectorioSetup equals DirectorioSalida,
            ' this pause-free version overwrites that copy.
            My.Computer.FileSystem.WriteAllText(RutaBat, contenidoBAT, False, System.Text.Encoding.UTF8)

            '15-2-2023
            'TEMÓN DE SMARTSCREEN. Borra la banderita de bloqueo del fichero.
            BorrarInfoBloqueoSmartScreen(RutaBat)

            sRetorno = AccionShell.EsperaShellAltaPrioridad(RutaBat, "")
        Catch ex As Exception
            sRetorno = ex.Message
        End Try

        Configurar_PuertoSQL_BAT_Jose = sRetorno
    End Function

    Private Sub BorrarInfoBloqueoSmartScreen(ByVal fichero As String)
        Try
            '15-2-2023
            'TEMÓN DE SMARTSCREEN. Borra la banderita de bloqueo del fichero.
            DeleteFile($"{fichero}:Zone.Identifier")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Se usará para ajustar el puerto dinámico sql
    ''' </summary>
    Private Function Configurar_PuertoSQL() As String
        Dim sRetorno As String = ""

        Try
            Dim nombreInstancia As String = BelsaNor.InfoSQL.NombreInstanciaBDPSOFTWARE_InfoWMI()
            If String.IsNullOrEmpty(nombreInstancia) Then
                Return "ERROR AL CONFIGURAR PUERTO SQL: INSTANCIA NO ENCONTRADA"
            End If

            ' The registry path is a template, and its placeholder is replaced by the instance
            ' found through WMI.
            Dim RutaPuerto As String = BelsaNor.InfoSQL.RutaPuertoSet.Replace("<ID_Instancia>", nombreInstancia)

            If Not AccionRegistro.EscribirString(RutaPuerto, BelsaNor.InfoSQL.CampoPuerto, BelsaNor.InfoSQL.PuertoRENVEREL) Then
                Return "Error configurando puerto SQL"
            End If

            ' Dynamic ports are cleared so that only the fixed port from the previous write
            ' applies.
            If Not AccionRegistro.EscribirString(RutaPuerto, "TcpDynamicPorts", "") Then
                Return "Error configurando puerto SQL"
            End If

            ' SQL Server reads its TCP settings at startup, so the service is stopped and
            ' started after the registry writes.
            sRetorno = AccionShell.EsperaShell("Net", "Stop " & BelsaNor.InfoSQL.sServicioRenverelSoftware)
            If sRetorno <> "" Then
                Return "ERROR PARANDO SERVICIO SQL:" & sRetorno
            End If

            sRetorno = AccionShell.EsperaShell("Net", "Start " & BelsaNor.InfoSQL.sServicioRenverelSoftware)
            If sRetorno <> "" Then
                Return "ERROR ARRANCANDO SERVICIO SQL:" & sRetorno
            End If
        Catch ex As Exception

        End Try
        Configurar_PuertoSQL = sRetorno
    End Function
    Private Function zDesEncriptaLinea(ByVal s As String) As String
        Dim l As Integer
        Dim i As Integer
        Dim L3 As Integer
        Dim L1 As Integer
        Dim Car As String
        Dim K1 As String
        Dim h As String
        Dim Letras() As String
        Dim Numeros() As String
        Dim Cadenas() As String
        Dim vNumero() As Integer
        Dim vNumeroOriginal() As Integer
        Dim lCadenas As Integer
        Dim aux1 As String
        Dim A3 As Integer
        Dim s2 As Integer
        Dim b1 As Byte
        Dim b2 As Byte
        Dim b3 As Byte

        zDesEncriptaLinea = ""
        s = Trim(s)
        l = Len(s)
        ' Valid input is 3n+19 characters for n encoded characters (2 key digits, 2 letters,
        ' n+4 groups of 3 digits, 2 letters, 1 key digit). So 22 is the minimum, for n = 1.
        If l < 22 Then Exit Function
        If (l - 4) Mod 3 <> 0 Then Exit Function

        ' Contar letras y números
        h = ""
        L3 = 0
        L1 = 0
        For i = 1 To l
            Car = Mid(s, i, 1)
            If Asc(Car) >= 48 And Asc(Car) <= 57 Then L1 = L1 + 1 : h = h & Car
            If Asc(Car) >= 65 And Asc(Car) <= 90 Then L3 = L3 + 1
        Next
        ' Only digits and uppercase A–Z are allowed.
        If L1 + L3 <> l Then Exit Function 'O no hay números o no hay letras... o hay algo error
        If L3 <> 4 Then Exit Function 'No hay 4 letras, está mal.

        ' Obtener K1
        K1 = Right(h, 1) + Left(h, 2)
        ' Obtener Cadena numerica codificada
        s = Mid(h, 3, Len(h) - 3)

        ' Separar números
        l = Len(s)
        lCadenas = l / 3
        ' Arrays are used from index 1. Cadenas and the value vectors hold only the n data
        ' groups.
        ReDim Letras(lCadenas), Numeros(lCadenas), Cadenas(lCadenas - 4), vNumero(lCadenas - 4), vNumeroOriginal(lCadenas - 4)

        'Para poder desencriptar los números en orden inverso,
        'voy a preparar las 3 cifras que corresponden a cada cadena numerica codificada al principio
        For i = 1 To lCadenas
            Letras(i) = Mid(s, (i - 1) * 3 + 1, 3)
        Next i

        ' Desencriptar números
        For i = 1 To lCadenas
            aux1 = Letras(i)
            'En Numeros(i) vamos metiendo cada valor numérico correspondiente a cada cadena
            L1 = 1
            h = ""
            Do
                Car = Mid(Letras(i), L1, 1)
                'en s2 metemos el valor numérico original, el que había antes de "codificar"
                s2 = Val(Car) - Val(Mid(K1, L1, 1))
                ' Undoes the digit-wise addition modulo 10. For example, encoded 2 with key
                ' digit 7 gives 2-7+10 = 5.
                If s2 < 0 Then s2 = s2 + 10
                'Aquí si la cosa va bien, concatenamos todas las cadenas numéricas verdaderas correspondiente
                h = h & Trim(Str(s2))
                L1 = L1 + 1
            Loop While L1 <= 3
            Numeros(i) = h
        Next i

        'Ahora hay que calcular el secreto L3, que se calcula con los números obtenidos
        L3 = 0
        For i = 1 To lCadenas
            L3 = (L3 + Val(Numeros(i))) Mod 256
        Next i
        ' De momento ignoro el secreto
        K1 = Val(K1)

        ' Cargar vector original
        L1 = 0
        For i = 1 To lCadenas
            ' The four filler groups are generated in the range 256..998. Data values are
            ' never above 255, so this test keeps only the data groups, in order.
            If Val(Numeros(i)) <= 255 Then
                'Los numeros codificados están en vNumero(L1)
                'En vNumeroOriginal(L1) se conservará el valor inicial
                L1 = L1 + 1
                Cadenas(L1) = Numeros(i)
                vNumero(L1) = Val(Cadenas(L1))
                vNumeroOriginal(L1) = vNumero(L1)
            End If
        Next i

        ' Aplicar formula de desencriptacion 1 para corregir el a222adido de la tabla
        For i = 2 To lCadenas - 4
            ' Undoes the running sum. For example, 40 after 100 gives 40-100+256 = 196. The
            ' first value is left unchanged.
            vNumero(i) = (vNumeroOriginal(i) - vNumeroOriginal(i - 1)) 'Cada número lo resto respecto del anterior
            If vNumero(i) < 0 Then vNumero(i) = vNumero(i) + 256
        Next


        ' Aplicar formula de desencriptacion 2, la segunda para corregir el a222adido
        For i = 1 To lCadenas - 4
            b1 = vNumero(i)
            A3 = (195 + i) Mod 256
            b2 = A3
            ' XOR with the same (195+i) mod 256 used by the encoder is its own inverse.
            b3 = b1 Xor b2
            vNumero(i) = b3
        Next i

        ' Aplicar formula de desencriptacion 3, la tercera para corregir el a222adido
        For i = 1 To lCadenas - 4
            ' Undoes the +i+7 offset, wrapping below zero. For example, 5 at i = 1 gives
            ' 5-8+256 = 253.
            vNumero(i) = (vNumero(i) - (i + 7))
            If vNumero(i) < 0 Then vNumero(i) = vNumero(i) + 256
        Next i

        'Montamos la cadena completa (original)
        For i = 1 To lCadenas - 4
            zDesEncriptaLinea = zDesEncriptaLinea & Chr(vNumero(i))
        Next i
    End Function

    Private Function zEncriptaLinea(ByVal s As String) As String
        Dim h As String
        Dim i As Integer
        Dim L2 As Integer
        Dim L1 As Integer
        Dim Letras(4) As String, Numeros(4) As String
        Dim vNumero() As Integer, LetrasK() As String
        Dim A1 As Byte
        Dim vCadenas() As String
        Dim CadenaSuma As Integer
        Dim cAux1, K1 As String
        Dim KC, A2, A3 As String

        '''''CONSERVACION: En una primera implementación, el secreto tenía 2 letras.
        '''''Era un desastre, fácilmente detectable

        zEncriptaLinea = ""
        s = Trim(s)
        ' Blank or empty input returns an empty string.
        If s = "" Then Exit Function

        ' Generar 4 secretos
        'Letras mayúsculas y números de tres cifras
        Randomize
        For i = 1 To 4
            Letras(i) = Chr(65 + Int(Rnd * (90 - 65 + 1)))
            ' Fillers lie between 256 and 998, always 3 digits, so the decoder can tell them
            ' from data bytes.
            Numeros(i) = Trim(Str(256 + Int(Rnd * (999 - 256))))
            Numeros(i) = Right("000" & Numeros(i), 3)
        Next

        ' Codificar cadena
        L1 = Len(s)
        Dim aCadena() As String
        ReDim aCadena(L1), vNumero(L1), LetrasK(L1), vCadenas(L1 + 4)
        For i = 1 To L1
            aCadena(i) = Mid(s, i, 1)
            vNumero(i) = Asc(aCadena(i))
        Next i

        ' Calcular numeros a partir de caracteres
        'Hay varios pasos
        'PASO 1: Sumar una constante. Si no se suma no tiene un peso relevante para el ataque
        'PASO 2: Encriptar cada número inicialmente. Aqui se varía toda la tabla porque se cambia
        '        el valor del carácter. Sin la aportación de otro carácter la seguridad sería inútil
        '        Se hace codificación XOR para simplificar el proceso simétrico
        'PASO 3: Sumar con lo que le precede, esto garantiza la variación de TODA la cadena. Si se
        '        trasladara la tabla hacia arriba o abajo variaría también toda la cadena, con lo que
        '        para el desencriptador esto sería indiferente, esta medida ESTABILIZA EL PROCESO,
        '        igual que los dos secretos que aportaremos al principio y ganamos en seguridad.

        'Cada valor  (V+f+7) siendo f la posición, v el valor inicial del carácter
        'Cada valor  (V+f+7) XOR (195+f) siendo 195 el valor previo a la primera letra
        'Suma acumulada Modulo 256 con el valor anterior.
        For i = 1 To L1
            ' Per character: (code + i + 7) mod 256, then XOR with (195 + i) mod 256.
            vNumero(i) = (vNumero(i) + i + 7) Mod 256
            Dim b1 As Byte = vNumero(i)
            Dim b2 As Byte = (195 + i) Mod 256
            Dim b3 As Byte = b1 Xor b2
            vNumero(i) = b3
        Next

        For i = 2 To L1
            ' Chaining each value to the previous one means a change in one character alters
            ' every later group.
            vNumero(i) = (vNumero(i) + vNumero(i - 1)) Mod 256
        Next i

        'Tienen que ser tres posiciones
        For i = 1 To L1
            ' Pads to 3 digits. For example, 7 becomes "007". The decoder depends on fixed
            ' 3-digit groups.
            LetrasK(i) = Right("000" & Trim(Str(vNumero(i))), 3)
        Next i

        'Creo una cadena de texto con:
        ' Prepend(1)
        ' Prepend(2)
        ' Letras K de la cadena enviada
        ' Append(3)
        ' Append(4)
        vCadenas(1) = Numeros(1)
        vCadenas(2) = Numeros(2)
        For i = 1 To L1
            vCadenas(i + 2) = LetrasK(i)
        Next i
        vCadenas(L1 + 3) = Numeros(3)
        vCadenas(L1 + 4) = Numeros(4)

        ' Calcular secreto
        CadenaSuma = 0
        ' The key is the sum of all groups modulo 256, written as 3 digits. For example, a sum
        ' of 1300 gives 20, which becomes "020".
        For i = 1 To L1 + 4
            CadenaSuma = (CadenaSuma + Val(vCadenas(i))) Mod 256
        Next i
        K1 = Trim(Str(CadenaSuma))
        K1 = Right("000" & K1, 3)

        ' Insertar secreto caracter a caracter
        KC = Mid(K1, 1, 1)
        A2 = Mid(K1, 2, 1)
        A3 = Mid(K1, 3, 1)
        For i = 1 To L1 + 4
            cAux1 = vCadenas(i)
            Dim aKupdate As Integer
            Dim pp1 As String = ""
            L2 = 1
            Do
                ' Adds the key digit by digit modulo 10. For example, "254" with key "020"
                ' gives "274".
                aKupdate = (Val(Mid(vCadenas(i), L2, 1)) + Val(Mid(K1, L2, 1))) Mod 10
                pp1 = pp1 & Trim(Str(aKupdate))
                L2 = L2 + 1
            Loop While L2 <= 3
            vCadenas(i) = pp1
        Next i

        ' Concatenar codigos y secretos
        zEncriptaLinea = Letras(1) & Letras(2)
        For i = 1 To L1 + 4
            zEncriptaLinea = zEncriptaLinea & vCadenas(i)
        Next i
        zEncriptaLinea = zEncriptaLinea & Letras(3) & Letras(4)

        '4-8-2009 NUEVO FINAL
        'El secreto pasa al final
        zEncriptaLinea = A2 & A3 & zEncriptaLinea & KC

    End Function
End Module
