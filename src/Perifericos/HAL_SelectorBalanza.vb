''' <summary>
''' Clase para devolver la balanza conectada al equipo.
''' </summary>
Public Class HAL_SelectorBalanza

    Private Shared mDiccionarioPosForNet As New Dictionary(Of String, HAL_BalanzaPosForNet)

    ''' <summary>
    ''' Devuelve una balanza a partir de la configuración
    ''' </summary>
    ''' <param name="BalanzaActiva">Indica que se ha de seleccionar la balanza, por el contrario se devolverá una balanza no activa.</param>
    Public Shared Function DameBalanzaHomologada(ByVal BalanzaActiva As Boolean, ByVal ConfigHomologada As HAL_BalanzaHomologadaConfig) As HAL_Balanza
        If Not BalanzaActiva OrElse ConfigHomologada Is Nothing Then Return Nothing

        Dim sError As String = ""
        Select Case ConfigHomologada.TipoBalanza
            Case HAL_BalanzaHomologadaConfig.Modelo.EpelsaBalanzaPC
                Dim EpelsaNaSolo As New HAL_BalanzaEpelsaHomologada(ConfigHomologada)
                sError = EpelsaNaSolo.ErrorInicializacion
                If sError = "" Then Return EpelsaNaSolo
            Case HAL_BalanzaHomologadaConfig.Modelo.EpelsaExterna
                Dim Epelsa As New HAL_BalanzaEpelsaHomologada(ConfigHomologada)
                sError = Epelsa.ErrorInicializacion
                If sError = "" Then Return Epelsa
        End Select

        'Si ha dado un error, saldrá un formulario mostrando el mensaje
        If sError <> "" Then FormAvisoPerifericos.MostrarMensaje(sError)
        Return Nothing

    End Function

    ''' <summary>
    ''' Devuelve una balanza a partir del drbalanza
    ''' </summary>
    ''' <param name="BalanzaActiva">Indica que se ha de seleccionar la balanza, por el contrario se devolverá una balanza no activa.</param>
    Public Shared Function DameBalanza(ByVal BalanzaActiva As Boolean, ByVal DrBalanza As DataRow) As HAL_Balanza
        If Not BalanzaActiva OrElse DrBalanza Is Nothing Then Return New HAL_Balanza
        If DrBalanza Is Nothing OrElse Not DrBalanza.Table.Columns.Contains("Tipo_Balanza_Enlazada") Then Return New HAL_Balanza

        Dim Tipo_Balanza_Enlazada As Integer = CInt(DrBalanza("Tipo_Balanza_Enlazada"))
        Dim sError As String = ""
        Select Case Tipo_Balanza_Enlazada
            Case 1
                Dim Balanza As HAL_BalanzaSerie = DameBalanzaSerie(DrBalanza)
                If Not Balanza Is Nothing Then
                    sError = Balanza.ErrorInicializacion
                    If sError = "" Then Return Balanza
                End If
            Case 2
                Dim PosForNET As HAL_BalanzaPosForNet = DameBalanzaPosForNet(DrBalanza)
                If Not PosForNET Is Nothing Then
                    sError = PosForNET.ErrorInicializacion
                    If sError = "" Then Return PosForNET
                End If
            Case 3 'Epelsa 
                Dim EpelsaNaSolo As New HAL_BalanzaEpelsa(DrBalanza)
                sError = EpelsaNaSolo.ErrorInicializacion
                If sError = "" Then Return EpelsaNaSolo
            Case 4
                Dim Ipesa As New HAL_BalanzaIpesa(DrBalanza)
                sError = Ipesa.ErrorInicializacion
                If sError = "" Then Return Ipesa
            Case 6
                Dim DibalScaleConnector As New HAL_BalanzaDibalScaleConnector(DrBalanza)
                sError = DibalScaleConnector.ErrorInicializacion
                If sError = "" Then Return DibalScaleConnector

        End Select

        'Si ha dado un error, saldrá un formulario mostrando el mensaje
        If sError <> "" Then FormAvisoPerifericos.MostrarMensaje(sError)
        Return New HAL_Balanza

    End Function

    Public Shared Function DameBalanzaSerie(ByVal DrBalanza As DataRow) As HAL_BalanzaSerie
        Dim Modelo As Integer
        Dim NumPuerto As Integer
        Try
            Modelo = CInt(DrBalanza("Num_Balanza"))
            NumPuerto = CInt(DrBalanza("Num_Puerto"))
        Catch Ex As Exception

        End Try

        Dim Balanza As HAL_BalanzaSerie = DameBalanzaSerie(Modelo)
        If Not Balanza Is Nothing Then
            Balanza.AvisoPeso1kg = CBool(DrBalanza("AvisarPeso1kg"))
            Balanza.Configurar("COM" & NumPuerto)
        End If

        Return Balanza

    End Function

    Public Shared Function DameBalanzaSerie(ByVal indice As Integer) As HAL_BalanzaSerie

        Select Case indice
            Case 1 : Return New Balanza98
            Case 2 : Return New Balanza98 '2 Elecaar
            Case 3 : Return New Balanza98 '3 TomadataTs-600
            Case 4 : Return New Epelsa
            Case 5 : Return New Protocolo29 '5 Ishida protocolo antiguo
            Case 6 : Return New Bizerba
            Case 7 : Return New DigiDS
            Case 8 : Return New Balanza98 '8 Tecno4Q Protocolo. Epelsa
            Case 9 : Return New Protocolo29 '9 SaiAmerica apenas se diferencia de la 29
            Case 10 : Return New Protocolo29 '10 Precia Molen
            Case 11 : Return New MettlerToledo
            Case 12 : Return New BaxtranPTI
            Case 13 : Return New BasculaEpelsa
            Case 14 : Return New CASPrIISeries
            Case Else : Return Nothing
        End Select

    End Function

    Public Shared Function DameBalanzaPosForNet(ByVal drBalanza As DataRow) As HAL_BalanzaPosForNet

        Dim sBalanzaPosForNet As String = PosForNet.Identificador(drBalanza)

        If mDiccionarioPosForNet Is Nothing Then mDiccionarioPosForNet = New Dictionary(Of String, HAL_BalanzaPosForNet)
        SyncLock mDiccionarioPosForNet

            If sBalanzaPosForNet = "" AndAlso mDiccionarioPosForNet.Count > 0 Then
                For Each BalPosForNet As HAL_BalanzaPosForNet In mDiccionarioPosForNet.Values
                    Return BalPosForNet
                Next
            End If

            If mDiccionarioPosForNet.ContainsKey(sBalanzaPosForNet) Then
                Return mDiccionarioPosForNet(sBalanzaPosForNet)
            End If

            Dim Balanza As Microsoft.PointOfService.PosCommon = PosForNet.BuscarDispositivo(PosForNet.TipoDispositivo.Balanza, sBalanzaPosForNet)
            If Balanza Is Nothing Then Return Nothing

            Dim NuevaBalanza As HAL_BalanzaPosForNet = Nothing

            Select Case sBalanzaPosForNet.ToUpperInvariant
                Case "DIBAL SCALE"
                    NuevaBalanza = New HAL_BalanzaPosForNet_DIBAL(drBalanza, CType(Balanza, Microsoft.PointOfService.Scale))
                Case Else
                    NuevaBalanza = New HAL_BalanzaPosForNet(drBalanza, CType(Balanza, Microsoft.PointOfService.Scale))
            End Select

            mDiccionarioPosForNet.Add(sBalanzaPosForNet, NuevaBalanza)

            Return NuevaBalanza
        End SyncLock

    End Function


#Region "Modelos"

    Private Shared Function TryParseBdp(sNum As String, ByRef Result As Decimal) As Boolean

        'Comprobación de nulos.
        If Not sNum Is Nothing AndAlso sNum <> "" Then

            Dim DecimalSeparator As String =
                Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

            'Primero intentamos pasar cualquier separador decimal al local
            sNum = sNum.Replace(".", DecimalSeparator)

            sNum = sNum.Replace(",", DecimalSeparator)

        End If

        Return Decimal.TryParse(sNum, Result)

    End Function

    ''' <summary>
    ''' Crea un valor Decimal compatible con Galnetia.
    ''' </summary>
    ''' <param name="sNum">Valor a convertir.</param>
    ''' <param name="ValorSiError">Valor a usar en caso de convert falseido.</param>
    Public Shared Function CDecBdp(sNum As String, Optional ValorSiError As Decimal = 0) As Decimal

        Dim d As Decimal
        If TryParseBdp(sNum, d) Then Return d

        Return ValorSiError

    End Function

