Imports CapaDatos
Imports CapaDatosProcesos.Loyalty
Imports CapaDatosProcesos.Loyalty.Enums
Imports CapaDatosProcesos.Loyalty.Interfaces
Imports CapaDatosProcesos.Loyalty.Models
Imports CapaDatosProcesos.Loyalty.QueryModels
Imports CapaDatosProcesos.Loyalty.Service
Imports CapaDatosProcesos.Loyalty.Utils
Imports Perifericos
Imports ServidorJalsavelnda

''' <summary>
''' Dialog that looks up a loyalty customer by card or phone and shows their data and usable
''' coupons. Enter closes with OK and Escape with Cancel; KeyPreview in the designer lets the form
''' see those keys before the focused control does.
''' </summary>
Public Class CustomerSearchForm

    Private _terminal As Decimal                                '  ID del terminal actual cargado en el display seleccionado
    Private _tipoBusqueda As String                             '  Tipo de busqueda a realizar (NUM_CARD o PHONE_NUMBER)
    Private _idNumber As String                                 '  Telefono o número de tarjeta
    Private _esTarjetaValida As Boolean                         '  Comprueba si el número de tarjeta es válido
    Private _cliente As Cliente
    Private _beneficiosActivos As List(Of Cupon)
    Private _beneficiosCaducados As List(Of Cupon)
    Private _hayCuponesCaducados As Boolean
    Private _hayCuponesAplicados As Boolean
    Private _hayCuponesActivos As Boolean
    Private Tpv As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow
    Private ReadOnly toolTipLoyalty As New ToolTip

    ''' <summary>
    ''' How the customer was found: its card read, or its number typed.
    ''' </summary>
    Private Class Lectores
        Public Enum TipoLectura
            TARJETA
            MANUAL
        End Enum
    End Class
    Private _TipoLector As Lectores.TipoLectura

    ''' <summary>
    ''' In view mode the dialog shows what it is given and looks nothing up.
    ''' </summary>
    Public Property ModoView As Boolean

    Public ReadOnly Property BeneficiosActivos As List(Of Cupon)
        Get
            Return _beneficiosActivos
        End Get
    End Property

    ''' <summary>
    ''' Terminal, search type and number must be set before ComprobarCliente runs, because it reads
    ''' the backing fields. Tpv must be loaded first too, since it is used to format the phone.
    ''' Nothing is loaded in view mode.
    ''' </summary>
    Public Sub Inicializar(ByVal idTerminal As Decimal, ByVal tipo As String, numero As String, Optional clienteCargado As Cliente = Nothing)

        Me.Text = Me.Text

        '  Inicializar tooltips
        ControlTooltips()

        '  Ejecutar Inicializar clase padre
        MyBase.Inicializar()

        '  Obtener y almacenar variables globales
        Tpv = AppSettings.Config
        Me.Terminal = idTerminal
        Me.TipoBusqueda = tipo
        Me.IdNumber = numero

        '  Si no trabajamos en modo view no actualizar datos
        If Not ModoView Then

            '  Comprobar tarjeta de cliente existente. Los cupones se cargan aquí.
            Me.Cliente = If(clienteCargado Is Nothing, ComprobarCliente(), clienteCargado)

            If clienteCargado IsNot Nothing Then
                'Se carga la info del cliente
                CargarInformacionCliente(Me.Cliente)
                'Se carga las promociones del cliente
                CargarCuponesCliente(Me.Cliente)
            End If

        End If

    End Sub

    Private Sub ControlTooltips()

        toolTipLoyalty.UseAnimation = True ' Ajustar animaciones
        ' AutomaticDelay also resets the other delays (AutoPopDelay 20000, InitialDelay 2000,
        ' ReshowDelay 400), so it must stay above the lines that override them.
        toolTipLoyalty.AutomaticDelay = 2000 ' Tiempo que tarda en mostrar el tooltip
        toolTipLoyalty.AutoPopDelay = 10000 ' Tiempo que tarda en desaparecer el tooltip
        toolTipLoyalty.InitialDelay = 1000 ' Tiempo que tarda el mensaje en reaparecer
        toolTipLoyalty.IsBalloon = True  ' Aspecto visual tooltip con bocadillo
        toolTipLoyalty.ShowAlways = True ' Mostrar siempre los tooltips
        toolTipLoyalty.ToolTipIcon = ToolTipIcon.Info 'Icono de información a la izquierda del mensaje
        ' The last argument is the display time in milliseconds, so the hint shows for 0.6 s.
        toolTipLoyalty.Show("Click para ver balance puntos.", PhoneButton, 600)

    End Sub

    ''' <summary>
    ''' Busca el cliente por la transacción a partir del número de tarjeta o teléfono para obtener el servicio de details
    ''' Si está registrado descarga sus datos y busca promociones.
    ''' </summary>
    Private Function ComprobarCliente() As Cliente

        If LoyaltyService.GetProvider().ProviderKind = LoyaltyProviderBase.ProviderMode.Externo Then

            ' With the loyalty API active, only card lookups are supported. A phone search returns
            ' Nothing without querying.
            If _tipoBusqueda = "NUM_CARD" Then

                Dim clienteEncontrado As Cliente = LoyaltyService.GetProvider().ValidateCustomer(CInt(_terminal), _idNumber, "").Item2

                If clienteEncontrado IsNot Nothing Then

                    '  Se ha LEIDO el número de tarjeta y se ha encontrado un usuario. Cargar información.
                    _TipoLector = Lectores.TipoLectura.TARJETA

                    'Se carga la informacion del cliente
                    CargarInformacionCliente(clienteEncontrado)

                    'Se carga las promociones del cliente
                    CargarCuponesCliente(clienteEncontrado)

                End If

                Return clienteEncontrado

            End If

            Return Nothing

        Else

            Dim clienteEncontrado As Cliente

            ' The search type is compared with enum names as strings, so it must match NUM_CARD or
            ' PHONE_NUMBER exactly. Any other value returns Nothing and loads nothing.
            Select Case _tipoBusqueda

                Case "NUM_CARD"

                    clienteEncontrado = LoyaltyService.GetProvider().ValidateCustomer(CInt(_terminal), _idNumber, "").Item2

                Case "PHONE_NUMBER"

                    clienteEncontrado = LoyaltyService.GetProvider().ValidateCustomer(CInt(_terminal), "", _idNumber).Item2

                Case Else
                    Return Nothing

            End Select

            If clienteEncontrado IsNot Nothing Then

                If _tipoBusqueda = "NUM_CARD" Then
                    '  Se ha LEIDO el número de tarjeta y se ha encontrado un usuario. Cargar información.
                    _TipoLector = Lectores.TipoLectura.TARJETA
                Else
                    '  Se ha INTRODUCIDO el número de teléfono y se ha encontrado un usuario. Cargar información.
                    _TipoLector = Lectores.TipoLectura.MANUAL
                End If

                'Se carga la informacion del cliente
                CargarInformacionCliente(clienteEncontrado)
                'Se carga las promociones del cliente
                CargarCuponesCliente(clienteEncontrado)

            End If

            '  Devolvemos Objeto Cliente
            Return clienteEncontrado

        End If


    End Function

    ''' <summary>
    ''' Carga la info del cliente.
    ''' </summary>
    ''' <param name="clienteActual">The informació del cliente.</param>
    Private Sub CargarInformacionCliente(clienteActual As Cliente)

        '  Cargar información
        With clienteActual

            ' A customer with no level is shown as STANDARD.
            StatusLabel.Text = "Estado inicial del cliente" + ": " + "STANDARD"
            CustomerDataListBox.Items.Add($"{ .NombreCliente }")

            ' Without a phone, the phone label keeps whatever text it already had.
            If .Phone IsNot Nothing Then

                PhoneLabel.Text = .Phone

                'Cargar info número de teléfono si es válido
                Dim origenDatosCliente As OrigenDatos = Nothing
                ' The raw phone is validated first, and the result is formatted for the current
                ' terminal.
                Dim numeroTelefonoCliente = CapaNegocio.Clientes.ComprobarTelefono(PhoneLabel.Text, origenDatosCliente)

                Dim datosCliente As String
                datosCliente = AplicarFormato(numeroTelefonoCliente, Tpv)
                PhoneLabel.Text = datosCliente

            End If

            '  FIN cargar información

        End With

        ' Stored here so the Cliente property is set even when loading starts from
        ' ComprobarCliente.
        _cliente = clienteActual

        Dim infoCliente = InfoBasicaCliente(clienteActual)
        My.Resources.Resources.Manager.GetResourceSet(Globalization.CultureInfo.CurrentUICulture, True, True)
        MuestraScroll(CustomerDataListBox, infoCliente.ToArray)


    End Sub

    Private Sub CargarCuponesCliente(clienteActual As Cliente)

        If LoyaltyService.GetProvider().ProviderKind = LoyaltyProviderBase.ProviderMode.Externo Then

            Dim infoPromociones = clienteActual.CuponesDisponibles

            ' Nothing means the request timed out, so the customer may have coupons that cannot be
            ' shown. The warning tells the cashier this.
            If infoPromociones Is Nothing Then
                'Se alcanza timeout y no se puede determinar si hay otros cupones
                NoCouponsWarningLabel.Visible = True
            End If

            Dim infoPlanSalida = infoPromociones
            ' This receives Nothing on timeout and must accept it. The coupon list is only filled
            ' when data arrived.
            CargarInfoPlanResultante(infoPlanSalida)

            If infoPlanSalida IsNot Nothing Then
                Dim cuponesCliente = ObtenerInfoCuponesCliente(infoPlanSalida)
                MuestraScroll(CouponsListBox, cuponesCliente.ToArray)
            End If

        Else
            Dim cuponesCliente = InfoCuponesCliente(clienteActual)
            MuestraScroll(CouponsListBox, cuponesCliente.ToArray)

        End If


    End Sub

    ''' <summary>
    ''' The customer's data as list lines: name, points balance and their value, details.
    ''' </summary>
    Private Function InfoBasicaCliente(ByVal clienteActual As Cliente) As List(Of String)
        Dim lineas As New List(Of String)
        lineas.Add(clienteActual.NombreCliente)
        lineas.Add(String.Format("{0} ({1})", clienteActual.SaldoPuntos, CapaUtil.zDecimales.bDecPrecioParaTotal(clienteActual.ImportePuntos)))
        If Not String.IsNullOrEmpty(clienteActual.Detalles) Then lineas.Add(clienteActual.Detalles)
        Return lineas
    End Function

    ''' <summary>
    ''' The coupons given become the usable ones (Nothing: none could be read); expired ones apart.
    ''' </summary>
    Private Sub CargarInfoPlanResultante(ByVal cupones As List(Of Cupon))
        _beneficiosActivos = New List(Of Cupon)
        _beneficiosCaducados = New List(Of Cupon)
        If cupones IsNot Nothing Then
            For Each c As Cupon In cupones
                If c.FechaCaducidad <> Date.MinValue AndAlso c.FechaCaducidad < Today Then _beneficiosCaducados.Add(c) Else _beneficiosActivos.Add(c)
            Next
        End If
        _hayCuponesActivos = _beneficiosActivos.Count > 0
        _hayCuponesCaducados = _beneficiosCaducados.Count > 0
    End Sub

    ''' <summary>
    ''' The usable coupons as list lines: description and value.
    ''' </summary>
    Private Function ObtenerInfoCuponesCliente(ByVal cupones As List(Of Cupon)) As List(Of String)
        Dim lineas As New List(Of String)
        For Each c As Cupon In cupones
            If _beneficiosActivos.Contains(c) Then lineas.Add(String.Format("{0} {1}", c.Descripcion, CapaUtil.zDecimales.bDecPrecioParaTotal(c.Valor)))
        Next
        Return lineas
    End Function

    Private Function InfoCuponesCliente(ByVal clienteActual As Cliente) As List(Of String)
        CargarInfoPlanResultante(clienteActual.CuponesDisponibles)
        If clienteActual.CuponesDisponibles Is Nothing Then Return New List(Of String)
        Return ObtenerInfoCuponesCliente(clienteActual.CuponesDisponibles)
    End Function

    Private Sub MuestraScroll(ByVal lista As ListBox, ByVal lineas As String())
        lista.Items.AddRange(lineas)
    End Sub

    ''' <summary>
    ''' The checked phone as the dialog shows it: its digits in groups of three, an international
    ''' number keeping its + in front. The terminal's settings hold no phone format of their own, so
    ''' every terminal shows the same grouping.
    ''' </summary>
    Private Function AplicarFormato(ByVal telefono As String, ByVal terminal As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow) As String
        Dim prefijo = If(telefono.StartsWith("+"), "+", "")
        Dim digitos = telefono.Substring(prefijo.Length)
        Dim grupos As New List(Of String)

        For i = 0 To digitos.Length - 1 Step 3
            grupos.Add(digitos.Substring(i, Math.Min(3, digitos.Length - i)))
        Next

        Return prefijo & String.Join(" ", grupos)
    End Function

