Option Strict Off
Option Explicit On

Imports System.Threading.Thread
Imports System.Windows.Forms
Imports Microsoft.PointOfService
Imports Perifericos.Dibal
Imports Perifericos.HAL_Balanza
Imports Traducs.Traducs

''' <summary>
''' Drives the scale as the main PC scale through POS for .NET DirectIO codes. Each step logs
''' first. On failure it returns False or does nothing, and shows a translated message. The
''' message display methods only log their errors.
''' </summary>
Public Class HAL_BalanzaPosForNet_DIBAL
    Inherits HAL_BalanzaPosForNet

    ''' <summary>
    ''' Target width used to pad the two-line blue display message.
    ''' </summary>
    Private mAnchoDisplay As Integer = 17

    Public Sub New(ByVal drBalanza As DataRow, ByVal xScale As Scale)
        MyBase.New(drBalanza, xScale)

        ' The customer display is created with this scale as its owner.
        DisplayAsociado = New HAL_DisplayPosForNet_DIBAL(drBalanza, Me)

        ' Balanzas Principales
        mSoyBalanzaPC = True
        mTipoBalanzaPC = TipoBalanzaPC.Dibal
        mObjetoBalanzaPC = Me

        'Obtener la moneda --> DIO271
        ObtenerMoneda()

        'Obtener número decimales --> DIO221
        ObtenerDecimalesPeso()

        'Obtener número decimales --> DIO220
        ObtenerDecimalesTara()

        'Obtener número decimales --> DIO272
        ObtenerDecimalesMoneda()

        ' Each unit reading comes right after its mode switch, so it reports that mode's unit.
        ' The scale ends up in weighing mode.
        EstablecerModoUnitario()
        ObtenerUnidadPesaje(mUnidadPesajeUnit)
        EstablecerModoPesaje()
        ObtenerUnidadPesaje(mUnidadPesajePeso)

        'Avisar el error de comprobación metrológica
        zComprobacionMetrologica()

        ' Read from the configuration row. If the column is missing, Item throws and
        ' construction fails.
        AvisoPeso1kg = drBalanza.Item("AvisarPeso1kg")


        'Dibal Simulate Sicame's callbacks
        frmMetrologico = zFormularioMetrologico()
        ' The simulator window is looked up only once, here. If it opens later, it is never
        ' hooked.
        If frmMetrologico IsNot Nothing Then
            AddHandler frmMetrologico.Activated, AddressOf DisplayMetrologico_Activated
        End If
    End Sub

    'Dibal

    Private Function zFormularioMetrologico() As Form
        zFormularioMetrologico = Nothing
        For Each frmPrincipal As Form In Application.OpenForms
            ' The window is matched by its form Name, not by its type.
            If frmPrincipal.Name = "ScaleSimulatorWindow" Then
                Return frmPrincipal
            End If
        Next
        Return Nothing
    End Function

    Private Sub DisplayMetrologico_Activated(sender As Object, e As EventArgs)
        ' El display Dibal del Simulador nos juega una mala pasada, ya que está todo el rato recuperando el foco debido a su implementación del servidor de eventos de Sicame.
        ' Con esta línea evitamos que el display Dibal nos robe el foco durante una devolución.
        zEnfocarFormularioPadre()
    End Sub

    Private Sub zEnfocarFormularioPadre()
        If frmMetrologicoBase IsNot Nothing Then
            Try
                ' Any exception from Activate is swallowed. Refocusing is best effort and
                ' never reports an error.
                frmMetrologicoBase.Activate()
            Catch ex As Exception

            End Try
        End If
    End Sub

    ' DIO270 
    ' Nos informa del tipo de medida que realiza la balanza
    'Parámetros de entrada
    'Ninguno
    'Parámetros de salida
    'rData --> 1 (grs.) / 2 (Kgs.) / 3 (ounces) / 4 (pounds)
    'rObject -->De tipo string. Hace referencia a la unidad de pesaje
    'utilizada en la balanza. Sólo tiene uso informativo
    Private Function ObtenerUnidadPesaje(ByRef Unidad As String) As Boolean
        Log("BalPFN_Dibal - DIO270 ObtenerUnidadPesaje", False)

        Try
            Dim DirectIOData As DirectIOData
            ' If Object is Nothing, ToString throws. The exception is caught, so the call
            ' returns False.
            DirectIOData = mScale.DirectIO(270, 0, Nothing)
            Unidad = DirectIOData.Object.ToString()
            Return True
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3838) & vbCrLf & vbCrLf & ex.Message, False)
        End Try

        Return False
    End Function

    'DIO 271
    'Concepto (cadena de 3 posiciones)
    Private Sub ObtenerMoneda()
        Log("BalPFN_Dibal - DIO271 ObtenerMoneda", False)

        Try
            Dim DirectIOData As DirectIOData
            DirectIOData = mScale.DirectIO(271, 0, Nothing)
            mMoneda = DirectIOData.Object.ToString()

        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3840) & vbCrLf & vbCrLf & ex.Message, False)
        End Try
    End Sub

    'DIO 220
    'Retorna el número de decimales que se utilizan cuando se pesa con tara
    Private Sub ObtenerDecimalesTara()
        Log("BalPFN_Dibal - DIO220 ObtenerDecimalesTara", False)
        Try
            Dim DirectIOData As DirectIOData
            DirectIOData = mScale.DirectIO(220, 0, Nothing)
            ' Data holds the number of decimals as an integer.
            mDecimalesTara = DirectIOData.Data
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3842) & vbCrLf & vbCrLf & ex.Message, False)
        End Try

    End Sub

    'DIO 221
    'Retorna el número de decimales que se utilizan cuando se pesa con independencia
    'del IDE de la balanza
    Private Sub ObtenerDecimalesPeso()
        Log("BalPFN_Dibal - DIO221 ObtenerDecimalesPeso", False)
        Try
            Dim DirectIOData As DirectIOData
            DirectIOData = mScale.DirectIO(221, 0, Nothing)
            mDecimalesPeso = DirectIOData.Data
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3843) & vbCrLf & vbCrLf & ex.Message, False)
        End Try

    End Sub


    'DIO 272
    'Parámetros de entrada
    'Ninguno
    'Parámetros de salida
    'rData --> Número de decimales que se utilizan para mostrar el precio
    'en el area de indicación
    Private Sub ObtenerDecimalesMoneda()
        Log("BalPFN_Dibal - DIO272 ObtenerDecimalesMoneda", False)

        Try
            Dim DirectIOData As DirectIOData
            DirectIOData = mScale.DirectIO(272, 0, Nothing)
            ' With Option Strict Off this conversion happens at run time. A value that cannot
            ' be converted throws here and is caught.
            mDecimalesMoneda = DirectIOData.Object
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3845) & vbCrLf & vbCrLf & ex.Message, False)
        End Try

    End Sub

    'Las AVMX100 solo utilizan el evento 3 --> "pesar algo en modo unitario"
    'que lo que hace es inicializar el display desde la balanza
    Private Sub Balanza_DirectIOEvent(ByVal sender As Object, ByVal e As DirectIOEventArgs) Handles mScale.DirectIOEvent

        Select Case e.EventNumber
            Case 3
                Log("BalPFN_Dibal - DirectIOEvent 3 (pesar algo en modo unitario)", False)
                ' Weighing mode is restored only if every step of the display reset succeeded.
                If BalanzaPC_InicializarDisplayBalanza() Then EstablecerModoPesaje()
        End Select

    End Sub

    'Inicializar a cero los datos del display de la balanza
    Public Overrides Function BalanzaPC_InicializarDisplayBalanza() As Boolean
        Log("BalPFN_Dibal - INICIALIZAR DISPLAY BALANZA", False)

        ' The first failing step ends the reset, and later steps are not run. The failing step
        ' has already shown its own message.
        If Not EstablecerDescripcion("") Then Return False 'quizás esté en modo unitario y tenga que mostrar las unidades entonces no destarará pero no nos importa
        If Not EstablecerUnidades(0) Then Return False
        If Not EstablecerPrecio(0) Then Return False
        If Not Destarar() Then Return False

        Return True
    End Function

    ' DIO 175
    'Líneas DIO-2 y 175-0 para destarar la balanza
    Private Function Destarar() As Boolean
        Log("BalPFN_Dibal - DIO175-0 Destarar", False)

        Try
            mScale.DirectIO(175, 0, Nothing)
            Return True
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3852) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

    End Function

    ' DIO 190
    'Tarar con un valor numérico.
    Public Function Tarar(ByVal Tara As Decimal) As Boolean

        Log("BalPFN_Dibal - DIO190 Tarar {0}", Tara)

        Try
            ' Tare is sent in thousandths, so 0.125 becomes 125. Convert.ToInt32 rounds halves
            ' to even, so 0.0125 gives 12. A value outside the Int32 range throws
            ' OverflowException, which is caught, and the method returns False.
            Dim DIO = Convert.ToInt32(Tara * 1000)
            ' Se utiliza la DirectIO 190 en lugar de la 175 porque la 190 funciona tanto en version única como 
            ' independiente, mientras que la 175 solo funciona con independiente.

            mScale.DirectIO(190, DIO, Nothing)
            Return True
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3856) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

    End Function

    ' DIO 180
    ' Tarar el peso visualizado por la balanza, valor que ha sido determinado con un patrón con peso conocido.
    ' Si el valor del peso es menor a la capacidad de la balanza la balanza se taraia completamente, en caso contrario
    ' quedarían peso remanente.
    Private Function TararDesdePlato() As Boolean

        Log("BalPFN_Dibal - DIO180 TararDesdePlato", False)

        Try
            mScale.DirectIO(180, 0, Nothing)

            Return True
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3856) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

    End Function

    ' DIO 175
    ' TaraNumerica.
    Private Function TaraNumerica(ByRef Tara As Decimal) As Boolean
        ' para una balanza dibal la DIO utilizada es 175, ya que es parecida a 180 y esta última se utiliza
        ' en la tara desde plato.
        'Seguramente debe de existir otra DIO para Numerica, pero en el manual ya no aparece.

        Log("BalPFN_Dibal - DIO175 TaraNumerica {0}", Tara)

        Try
            ' Scaled like Tarar: 0.5 becomes 500. Overflow is caught and returns False.
            Dim DIO = Convert.ToInt32(Tara * 1000)
            mScale.DirectIO(175, DIO, Nothing)

            Return True
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3856) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

    End Function

    ' Fijar Tara
    Private Function FijarTara() As Boolean

        Log("BalPFN_Dibal - DIO140 FijarTara", False)

        Try
            mScale.DirectIO(140, 0, Nothing)
            Return True
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(21405) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try


    End Function

    '-------------------PUBLIC INTERFACE HAL_BALANZA----------------------------
    Public Overrides Sub BalanzaPC_TararDesdePlato()

        Log("BalPFN_Dibal - BalanzaPC_TararDesdePlato", False)

        If BalanzaPC_InicializarDisplayBalanza() Then
            If EstablecerModoPesaje() Then
                ' The result is dropped. The caller only learns of a failure through the
                ' message shown.
                TararDesdePlato()
            End If
        End If

    End Sub

    ' Tara numérica
    Public Overrides Sub BalanzaPC_TaraNumerica(ByRef Tara As Decimal)
        Log("BalPFN_Dibal - BalanzaPC_TaraNumerica", False)

        If BalanzaPC_InicializarDisplayBalanza() Then
            If EstablecerModoPesaje() Then
                TaraNumerica(Tara)
            End If
        End If


    End Sub

    ' Fijar la tara inmediatamente (Hasta que se mueve la balanza)
    Public Overrides Sub BalanzaPC_FijarTara()
        Log("BalPFN_Dibal - BalanzaPC_FijarTara", False)

        ' The result is dropped. Errors only surface as the message shown.
        FijarTara()

    End Sub

    Protected Overrides Function BalanzaPC_Pesar(ByVal NumEmpleado As Decimal, ByVal Descripcion As String, ByVal Precio As Decimal, _
                                     ByRef Peso As Decimal, ByRef Tara As Decimal, ByRef TaraPrefijada As Boolean, ByRef Importe As Decimal) As Boolean

        Log("BalPFN_Dibal - BalanzaPC_Pesar {0} {1:C} Tara {2}", Descripcion.Trim(), Precio, Tara)

        If Not EstablecerModoPesaje() Then Return False

        ' Only a positive tare is sent. Zero or a negative value leaves the scale's current
        ' tare untouched.
        If Tara > 0 Then If Not Tarar(Tara) Then Return False
        ' The colon keeps both statements inside the If, so a failed price undoes the tare
        ' before returning.
        If Not EstablecerPrecio(Precio) Then Destarar() : Return False
        ' Cleanup runs in reverse order of setup: price back to 0, then the tare is cleared.
        ' If resetting the price fails, it returns at once and the tare is left in place.
        If Not EstablecerDescripcion(Descripcion) Then
            If Not EstablecerPrecio(0) Then
                Return False
            Else
                Destarar()
                Return False
            End If
        End If

        ' On a failed read the display is cleared in the order description, price, tare. The
        ' first cleanup step that fails stops the rest.
        If Not ObtenerPeso(Peso) Then
            If Not EstablecerDescripcion("") Then
                Return False
            ElseIf Not EstablecerPrecio(0) Then
                Return False
            Else
                Destarar()
                Return False
            End If
        End If

        ' Tara is overwritten with what the scale reports, so the caller's value is replaced
        ' even when one was passed in.
        If Not ObtenerTara(Tara, TaraPrefijada) Then Return False
        If Not ObtenerImporte(Importe) Then Return False

        Return True

    End Function

    Protected Overrides Function BalanzaPC_Unitario(ByVal NumEmpleado As Decimal, ByVal DescripcionPlu As String, ByVal PrecioPlu As Decimal, _
                                         ByVal UnidadesPlu As Integer, ByRef Unidades As Decimal, ByRef Importe As Decimal) As Boolean

        Log("BalPFN_Dibal - BalanzaPC_Unitario {0} {1:C} {2} uds", DescripcionPlu.Trim(), PrecioPlu, UnidadesPlu)

        If Not EstablecerModoUnitario() Then Return False
        If Not EstablecerPrecio(PrecioPlu) Then Return False
        If Not EstablecerUnidades(UnidadesPlu) Then Return False
        If Not EstablecerDescripcion(DescripcionPlu) Then Return False

        ' Units are read through the same weight read, so they get the same division by 1000
        ' as a weight.
        If Not ObtenerPeso(Unidades) Then Return False
        If Not ObtenerImporte(Importe) Then Return False

        Return True

    End Function

    Private Function EstablecerModoPesaje() As Boolean

        Log("BalPFN_Dibal - DIO235-1 EstablecerModoPesaje", False)

        Try
            mScale.DirectIO(235, 1, Nothing)
            ' DoEvents pumps the Windows message queue before returning, so UI and device
            ' handlers can run re-entrantly at this point.
            Application.DoEvents()
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3861) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

        ' The active unit is switched only after the DirectIO call succeeds. A failed switch
        ' keeps the previous unit.
        mUnidadPesaje = mUnidadPesajePeso

        Return True

    End Function

    Private Function EstablecerModoUnitario() As Boolean

        Log("BalPFN_Dibal - DIO235-0 EstablecerModoUnitario", False)

        Try
            mScale.DirectIO(235, 0, Nothing)
            Application.DoEvents()
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3862) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

        mUnidadPesaje = mUnidadPesajeUnit

        Return True

    End Function

    Private Function EstablecerUnidades(ByVal Unidades As Integer) As Boolean

        Log("BalPFN_Dibal - DIO240 EstablecerUnidades {0}", Unidades)

        Try
            mScale.DirectIO(240, Unidades, Nothing)
            Return True
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3863) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

    End Function

    Private Function EstablecerPrecio(ByVal Precio As Decimal) As Boolean

        Log("BalPFN_Dibal - UnitPrice EstablecerPrecio {0}", Precio)

        Try
            ' Price is sent in thousandths, so 2.35 becomes 2350. Prices above about
            ' 2,147,483.647 overflow Int32; the exception is caught and the method returns
            ' False.
            Dim DIO = Convert.ToInt32(Precio * 1000)
            mScale.UnitPrice = DIO
            Return True
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3863) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

    End Function

    Private Function EstablecerDescripcion(ByVal Descripcion As String) As Boolean

        Log("BalPFN_Dibal - DisplayText EstablecerDescripcion {0}", Descripcion)
        Try
            mScale.DisplayText(Descripcion)
            Return True
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3865) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

    End Function

    Private Function ObtenerPeso(ByRef Peso As Decimal) As Boolean

        Log("BalPFN_Dibal - ReadWeight ObtenerPeso", False)


        Try
            ' Waits up to 5000 ms for a reading. The scale returns grams, so 1250 becomes
            ' 1.25.
            Peso = mScale.ReadWeight(5000)
            ' mScale.ReadWeight está en gramos
            Peso = Peso / 1000

            Return True
        Catch ex As Exception

            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3866) & vbCrLf & vbCrLf & ex.Message, False)

            Return False
        End Try

    End Function

    Private Function ObtenerTara(ByRef Tara As Decimal, ByRef Prefijada As Boolean) As Boolean
        Log("BalPFN_Dibal - TareWeight ObtenerTara (+DIO235 si TaraPreprogramada)", False)

        Try
            ' TareWeight is in grams as well and is scaled the same way.
            Tara = mScale.TareWeight
            Tara = Tara / 1000
            Prefijada = False

            ' The prefixed check is made only when a tare exists. Only Data = 1 marks it as
            ' prefixed; any other value leaves it False.
            If Tara > 0 Then
                Dim DIO As DirectIOData
                DIO = mScale.DirectIO(255, 0, Nothing)
                If DIO.Data = 1 Then Prefijada = True
            End If

            Return True
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3867) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

    End Function

    Private Function ObtenerImporte(ByRef Importe As Decimal) As Boolean

        Log("BalPFN_Dibal - SalesPrice ObtenerImporte", False)

        Try
            ' The amount is taken as returned and is not divided by 1000, unlike weight and
            ' tare.
            Importe = mScale.SalesPrice
            Return True
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3869) & vbCrLf & vbCrLf & ex.Message, False)
            Return False
        End Try

    End Function


    Public Overrides Sub OcultarDisplay()
        Log("BalPFN_Dibal - OcultarDisplay", False)
        zOcultarDisplay()
    End Sub

    Private Sub zOcultarDisplay()
        Log("BalPFN_Dibal - DIO227-0 zOcultarDisplay", False)

        Try
            mScale.DirectIO(227, 0, Nothing)

        Catch ex As Exception

            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3870) & vbCrLf & vbCrLf & ex.Message, False)

        End Try

    End Sub

    Public Overrides Sub MostrarDisplay()
        Log("BalPFN_Dibal - MostrarDisplay", False)
        zMostrarDisplay()
    End Sub

    Private Sub zMostrarDisplay()
        Log("BalPFN_Dibal - DIO225-0 zMostrarDisplay", False)

        Try
            mScale.DirectIO(225, 0, Nothing)
        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
            LanzarMensaje(Traduc(3871) & vbCrLf & vbCrLf & ex.Message, False)
        End Try
    End Sub

    ''' <summary>
    ''' The three lines are always joined with two line breaks, so empty optional lines still
    ''' add blank lines. TamanyoLetra goes to display parameter 7.
    ''' </summary>
    Public Sub MensajeDisplayVendedor(ByVal Linea1 As String, Optional ByVal Linea2 As String = "", Optional ByVal Linea3 As String = "", Optional ByVal TamanyoLetra As Integer = 24)
        Log("BalPFN_Dibal - DIO226-7,228,227-1 MensajeDisplayVendedor {0} {1} {2}", Linea1, Linea2, Linea3)

        Try
            'DirectIO 226 seleccionar un parametro del display
            mScale.DirectIO(226, 7, TamanyoLetra)
            'DirectIO 228 de mensaje a visualizar el el display del vendedor
            Dim mensajeCompleto = Linea1 & vbNewLine & Linea2 & vbNewLine & Linea3
            ' Errors are only logged and no message is shown, so a failed display message
            ' never interrupts the sale.
            mScale.DirectIO(228, 0, mensajeCompleto)

            'DirectIO 227-1 mostrar el mensaje en el display del vendedor
            mScale.DirectIO(227, 1, Nothing)

        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lines shorter than 17 are padded with spaces. PadRight never truncates, so longer lines
    ''' pass through at full length.
    ''' </summary>
    Public Sub MensajeDisplayAzul(ByVal Linea1 As String, ByVal Linea2 As String)
        Log("BalPFN_Dibal - DIOx7 MensajeDisplayAzul {0} {1}", Linea1, Linea2)

        Linea1 = Linea1.PadRight(mAnchoDisplay)
        Linea2 = Linea2.PadRight(mAnchoDisplay)

        Try
            ' Parameters 1, 3 and 5 are set once and apply to both lines. Parameter 2 is set
            ' again before each 224 write: 10 for the first line and 30 for the second.
            mScale.DirectIO(226, 1, 0)
            mScale.DirectIO(226, 2, 10)
            mScale.DirectIO(226, 3, DIO_PARAM_PARAMETROS_MENSAJE_BLOQUEANTE_DISPLAY_TIPOLETRA.FONT_14x19)
            mScale.DirectIO(226, 5, DIO_PARAM_PARAMETROS_MENSAJE_BLOQUEANTE_DISPLAY_EFECTO.NORMAL)

            mScale.DirectIO(224, 0, Linea1)

            mScale.DirectIO(226, 2, 30)

            mScale.DirectIO(224, 0, Linea2)

        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
        End Try
    End Sub

    Public Sub MensajeDisplayAzul(ByVal Linea1 As String, ByVal Linea2 As String, _
                                  ByVal Linea3 As String, ByVal Linea4 As String, _
                                  ByVal Linea5 As String)
        Log("BalPFN_Dibal - DIOx13 MensajeDisplayAzul {0} {1} {2} {3} {4}", Linea1, Linea2, Linea3, Linea4, Linea5)

        Dim anchoA As Integer = 34

        If Linea1.Length < anchoA Then
            Linea1 = New String(" "c, (anchoA - Linea1.Length) \ 2) & Linea1
        End If

        If Linea2.Length < anchoA Then
            Linea2 = New String(" "c, (anchoA - Linea2.Length) \ 2) & Linea2
        End If

        Linea1 = Linea1.PadRight(anchoA)
        Linea2 = Linea2.PadRight(anchoA)
        Linea3 = Linea3.PadRight(anchoA)
        Linea4 = Linea4.PadRight(anchoA)
        Linea5 = Linea5.PadRight(anchoA)

        Try
            ' Parameter 2 takes 3, 14, 27, 40 and 53 before each of the five writes. The other
            ' parameters stay fixed for all lines.
            mScale.DirectIO(226, 1, 0)
            mScale.DirectIO(226, 2, 3)
            mScale.DirectIO(226, 3, DIO_PARAM_PARAMETROS_MENSAJE_BLOQUEANTE_DISPLAY_TIPOLETRA.FONT_7x11)
            mScale.DirectIO(226, 5, DIO_PARAM_PARAMETROS_MENSAJE_BLOQUEANTE_DISPLAY_EFECTO.NORMAL)

            mScale.DirectIO(224, 0, Linea1)

            mScale.DirectIO(226, 2, 14)

            mScale.DirectIO(224, 0, Linea2)

            mScale.DirectIO(226, 2, 27)

            mScale.DirectIO(224, 0, Linea3)

            mScale.DirectIO(226, 2, 40)

            mScale.DirectIO(224, 0, Linea4)

            mScale.DirectIO(226, 2, 53)

            mScale.DirectIO(224, 0, Linea5)

        Catch ex As Exception
            Log("BalPFN_Dibal - Excepción {0}", ex.Message)
        End Try
    End Sub

    Public Overrides Sub BalanzaPC_Desbloquear(ByVal InicializarDisplay As Boolean)
        Log("BalPFN_Dibal - Desbloquear (tras 2 segundos) - Inicializar display: {0}", InicializarDisplay.ToString())

        ' This blocks the calling thread for 2 s. Then the display is shown, optionally reset,
        ' focus is returned, and pending messages are pumped.
        Sleep(2000)
        zMostrarDisplay()

        If InicializarDisplay Then
            BalanzaPC_InicializarDisplayBalanza()
        End If
        zEnfocarFormularioPadre()
        Application.DoEvents()
    End Sub

End Class
