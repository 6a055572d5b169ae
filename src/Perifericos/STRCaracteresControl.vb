Public Structure STRCaracteresControl

    Public InicializarImpresora As String

    Public SecuenciaInicio1 As String            'Secuencia de escape para indicar que el próximo caracter es para controlar la impresora
    Public SecuenciaInicio2 As String            'Secuencia de escape para indicar el comienzo de una directiva para cambiar el modo de la impresora (negrita,color rojo) etc
    Public TipoLetraInicial As String            'Carácter de control que permite seleccionar el tipo de letra

    Public ActivarColorRojo As String            'Carácter de control que permite activar la impresión de todo el texto que sigue en color rojo
    Public CancelarColorRojo As String           'Carácter de control que permite cancelar la impresión de todo el texto que sigue en color rojo

    Public ActivarNegrita As String              'Carácter de control que permite activar la impresión de todo el texto que sigue en negrita
    Public CancelarNegrita As String             'Carácter de control que permite cancelar la impresión de todo el texto que sigue en negrita

    Public ActivarLetraAlta As String            'Carácter de control que permite activar la impresión de todo el texto que sigue en letra alta
    Public CancelarLetraAlta As String           'Carácter de control que permite cancelar la impresión de todo el texto que sigue en letra alta

    Public ActivarExpandida As String            'Carácter de control que permite activar la impresión de todo el texto que sigue en letra expandida
    Public CancelarExpandida As String           'Carácter de control que permite cancelar la impresión de todo el texto que sigue en letra expandida

    Public ImpresionLogo As String               'Carácter de control que permite imprimir el logotipo de la tienda en el recibo de venta
    Public AperturaCajon As String               'Carácter de control que permite abrir el cajón a través de la impresora

    Public CortePapel As String                  'Carácter de control que permite cortar el papel del recibo de venta
    Public LineasDeSaltoAlFinal As String        'Carácter de control que permite controlar el salto de línea al final del ticket.

    Public ActivarSlipPrinter As String          'Carácter de control que permite activar la impresora de formularios
    Public CancelarSlipPrinter As String         'Carácter de control que permite cancelar la impresora de formularios
    Public LiberacionPapel As String             'Carácter de control que permite no liberar el papel en la impresora de formularios
    Public EspCintaControl As String             'Carácter de control que permite la espera de la impresora de formularios

    Public ActivarDisplay As String              'Carácter de control que permite activar el display asociado a la impresora
    Public CancelarDisplay As String             'Carácter de control que permite cancelar el display asociado a la impresora
    Public BorrarDisplay As String               'Carácter de control que permite borrar el display asociado a la impresora

    Public ActivarPapel As String                'Carácter de control que permite activar el papel continuo
    Public SaltoLineas As String                 'Carácter de control que permite que la impresora haga un salto línea
    Public ExpulsionPapelSlip As String          'Carácter de control que permite que la impresora de forumalrios libere el papel(expulse el papel)

    Public LineasSaltoFinal As Integer

    Public AP701AActivar As String
    Public AP701AImprimirDer As String
    Public AP701AImprimirIzqLin1 As String
    Public AP701AImprimirIzqLin2 As String

    Public CmdExterno_AperturaCajon As String

    'Proceso que se encarga de copiar la informacion de los caracteres de control para cada uno de los tipos de impresoras.
    Public Sub New(CC As STRCaracteresControl)
        CopiarParametros(CC)
    End Sub

    Public Sub New(drImpresora As DataRow)
        CopiarParametros(drImpresora)
    End Sub

    Public Sub CopiarParametros(CC As STRCaracteresControl)
        InicializarImpresora = CC.InicializarImpresora

        SecuenciaInicio1 = CC.SecuenciaInicio1
        SecuenciaInicio2 = CC.SecuenciaInicio2
        TipoLetraInicial = CC.TipoLetraInicial

        ActivarColorRojo = CC.ActivarColorRojo
        CancelarColorRojo = CC.CancelarColorRojo

        ActivarNegrita = CC.ActivarNegrita
        CancelarNegrita = CC.CancelarNegrita

        ActivarLetraAlta = CC.ActivarLetraAlta
        CancelarLetraAlta = CC.CancelarLetraAlta

        ActivarExpandida = CC.ActivarExpandida
        CancelarExpandida = CC.CancelarExpandida

        ImpresionLogo = CC.ImpresionLogo
        AperturaCajon = CC.AperturaCajon

        CortePapel = CC.CortePapel
        LineasDeSaltoAlFinal = CC.LineasDeSaltoAlFinal

        ActivarSlipPrinter = CC.ActivarSlipPrinter
        CancelarSlipPrinter = CC.CancelarSlipPrinter
        LiberacionPapel = CC.LiberacionPapel
        EspCintaControl = CC.EspCintaControl

        ActivarDisplay = CC.ActivarDisplay
        CancelarDisplay = CC.CancelarDisplay
        BorrarDisplay = CC.BorrarDisplay

        ActivarPapel = CC.ActivarPapel
        SaltoLineas = CC.SaltoLineas
        ExpulsionPapelSlip = CC.ExpulsionPapelSlip
        LineasSaltoFinal = CC.LineasSaltoFinal

        AP701AActivar = CC.AP701AActivar
        AP701AImprimirDer = CC.AP701AImprimirDer
        AP701AImprimirIzqLin1 = CC.AP701AImprimirIzqLin1
        AP701AImprimirIzqLin2 = CC.AP701AImprimirIzqLin2

        CmdExterno_AperturaCajon = CC.CmdExterno_AperturaCajon
    End Sub

    Public Sub CopiarParametros(drImpresora As DataRow)
        InicializarImpresora = CaracterControlACadena(drImpresora("Inicializar_Impresora"))

        SecuenciaInicio1 = CaracterControlACadena(drImpresora("Secuencia_Inicio1"))
        SecuenciaInicio2 = CaracterControlACadena(drImpresora("Secuencia_Inicio2"))
        TipoLetraInicial = CaracterControlACadena(drImpresora("Tipo_Letra_Inicial"))

        ActivarColorRojo = CaracterControlACadena(drImpresora("Activar_Color_Rojo"))
        CancelarColorRojo = CaracterControlACadena(drImpresora("Cancelar_Color_rojo"))

        ActivarNegrita = CaracterControlACadena(drImpresora("Activar_Negrita"))
        CancelarNegrita = CaracterControlACadena(drImpresora("Cancelar_Negrita"))

        ActivarLetraAlta = CaracterControlACadena(drImpresora("Activar_Letra_Alta"))
        CancelarLetraAlta = CaracterControlACadena(drImpresora("Cancelar_Letra_Alta"))

        ActivarExpandida = CaracterControlACadena(drImpresora("Activar_Expandida"))
        CancelarExpandida = CaracterControlACadena(drImpresora("Cancelar_Expandida"))

        ImpresionLogo = CaracterControlACadena(drImpresora("Impresion_Logo"))

        AperturaCajon = CaracterControlACadena(drImpresora("Apertura_Cajon")) + vbCr
        CortePapel = CaracterControlACadena(drImpresora("Corte_Papel"))

        ActivarSlipPrinter = CaracterControlACadena(drImpresora("Activar_SlipPrinter"))
        CancelarSlipPrinter = CaracterControlACadena(drImpresora("Cancelar_SlipPrinter"))
        LiberacionPapel = CaracterControlACadena(drImpresora("Liberacion_Papel"))
        EspCintaControl = CaracterControlACadena(drImpresora("Esp_Cinta_Control"))

        ActivarDisplay = CaracterControlACadena(drImpresora("Activar_Display"))
        CancelarDisplay = CaracterControlACadena(drImpresora("Cancelar_Display"))
        BorrarDisplay = CaracterControlACadena(drImpresora("Borrar_Display"))

        ActivarPapel = CaracterControlACadena(drImpresora("Activar_Papel"))

        SaltoLineas = CaracterControlACadena(drImpresora("Salto_Lineas"))
        ExpulsionPapelSlip = CaracterControlACadena(drImpresora("Expulsion_Papel_Slip"))

        AP701AActivar = CaracterControlACadena("31,32")
        AP701AImprimirDer = CaracterControlACadena("27,81,78")
        AP701AImprimirIzqLin1 = CaracterControlACadena("27,82,64")
        AP701AImprimirIzqLin2 = CaracterControlACadena("27,82,65")

        CmdExterno_AperturaCajon = CaracterControlAIdentificadorDLL(drImpresora("Apertura_Cajon"))
    End Sub

    'Le asigna una cadena vacia a cada uno de los comandos de control.
    Public Sub BorrarCaracteresDeControl()
        InicializarImpresora = ""

        SecuenciaInicio1 = ""
        SecuenciaInicio2 = ""
        TipoLetraInicial = ""

        ActivarColorRojo = ""
        CancelarColorRojo = ""

        ActivarNegrita = ""
        CancelarNegrita = ""

        ActivarLetraAlta = ""
        CancelarLetraAlta = ""

        ActivarExpandida = ""
        CancelarExpandida = ""

        ImpresionLogo = ""
        AperturaCajon = ""

        CortePapel = ""
        LineasDeSaltoAlFinal = ""

        ActivarSlipPrinter = ""
        CancelarSlipPrinter = ""
        LiberacionPapel = ""
        EspCintaControl = ""

        ActivarDisplay = ""
        CancelarDisplay = ""
        BorrarDisplay = ""

        ActivarPapel = ""
        SaltoLineas = ""
        ExpulsionPapelSlip = ""
        LineasSaltoFinal = 0

        CmdExterno_AperturaCajon = ""
    End Sub

    Public Shared Function CaracterControlACadena(ByVal CaracterControl As String) As String
        Dim sdbConvertir As New System.Text.StringBuilder("")
        Dim sCadena As String
        Dim sCadenas As String()

        sCadenas = CaracterControl.Split(","c)
        For I = 0 To sCadenas.Length - 1
            sCadena = sCadenas(I).Trim
            Dim iValor As Integer
            If Integer.TryParse(sCadena, iValor) Then
                sdbConvertir.Append(ChrW(Integer.Parse(sCadena)), 1)
            ElseIf sCadena.StartsWith(Chr(34)) AndAlso sCadena.EndsWith(Chr(34)) Then
                sdbConvertir.Append(sCadena.Trim(Chr(34)))
            End If
        Next

        Return sdbConvertir.ToString
    End Function

    Public Shared Function CaracterControlValidar(ByVal CaracterControl As String) As Boolean
        Dim sCadena As String
        Dim sCadenas As String()

        Try
            sCadenas = CaracterControl.Split(","c)
            For I = 0 To sCadenas.Length - 1
                sCadena = sCadenas(I).Trim
                Dim iValor As Integer
                If Not Integer.TryParse(sCadena, iValor) Then
                    If Not (sCadena.StartsWith(Chr(34)) AndAlso sCadena.EndsWith(Chr(34))) Then
                        Return False
                    End If
                End If
            Next
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    Public Shared Function CaracterControlAIdentificadorDLL(ByVal CaracterControl As String) As String
        Dim sCadena As String
        Dim sDLL As String = ""

        Dim sCadenas As String() = CaracterControl.Split(","c)
        For I = 0 To sCadenas.Length - 1
            sCadena = sCadenas(I).Trim
            If sCadena.StartsWith("[") AndAlso sCadena.EndsWith("]") Then
                If sDLL = "" Then
                    sDLL = sCadena
                Else
                    sDLL = sDLL & "," & sCadena
                End If
            End If
        Next
        Return sDLL
    End Function
End Structure