#End Region


#Region "Balanzas"

    ''' <summary>Modelo 8 protocolo 98. Tomadata de ten y KERN</summary>
    Protected Class Balanza98
        Inherits HAL_BalanzaSerie

        Public Sub New()
            'Propiedades de la balanza
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Configura las propiedades del puerto de la balanza.
        ''' </summary>
        Public Overrides Sub Configurar(sCOM As String)
            Try
                Puerto.PortName = sCOM
                Puerto.BaudRate = 9600
                Puerto.DataBits = 8
                Puerto.Parity = IO.Ports.Parity.None
                Puerto.StopBits = IO.Ports.StopBits.One
                Puerto.Handshake = IO.Ports.Handshake.XOnXOff
            Catch Ex As Exception 'No hay balanza
                LanzarMensaje(Traducs.Traducs.Traduc(3900) & vbNewLine & Ex.Message, True)      'Error en la configuración del puerto.
            End Try
        End Sub

        Protected Overrides Function LeerPesoProceso(Optional Precio As Decimal = 0) As Boolean

            Precio *= 100
            Dim sPrecio As String = Int(Precio).ToString
            sPrecio = sPrecio.PadLeft(5, "0"c)

            Dim Mensaje As String = "98" & sPrecio
            Dim CheckSum As Byte = 0
            For Pos As Integer = 0 To Mensaje.Length - 1
                CheckSum = CheckSum Xor CByte(Asc(Mensaje(Pos)))
            Next
            Mensaje &= CStr(Chr(CheckSum)) & vbCrLf
            Puerto.Write(Mensaje)

            If Not EsperarARecibir(18, 5) Then Return False

            Dim Respuesta As String = Puerto.ReadExisting
            Dim EP1 As String = Respuesta.Substring(2, 1)
            Dim Peso1 As String = Respuesta.Substring(8, 1)
            Dim CheckSumR As String = Respuesta.Substring(15, 1)
            Dim pesoF As Decimal = CDecBdp(Respuesta.Substring(3, 5))
            pesoF /= 1000

            CheckSum = 0
            For Pos As Integer = 1 To 15
                CheckSum = CheckSum Xor CByte(Asc(Respuesta.Substring(Pos - 1, 1)))
            Next

            If CStr(Chr(CheckSum)) <> CheckSumR Then
                LanzarMensaje(Traducs.Traducs.Traduc(3901), True)
                Return False 'error en la comunicación.
            ElseIf EP1 = "1" Then
                LanzarMensaje(Traducs.Traducs.Traduc(3902), True)
                Return False 'no es un peso informativo.
            ElseIf Peso1 = "1" Then
                LanzarMensaje(Traducs.Traducs.Traduc(3903), True)
                Return False 'peso oscilante.
            End If

            mPesoLeido = pesoF
            Return True

        End Function

    End Class

    ''' <summary>
    ''' Modelo 4 Epelsa
    ''' </summary>
    Protected Class Epelsa
        Inherits HAL_BalanzaSerie

        Public Sub New()
            'Propiedades de la balanza
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Configura las propiedades del puerto de la balanza.
        ''' </summary>
        Public Overrides Sub Configurar(sCOM As String)
            Try
                Puerto.PortName = sCOM
                Puerto.BaudRate = 9600
                Puerto.DataBits = 8
                Puerto.Parity = IO.Ports.Parity.None
                Puerto.StopBits = IO.Ports.StopBits.One
                Puerto.Handshake = IO.Ports.Handshake.XOnXOff
            Catch Ex As Exception 'No hay balanza
                LanzarMensaje(Traducs.Traducs.Traduc(3900) & vbNewLine & Ex.Message, True)      'Error en la configuración del puerto.
            End Try
        End Sub

        Protected Overrides Function LeerPesoProceso(Optional Precio As Decimal = 0) As Boolean

            Dim sMensaje As String = "$"
            Puerto.Write(sMensaje)

            If Not EsperarARecibir(12, 5) Then Return False

            Dim Respuesta As String = Puerto.ReadExisting
            Dim PesoF As Decimal = CDecBdp(Respuesta.Substring(2, 8))

            mPesoLeido = PesoF
            Return True

        End Function

    End Class

    ''' <summary>
    ''' Modelo 5 Ishida protocolo antiguo
    ''' </summary>
    Protected Class Protocolo29
        Inherits HAL_BalanzaSerie

        Public Sub New()
            'Propiedades de la balanza
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Configura las propiedades del puerto de la balanza.
        ''' </summary>
        Public Overrides Sub Configurar(sCOM As String)
            Try
                Puerto.PortName = sCOM
                Puerto.BaudRate = 9600
                Puerto.DataBits = 8
                Puerto.Parity = IO.Ports.Parity.None
                Puerto.StopBits = IO.Ports.StopBits.One
                Puerto.Handshake = IO.Ports.Handshake.XOnXOff
            Catch Ex As Exception 'No hay balanza
                LanzarMensaje(Traducs.Traducs.Traduc(3900) & vbNewLine & Ex.Message, True)      'Error en la configuración del puerto.
            End Try
        End Sub

        Protected Overrides Function LeerPesoProceso(Optional Precio As Decimal = 0) As Boolean

            Dim sMensaje As String = "$"
            Puerto.Write(sMensaje)

            If Not EsperarARecibir(8, 5) Then Return False
            Dim Respuesta As String = Puerto.ReadExisting
            Dim PesoF As Decimal = CDecBdp(Respuesta.Substring(0, 7))

            mPesoLeido = PesoF
            Return True

        End Function

    End Class

    'Protocolo series k, s, jr, sh y ksh de systec-a-d
    Protected Class CASPrIISeries
        Inherits HAL_BalanzaSerie

        Public Sub New()
            'Propiedades de la balanza
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Configura las propiedades del puerto de la balanza.
        ''' </summary>
        Public Overrides Sub Configurar(sCOM As String)
            Try
                Puerto.PortName = sCOM
                Puerto.BaudRate = 9600
                Puerto.DataBits = 8
                Puerto.Parity = IO.Ports.Parity.None
                Puerto.StopBits = IO.Ports.StopBits.One
                Puerto.Handshake = IO.Ports.Handshake.XOnXOff
            Catch Ex As Exception 'No hay balanza
                LanzarMensaje(Traducs.Traducs.Traduc(3900) & vbNewLine & Ex.Message, True)      'Error en la configuración del puerto.
            End Try
        End Sub

        Protected Overrides Function LeerPesoProceso(Optional Precio As Decimal = 0) As Boolean
            Dim sMensaje As String = "$"
            Puerto.Write(sMensaje)


            If Not EsperarARecibirVariable(8, 2) Then Return False
            Dim Respuesta As String = Puerto.ReadExisting()
            Dim PesoString As String
            If Respuesta.Length = 9 Then 'protocolo series S.
                If Respuesta.Substring(0, 1) = "$" Then 'limpiamos caracters especiales
                    PesoString = Respuesta.Substring(1, 7)
                Else 'Un pico de corriente puede provocar un dato cochino
                    'Informar al usuario.
                    LanzarMensaje(Traducs.Traducs.Traduc(22487), True) 'Lectura corrupta
                    Return False
                End If
            Else
                PesoString = Respuesta.Substring(0, 7) 'quitamos el simbolo de kilos
            End If

            Dim PesoF As Decimal = CDecBdp(PesoString)


            mPesoLeido = PesoF
            Return True
        End Function
    End Class


    ''' <summary>Modelo 6</summary>
    Protected Class Bizerba
        Inherits HAL_BalanzaSerie

        Public Sub New()
            'Propiedades de la balanza
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Configura las propiedades del puerto de la balanza.
        ''' </summary>
        Public Overrides Sub Configurar(sCOM As String)
            Try
                Puerto.PortName = sCOM
                Puerto.BaudRate = 9600
                Puerto.DataBits = 7
                Puerto.Parity = IO.Ports.Parity.Odd
                Puerto.StopBits = IO.Ports.StopBits.One
                Puerto.Handshake = IO.Ports.Handshake.XOnXOff
            Catch Ex As Exception 'No hay balanza
                LanzarMensaje(Traducs.Traducs.Traduc(3900) & vbNewLine & Ex.Message, True)      'Error en la configuración del puerto.
            End Try
        End Sub

        Protected Overrides Function LeerPesoProceso(Optional Precio As Decimal = 0) As Boolean
            If Precio = 0 Then Precio = 0.01D
            Precio *= 100
            Dim Mensaje As String
            Dim sPrecio As String = Int(Precio).ToString
            sPrecio = sPrecio.PadLeft(6, "0"c)
            Mensaje = Chr(4) & Chr(2) & "01" & Chr(27) & sPrecio & Chr(3)
            Puerto.Write(Mensaje)

            If Not EsperarARecibir(1, 5) Then
                Return False
            End If

            Dim time As DateTime = Date.Now
            Do Until DateDiff(DateInterval.Second, time, Date.Now) >= 1
            Loop

            Puerto.ReadExisting()

            Mensaje = Chr(4) & Chr(5)
            Puerto.Write(Mensaje)

            If Not EsperarARecibir(26, 2) Then
                Puerto.ReadExisting()
                Mensaje = ""
                Puerto.Write(Mensaje)
                time = Date.Now
                Do Until DateDiff(DateInterval.Second, time, Date.Now) >= 1
                Loop
                Dim ErrorBalanza As String = Mid(Puerto.ReadExisting(), 5, 2)
                LanzarMensaje(String.Format(Traducs.Traducs.Traduc(3906), ErrorBalanza), True) 'No se han recibido datos de la balanza, compruebe el puerto de conexión. 
                Return False
            End If

            Dim Respuesta As String = Puerto.ReadExisting
            Dim PesoF As Decimal = CDecBdp(Respuesta.Substring(6, 5))
            PesoF /= 1000

            mPesoLeido = PesoF
            Return True

        End Function

    End Class

    Protected Class DigiDS
        Inherits HAL_BalanzaSerie

        Public Sub New()
            'Propiedades de la balanza
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Configura las propiedades del puerto de la balanza.
        ''' </summary>
        Public Overrides Sub Configurar(sCOM As String)
            Try
                Puerto.PortName = sCOM
                Puerto.BaudRate = 9600
                Puerto.DataBits = 8
                Puerto.Parity = IO.Ports.Parity.None
                Puerto.StopBits = IO.Ports.StopBits.One
                Puerto.Handshake = IO.Ports.Handshake.XOnXOff
            Catch Ex As Exception 'No hay balanza
                LanzarMensaje(Traducs.Traducs.Traduc(3900) & vbNewLine & Ex.Message, True)      'Error en la configuración del puerto.
            End Try
        End Sub

        Protected Overrides Function LeerPesoProceso(Optional Precio As Decimal = 0) As Boolean
            Dim Mensaje As String = Chr(2) & "W" & Chr(3)
            Puerto.Write(Mensaje)

            If Not EsperarARecibir(25, 5) Then Return False

            Dim Respuesta As String = Puerto.ReadExisting
            Dim PesoF As Decimal = CDecBdp(Respuesta.Substring(2, 7))

            mPesoLeido = PesoF
            Return True

        End Function

    End Class

    'Protocolo M-T GSE/WM....PO1
    Protected Class MettlerToledo
        Inherits HAL_BalanzaSerie

        Public Sub New()
            'Propiedades de la balanza
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Configura las propiedades del puerto de la balanza.
        ''' </summary>
        Public Overrides Sub Configurar(sCOM As String)
            Try
                Puerto.PortName = sCOM
                Puerto.BaudRate = 9600
                Puerto.DataBits = 8
                Puerto.Parity = IO.Ports.Parity.None
                Puerto.StopBits = IO.Ports.StopBits.One
                Puerto.Handshake = IO.Ports.Handshake.XOnXOff
            Catch Ex As Exception 'No hay balanza
                LanzarMensaje(Traducs.Traducs.Traduc(3900) & vbNewLine & Ex.Message, True)      'Error en la configuración del puerto.
            End Try
        End Sub

        Protected Overrides Function LeerPesoProceso(Optional Precio As Decimal = 0) As Boolean
            Dim Mensaje As String = "P"
            Puerto.Write(Mensaje)

            If Not EsperarARecibir(8, 5) Then Return False

            Dim Respuesta As String = Puerto.ReadExisting
            Dim PesoF As Decimal = CDecBdp(Respuesta.Substring(1, 7))

            mPesoLeido = PesoF
            Return True

        End Function

    End Class

    Protected Class BaxtranPTI
        Inherits HAL_BalanzaSerie

        Public Sub New()
            'Propiedades de la balanza
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Configura las propiedades del puerto de la balanza.
        ''' </summary>
        Public Overrides Sub Configurar(sCOM As String)
            Try
                Puerto.PortName = sCOM
                Puerto.BaudRate = 9600
                Puerto.DataBits = 8
                Puerto.Parity = IO.Ports.Parity.None
                Puerto.StopBits = IO.Ports.StopBits.One
                Puerto.Handshake = IO.Ports.Handshake.XOnXOff
            Catch Ex As Exception 'No hay balanza
                LanzarMensaje(Traducs.Traducs.Traduc(3900) & vbNewLine & Ex.Message, True)      'Error en la configuración del puerto.
            End Try
        End Sub

        Protected Overrides Function LeerPesoProceso(Optional Precio As Decimal = 0) As Boolean
            Dim Mensaje As String = Chr(5)
            Puerto.Write(Mensaje)

            If Not EsperarARecibir(8, 5) Then Return False

            Dim Respuesta As String = Puerto.ReadExisting
            Dim PesoF As Decimal = CDecBdp(Respuesta.Substring(0, 7))

            mPesoLeido = PesoF
            Return True

        End Function

    End Class

    Protected Class BasculaEpelsa
        Inherits HAL_BalanzaSerie

        Public Sub New()
            'Propiedades de la balanza
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Configura las propiedades del puerto de la balanza.
        ''' </summary>
        Public Overrides Sub Configurar(sCOM As String)
            Try
                Puerto.PortName = sCOM
                Puerto.BaudRate = 9600
                Puerto.DataBits = 8
                Puerto.Parity = IO.Ports.Parity.None
                Puerto.StopBits = IO.Ports.StopBits.One
                Puerto.Handshake = IO.Ports.Handshake.XOnXOff
            Catch Ex As Exception 'No hay balanza
                LanzarMensaje(Traducs.Traducs.Traduc(3900) & vbNewLine & Ex.Message, True)      'Error en la configuración del puerto.
            End Try
        End Sub

        Protected Overrides Function LeerPesoProceso(Optional Precio As Decimal = 0) As Boolean
            Dim Mensaje As String = "$"
            Puerto.Write(Mensaje)

            If Not EsperarARecibir(11, 5) Then Return False

            Dim Respuesta As String = Puerto.ReadExisting
            Dim PesoF As Decimal = CDecBdp(Respuesta.Substring(2, 8))

            mPesoLeido = PesoF
            Return True

        End Function

    End Class

#End Region

End Class
