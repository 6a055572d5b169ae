' Supplies the settings and helpers that the TicketBAI platform variants share. The constructor
' sets fixed field lengths and certificate OID lists, and the class also provides
' invariant-culture formatting of amounts, dates and times, checks on invoice series and number,
' and discovery of device serial numbers. Device discovery merges three sources into one
' dictionary keyed by a formatted ID: debug IDs from the caller, network adapters read through WMI
' by LeerTarjetas and the property helpers, and active non-loopback interfaces from
' NetworkInterface. Identifier sublines are delegated to CalculoIdentificativo_TicketBAI.
Imports System.Security.Cryptography.X509Certificates

Friend MustInherit Class PlataformaFiscal_TicketBAI
    Inherits PlataformaFiscal
    ''' <summary>
    ''' Stores zone, LROE mode and start date, caps series and number at 20 characters each, and
    ''' gives every instance its own new OID lists, so editing one platform object's lists leaves
    ''' another's untouched.
    ''' </summary>
    Public Sub New(Zona As EnumeracionesFiscales.ZonaAplicacion, ModoLROE As EnumeracionesFiscales.ModoLROE, LROE_FechaInicio As Date)
        Me.Zona = Zona
        Me.LROE_Modo = ModoLROE
        Me.LROE_FechaInicio = LROE_FechaInicio

        SerieMaxLength = 20
        NumeroMaxLength = 20

        OID_CertificadosSelloEmpresa = New List(Of String) From {
            "0.4.0.194112.1.1"
            }

        OID_CertificadosRepresentante = New List(Of String) From {
            "2.16.724.1.3.5.8",
            "2.16.724.1.3.5.9"
            }

        OID_CertificadosDispositivos = New List(Of String) From {
            "1.3.6.1.4.1.14777.1.3.2",
            "1.3.6.1.4.1.14777.101.3.2"
            }

        OID_CertificadosCiudadanos = New List(Of String) From {
            "1.3.6.1.4.1.14777.2.18.1",
            "1.3.6.1.4.1.14777.102.18.1"
            }


        OID_CertificadosAutonomos = New List(Of String) From {
            "1.3.6.1.4.1.14777.5.2.7.2",
            "1.3.6.1.4.1.14777.105.2.7.2"
            }
    End Sub

    ''' <summary>
    ''' Within this class only ImporteToString uses this count; the other formatters each take their
    ''' own count below, such as 8 for unit amounts.
    ''' </summary>
    Public Overrides ReadOnly Property NumDecimalesRedondeo As Integer = 2
    Public Overrides Property NumDecimalesCantidad As Integer = 2
    Public Overrides Property NumDecimalesImporteUnitario As Integer = 8
    Public Overrides Property NumDecimalesDescuento As Integer = 2
    Public Overrides Property NumDecimalesImporteTotal As Integer = 2

    Public Overrides ReadOnly Property LimiteSuperiorFacturaSimplificada As Decimal = 3000
    ''' <summary>
    ''' Rounds half away from zero and always prints two decimals with a dot, whatever the current
    ''' culture: 2.345 gives "2.35" and 7 gives "7.00". The format string is fixed, so changing
    ''' NumDecimalesRedondeo changes the rounding but not the digits printed.
    ''' </summary>
    Public Overrides Function ImporteToString(Importe As Decimal) As String
        Return Math.Round(Importe, Me.NumDecimalesRedondeo, MidpointRounding.AwayFromZero).ToString("0.00",
            Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Overrides Function CantidadToString(cantidad As Decimal) As String
        Return DecimalToString(cantidad, Me.NumDecimalesCantidad)
    End Function

    Public Overrides Function ImporteUnitarioToString(Importe As Decimal) As String
        Return DecimalToString(Importe, Me.NumDecimalesImporteUnitario)
    End Function

    Public Overrides Function DescuentoToString(descuento As Decimal) As String
        Return DecimalToString(descuento, Me.NumDecimalesDescuento)
    End Function

    Public Overrides Function ImporteTotalToString(importe As Decimal) As String
        Return DecimalToString(importe, Me.NumDecimalesImporteTotal)
    End Function

    Public Overrides Function FechaToString(Fecha As Date) As String
        Return Fecha.ToString("dd-MM-yyyy")
    End Function

    Public Overrides Function StringToFecha(sFecha As String) As Date
        ' Null or empty input returns 1 January 2000. A non-empty string that fails to parse
        ' returns Date.MinValue, because TryParseExact overwrites its out argument on failure.
        ' Passing Nothing as provider makes the parse use the current culture.
        Dim Fecha As New Date(2000, 1, 1)
        If String.IsNullOrEmpty(sFecha) = False Then
            Date.TryParseExact(sFecha, "dd-MM-yyyy", Nothing, Globalization.DateTimeStyles.None, Fecha)
        End If
        Return Fecha
    End Function

    Public Overrides Function HoraToString(Hora As Date) As String
        Return Hora.ToString("HH:mm:ss")
    End Function

    ''' <summary>
    ''' Keeps the first 12 characters of the normalised value and splits them into six hyphenated
    ''' pairs, so "001A2B3C4D5E" becomes "00-1A-2B-3C-4D-5E". Anything shorter than 12 gives an
    ''' empty string, which zAddDispositivo drops.
    ''' </summary>
    Public Overrides Function FormateadorNumeroSerieDispositivo(NumeroSerieDispositivo As String) As String
        If String.IsNullOrEmpty(NumeroSerieDispositivo) Then Return ""
        Dim SerieNormalizada As String = UtilsHardware.NormalizaDireccionMac(NumeroSerieDispositivo)
        If SerieNormalizada.Length < 12 Then Return ""

        Return $"{SerieNormalizada(0)}{SerieNormalizada(1)}-{SerieNormalizada(2)}{SerieNormalizada(3)}-{SerieNormalizada(4)}{SerieNormalizada(5)}-{SerieNormalizada(6)}{SerieNormalizada(7)}-{SerieNormalizada(8)}{SerieNormalizada(9)}-{SerieNormalizada(10)}{SerieNormalizada(11)}"
    End Function

    ''' <summary>
    ''' Trims, upper-cases and collapses every run of two or more whitespace characters into one
    ''' space, so "  ab   c " becomes "AB C"; a single tab between characters is kept.
    ''' </summary>
    Public Overrides Function NormalizaCadenaSerieFactura(cadena As String) As String
        If String.IsNullOrEmpty(cadena) Then Return ""
        cadena = cadena.Trim.ToUpper
        cadena = System.Text.RegularExpressions.Regex.Replace(cadena, "\s{2,}", " ")
        Return cadena
    End Function

    ''' <summary>
    ''' Same normalisation as the series, so a normalised value never starts with or doubles a
    ''' space.
    ''' </summary>
    Public Overrides Function NormalizaCadenaNumeroFactura(cadena As String) As String
        If String.IsNullOrEmpty(cadena) Then Return ""
        cadena = cadena.Trim.ToUpper
        cadena = System.Text.RegularExpressions.Regex.Replace(cadena, "\s{2,}", " ")
        Return cadena
    End Function

    ''' <summary>
    ''' Checks the series and then the number, returning the first message found or an empty string
    ''' when both pass. Each field is checked against its 20-character cap, then for being empty,
    ''' for leading or doubled spaces, and for characters outside the allowed set. The set holds no
    ''' space and no lower-case letters, so "A 1" fails on ' ' and "a1" fails on 'a'.
    ''' </summary>
    Public Overrides Function CompruebaErrorFactura(Factura As FacturaDTO) As String
        Const NumeroSerieJuegoCaracteresValido = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ-_/."

        If Factura.CabeceraFactura_Serie.Length > Me.SerieMaxLength Then
            Return "EL CAMPO SERIE SUPERA LA LONGITUD MÁXIMA"
        End If
        Dim sError As String = zCheckErrorCadenaSerieFactura("SERIE", Factura.CabeceraFactura_Serie, NumeroSerieJuegoCaracteresValido)
        If sError <> "" Then Return sError

        If Factura.CabeceraFactura_Numero.Length > Me.NumeroMaxLength Then
            Return "EL CAMPO NÚMERO SUPERA LA LONGITUD MÁXIMA"
        End If
        Dim sError1 As String = zCheckErrorCadenaSerieFactura("NÚMERO", Factura.CabeceraFactura_Numero, NumeroSerieJuegoCaracteresValido)
        If sError1 <> "" Then Return sError1

        Return ""
    End Function

    ''' <summary>
    ''' Only the listed regimes, the not-selected value among them, are accepted; any other value
    ''' returns False.
    ''' </summary>
    Public Overrides Function RegimenIVAsoportado(RegimenIVA As EnumeracionesFiscales.TipoRegimenIVA) As Boolean
        Select Case RegimenIVA
            Case EnumeracionesFiscales.TipoRegimenIVA.T01_RegimenGeneral : Return True
            Case EnumeracionesFiscales.TipoRegimenIVA.T02_Exportacion : Return True
            Case EnumeracionesFiscales.TipoRegimenIVA.T03_BienesUsadosArteColeccion : Return True
            Case EnumeracionesFiscales.TipoRegimenIVA.T04_OroInversion : Return True
            Case EnumeracionesFiscales.TipoRegimenIVA.T19_RegimenEspecialAgriculturaGanaderiaPesca : Return True
            Case EnumeracionesFiscales.TipoRegimenIVA.T51_OperacionesEnRecargoDeEquivalencia : Return True
            Case EnumeracionesFiscales.TipoRegimenIVA.T52_OperacionesEnRegimenSimplificado : Return True
            Case EnumeracionesFiscales.TipoRegimenIVA.T999_NoSeleccionado : Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Debug IDs go in first and unformatted, then WMI adapters, then active interfaces.
    ''' zAddDispositivo never replaces a key, so the first source that reports an ID sets its
    ''' description: a MAC seen by both WMI and NetworkInterface keeps the WMI name.
    ''' </summary>
    Public Overrides Function NumerosSerieDispositivoDisponibles(Optional sListaID_Debug As List(Of String) = Nothing) As Dictionary(Of String, String)
        Dim Resultado As New Dictionary(Of String, String)

        '1 - MODO DEBUG
        If sListaID_Debug IsNot Nothing Then
            For Each sID In sListaID_Debug
                zAddDispositivo(Resultado, sID, "DISPOSITIVO DEBUG", True)
            Next
        End If

        '2 - DISPOSITICOS HARDWARE
        For Each Tarjeta In LeerTarjetas()
            zAddDispositivo(Resultado, Tarjeta.Item1, Tarjeta.Item2)
        Next

        '3 - BUSCAMOS TARJETA DE RED
        For Each ni As Net.NetworkInformation.NetworkInterface In Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces
            'Solo tarjetas UP
            If ni.OperationalStatus <> Net.NetworkInformation.OperationalStatus.Up Then Continue For

            'No Loopback
            If ni.NetworkInterfaceType = Net.NetworkInformation.NetworkInterfaceType.Loopback Then Continue For

            'Listo
            zAddDispositivo(Resultado, ni.GetPhysicalAddress.ToString, ni.Description)
        Next

        Return Resultado
    End Function

    Public Overrides Function IdentificativoFiscalSublinea1(IdentificativoFiscal As String) As String
        Return CalculoIdentificativo_TicketBAI.IdentificativoTBAI_Sublinea1(IdentificativoFiscal)
    End Function

    Public Overrides Function IdentificativoFiscalSublinea2(IdentificativoFiscal As String) As String
        Return CalculoIdentificativo_TicketBAI.IdentificativoTBAI_Sublinea2(IdentificativoFiscal)
    End Function

    ''' <summary>
    ''' Rounds half away from zero, then prints exactly numDecimales digits with an invariant dot:
    ''' with 8, 1.5 gives "1.50000000"; with 2, 0.125 gives "0.13".
    ''' </summary>
    Private Function DecimalToString(valor As Decimal, numDecimales As Integer) As String
        Return Math.Round(valor, numDecimales, MidpointRounding.AwayFromZero).ToString("0." & New String("0"c, numDecimales),
            Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The order of checks decides the message: empty first, then a leading space, then two
    ''' consecutive spaces, then the first character outside the allowed set, quoted in the text.
    ''' </summary>
    Private Function zCheckErrorCadenaSerieFactura(NombreCampo As String, cadena As String, SerieNumeroJuegoCaracteresValido As String) As String
        If String.IsNullOrEmpty(cadena) Then
            Return $"EL CAMPO {NombreCampo} ESTÁ VACÍO"
        End If
        If cadena.StartsWith(" ") Then
            Return $"EL CAMPO {NombreCampo} COMIENZA POR ESPACIO"
        End If
        If cadena.Contains("  ") Then
            Return $"EL CAMPO {NombreCampo} ENCADENA MÁS DE UN ESPACIO SEGUIDO"
        End If

        For Each c In cadena
            If SerieNumeroJuegoCaracteresValido.Contains(c) = False Then Return $"EL CAMPO {NombreCampo} CONTIENE EL CARACTER NO VÁLIDO '{c}'"
        Next

        Return ""
    End Function

    ''' <summary>
    ''' Skips entries whose ID or description is empty. Non-debug IDs go through
    ''' FormateadorNumeroSerieDispositivo and are dropped if that returns empty. The shown text is
    ''' the ID in brackets, two spaces, then the description, e.g. "[00-1A-2B-3C-4D-5E]  Ethernet".
    ''' </summary>
    Private Sub zAddDispositivo(Diccionario As Dictionary(Of String, String), sIDdispositivo As String, sDescripDispositivo As String, Optional EsDebug As Boolean = False)
        If String.IsNullOrEmpty(sIDdispositivo) OrElse String.IsNullOrEmpty(sDescripDispositivo) Then Return

        Dim ID As String = sIDdispositivo
        If EsDebug = False Then
            ID = FormateadorNumeroSerieDispositivo(sIDdispositivo)
        End If
        If String.IsNullOrEmpty(ID) Then Return

        If Diccionario.ContainsKey(ID) = False Then
            Dim Texto As String = $"[{ID}]  {sDescripDispositivo}"
            Diccionario.Add(ID, Texto)
        End If
    End Sub

    ''' <summary>
    ''' Gives an empty string when the value is missing, null or its ToString throws; Existe says
    ''' only whether a non-null value was found.
    ''' </summary>
    Private Shared Function zDamePropiedadString(mo As Management.ManagementObject, sPropiedad As String, ByRef Existe As Boolean) As String
        Try
            Dim Aux = zDamePropiedad(mo, sPropiedad, Existe)
            If Aux IsNot Nothing Then Return Aux.ToString
        Catch ex As Exception
            Return ""
        End Try

        Return ""
    End Function


    ''' <summary>
    ''' If the value exists but CBool cannot convert it, this returns False while Existe stays True,
    ''' and LeerTarjetas then skips the adapter.
    ''' </summary>
    Private Shared Function zDamePropiedadBoolean(mo As Management.ManagementObject, sPropiedad As String, ByRef Existe As Boolean) As Boolean
        Try
            Dim Aux = zDamePropiedad(mo, sPropiedad, Existe)
            If Aux IsNot Nothing Then Return CBool(Aux)
        Catch ex As Exception
            Return False
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Scans the properties in order for a matching name with a non-null value, so a property that
    ''' exists with a null value leaves Existe False. Enumeration errors are swallowed and also give
    ''' Nothing.
    ''' </summary>
    Private Shared Function zDamePropiedad(mo As Management.ManagementObject, sPropiedad As String, ByRef Existe As Boolean) As Object
        Existe = False

        Try
            Dim Prop = mo.Properties.GetEnumerator
            While Prop.MoveNext
                With Prop.Current
                    If .Value IsNot Nothing AndAlso .Name = sPropiedad Then
                        Existe = True
                        Return .Value
                    End If
                End With
            End While
        Catch ex As Exception 'No existe la propiedad
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Yields (MAC, name) for each WMI adapter whose PNPDeviceID does not start with ROOT\. It
    ''' skips adapters lacking an Index, MACAddress or Name value, and those whose PhysicalAdapter
    ''' value is present and False; an adapter with no PhysicalAdapter value is kept. Any exception
    ''' ends the sequence quietly, and pairs already yielded remain.
    ''' </summary>
    Private Iterator Function LeerTarjetas() As IEnumerable(Of (String, String))
        Const sQuery As String = "SELECT * FROM Win32_NetworkAdapter WHERE NOT PNPDeviceID LIKE 'ROOT\\%'"
        Const sNamespaceName As String = "root\CIMV2"
        Const sPNPNetIndexKey = "Index"
        Const sMacKey = "MACAddress"
        Const sPhysicaAdapter = "PhysicalAdapter"
        Const sNombrekey = "Name"

        Dim mo As Management.ManagementObject = Nothing

        Try
            Using moSearchConf As New Management.ManagementObjectSearcher(sNamespaceName, sQuery)
            Using moResultados As Management.ManagementObjectCollection = moSearchConf.Get()
            For Each mo In moResultados

                Dim bExisteIndex As Boolean
                Dim sIndex As String = zDamePropiedadString(mo, sPNPNetIndexKey, bExisteIndex)
                If bExisteIndex = False Then Continue For

                Dim sID As String
                Dim bExisteID As Boolean
                sID = zDamePropiedadString(mo, sMacKey, bExisteID)
                If bExisteID = False Then Continue For

                Dim bIsPhycicalAdapter As Boolean
                Dim bExiste As Boolean
                bIsPhycicalAdapter = zDamePropiedadBoolean(mo, sPhysicaAdapter, bExiste)
                If bExiste = True AndAlso bIsPhycicalAdapter = False Then Continue For

                Dim bExisteNombre As Boolean
                Dim sName As String = zDamePropiedadString(mo, sNombrekey, bExisteNombre)
                If bExisteNombre = False Then Continue For

                Yield (sID, sName)
            Next
            End Using
            End Using
        Catch e As Exception
        End Try
    End Function
End Class