#Region "HandleEvents"

    Private Sub HandlerFormKeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Escape is not suppressed, unlike Enter.
            Case Keys.Escape
                'Botón cancelar
                Me.Close()
                Me.DialogResult = DialogResult.Cancel

            Case Keys.Enter
                'Botón Acceptar
                Me.DialogResult = DialogResult.OK
                Me.Close()
                ' Stops Enter from also reaching the focused control after the dialog is accepted.
                e.SuppressKeyPress = True


        End Select
    End Sub

    ''' <summary>
    ''' Shared by both list boxes, so sender must always be a ListBox.
    ''' </summary>
    Private Sub MaintainFocusListScroll(sender As Object, e As EventArgs) Handles CouponsListBox.SelectedIndexChanged, CustomerDataListBox.SelectedIndexChanged
        CType(sender, ListBox).TopIndex = Math.Max(0, CType(sender, ListBox).SelectedIndex)
    End Sub

#End Region

#Region "Propiedades"
    Public Property Terminal As Decimal
        Get
            Return Me._terminal
        End Get
        Set(value As Decimal)
            Me._terminal = value
        End Set
    End Property

    Public Property TipoBusqueda As String
        Get
            Return Me._tipoBusqueda
        End Get
        Set(value As String)
            Me._tipoBusqueda = value
        End Set
    End Property

    Public Property IdNumber As String
        Get
            Return Me._idNumber
        End Get
        Set(value As String)
            Me._idNumber = value
        End Set
    End Property

    Public Property EsTarjetaValida As Boolean
        Get
            Return Me._esTarjetaValida
        End Get
        Set(value As Boolean)
            Me._esTarjetaValida = value
        End Set
    End Property

    Public Property Cliente As Cliente
        Get
            Return Me._cliente
        End Get
        Set(value As Cliente)
            Me._cliente = value
        End Set
    End Property

    Public Property BeneficiosCaducados As List(Of Cupon)
        Get
            Return _beneficiosCaducados
        End Get
        Set(value As List(Of Cupon))
            _beneficiosCaducados = value
        End Set
    End Property

    Public Property HayCuponesCaducados As Boolean
        Get
            Return _hayCuponesCaducados
        End Get
        Set(value As Boolean)
            _hayCuponesCaducados = value
        End Set
    End Property

    Public Property HayCuponesAplicados As Boolean
        Get
            Return _hayCuponesAplicados
        End Get
        Set(value As Boolean)
            _hayCuponesAplicados = value
        End Set
    End Property


#End Region

End Class
