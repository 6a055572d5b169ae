Imports ProtoBuf

''' <summary>
''' Public module: its enums and functions can be used without the module name, and the two cached
''' lists below are shared by every caller in the process.
''' </summary>
Public Module EnumeracionesFiscales

    ''' <summary>
    ''' Describe el tipo de documento
    ''' </summary>
    ''' <remarks>
    ''' No depende de la plataforma
    ''' </remarks>
    Public Enum TipoDocumentoEmitir
        ''' <summary>
        ''' La factura es completa
        ''' </summary>
        Factura
        ''' <summary>
        ''' La factura es simplificada (no identifica al destinatario)
        ''' </summary>
        FacturaSimplificada
        ''' <summary>
        ''' La factura es completa y rectifica otra factura
        ''' </summary>
        RectificativaFactura
        ''' <summary>
        ''' La factura es simplificada y rectifica otras
        ''' </summary>
        RectificativaFacturaSimplificada
    End Enum

    Public Enum FiltroProductoServicio
        ''' <summary>
        ''' Total
        ''' </summary>
        Total

        ''' <summary>
        ''' Producto
        ''' </summary>
        Producto

        ''' <summary>
        ''' Servicio
        ''' </summary>
        Servicio
    End Enum

    ''' <summary>
    ''' Identifica la operación de IVA a efectos de la factura
    ''' </summary>
    ''' <remarks>
    ''' El número debe coincidir exactamente con el determinado por la DFA
    ''' </remarks>
    <Serializable()>
    <ProtoContract()>
    Public Enum TipoOperacionIVA
        ''' <summary>
        ''' No Exenta. Sin inversión de sujeto pasivo. Art. ...
        ''' </summary>
        <ProtoEnum()>
        T00_NoExentaSinInversionSujetoPasivo = 0

        ''' <summary>
        ''' Exenta. Art. 20. Exenciones en operaciones interiores. Art. 20Uno de Ley 37/1992
        ''' </summary>
        <ProtoEnum()>
        T01_ExentaPorArt20 = 1

        ''' <summary>
        ''' Exenta. Art. 21. Exenciones en las exportaciones de bienes. Art. 21 de la ley 37/1992 según lo previsto en el Reglamento de ejecución.
        ''' </summary>
        <ProtoEnum()>
        T02_ExentaPorArt21 = 2

        ''' <summary>
        ''' Exenta. Art. 22. Exenciones en las operaciones asimiladas a las exportaciones. Art. 22.Uno de la ley 37/1992.
        ''' </summary>
        <ProtoEnum()>
        T03_ExentaPorArt22 = 3

        ''' <summary>
        ''' Exenta. Art. 23. Exenciones relativas a las zonas francas, depósitos  francos y otros depósitos. Art. 23 de la ley 37/1992(excepto las que sean objeto de remisión por el Reglamento de ejecución a la normativa aduanera).
        ''' </summary>
        <ProtoEnum()>
        T04_ExentaPorArt23 = 4

        ''' <summary>
        ''' Exenta. Art. 24. Exenciones relativas a regímenes aduaneros y fiscales. Art. 24Uno a) de la Ley/1992 (exceptuando 24Uno c) y 24Uno d),que tienen carácter contable).
        ''' </summary>
        <ProtoEnum()>
        T05_ExentaPorArt24 = 5

        ''' <summary>
        ''' Exenta. Art. 25. Exenciones en las entregas de bienes destinados a otro Estado miembro. Art. 25 de la Ley 37/1992, siempre que se trate deentregas exentas que sean objeto de la declaración recapitulativa
        ''' </summary>
        <ProtoEnum()>
        T06_ExentaPorArt25 = 6

        ''' <summary>
        ''' Exenta por otros motivos. Supuestos del art. 84.Uno. 23º de Ley 37/1992(transmisión terrenos de golf) y del art. 134 de Ley 35/2006 (compraventa previa a la presentación de la declaración ISD)
        ''' </summary>
        <ProtoEnum()>
        T30_ExentaPorOtros = 9

        ''' <summary>
        ''' No Exenta. Con Inversión de Sujeto Pasivo (Art. 84.1.2º)
        ''' </summary>
        <ProtoEnum()>
        T50_NoExentaConInversionSujetoPasivo = 50

        ''' <summary>
        ''' No Exenta. Sin Inversión + Con Inversión de Sujeto Pasivo. Articulo 13.1.e LIVA
        ''' </summary>
        <ProtoEnum()>
        T51_NoExentaSinInversionConInversionSujetoPasivo = 51

        'Inicio Control fiscal 2022 - BT-26
        <ProtoMember(-1, IsRequired:=False)>
        T1001_NoSujetaOT = 1001 '"ART7_14_OTROS" 'No sujeta OT - No sujeto art. 7,14, Otros  (OT)
        <ProtoMember(-2, IsRequired:=False)>
        T1002_NoSujetaRL = 1002 '"NO_SUJETO_POR_REGLAS_DE_LOCALIZACION": 'No Sujeta RL – No sujeto por reglas  de localización (RL)
        <ProtoMember(-3, IsRequired:=False)>
        T1003_NoSujetaVT = 1003 '"NO_SUJETO_A_IVA_POR_SER_VENTAS_REALIZADAS_POR_CUENTA_DE_TERCEROS": 'No sujeta VT - No sujeto, ventas realizadas por cuenta de terceros  (VT)
        <ProtoMember(-4, IsRequired:=False)>
        T1004_NoSujetaIE = 1004 '"NO_SUJETO_POR_REGLAS_DE_LOCALIZACION_Y_REQUIERE_SER_I.TASA_EXTERIOR": 'No Sujeta IE – No sujeto en el TAI por reglas de localización, pero repercute impuesto extranjero, IPS/IGIC o IVA de otro estado miembro UE (IE)
        'Fin Control fiscal 2022 - BT-26

    End Enum

    ''' <summary>
    ''' Three-way split of TipoOperacionIVA used by ModoDeIVA. ListaInfoOperacionIVA maps each
    ''' operation type to exactly one of these.
    ''' </summary>
    Public Enum ModoOperacionIVA
        SujetaNoExenta
        SujetaExenta
        NoSujeta
    End Enum

    ''' <summary>
    ''' Both caches are built on first read and then returned as the same instance. Anything a
    ''' caller adds or removes stays visible to every later caller and to the lookup functions.
    ''' </summary>
    Private _ListaInfoRegimenIVA As List(Of InfoRegimenIVA)
    Private _ListaInfoOperacionIVA As List(Of InfoOperacionIVA)

    ''' <summary>
    ''' Holds only a subset of TipoRegimenIVA. The T999 "(sin seleccionar)" entry comes first, so a
    ''' list built from it starts with no regime chosen. Regimes left out here are still valid enum
    ''' values.
    ''' </summary>
    Public ReadOnly Property ListaInfoRegimenIVA() As List(Of InfoRegimenIVA)
        Get
            If _ListaInfoRegimenIVA Is Nothing Then
                _ListaInfoRegimenIVA = New List(Of InfoRegimenIVA)
                _ListaInfoRegimenIVA.Add(New InfoRegimenIVA(TipoRegimenIVA.T999_NoSeleccionado, "(sin seleccionar)"))
                _ListaInfoRegimenIVA.Add(New InfoRegimenIVA(TipoRegimenIVA.T01_RegimenGeneral, "Operación de régimen general."))
                _ListaInfoRegimenIVA.Add(New InfoRegimenIVA(TipoRegimenIVA.T02_Exportacion, "Exportación"))
                _ListaInfoRegimenIVA.Add(New InfoRegimenIVA(TipoRegimenIVA.T03_BienesUsadosArteColeccion, "Bienes usados, objetos de arte, antigüedades y objetos de colección."))
                _ListaInfoRegimenIVA.Add(New InfoRegimenIVA(TipoRegimenIVA.T04_OroInversion, "Régimen especial del oro de inversión"))
                _ListaInfoRegimenIVA.Add(New InfoRegimenIVA(TipoRegimenIVA.T19_RegimenEspecialAgriculturaGanaderiaPesca, "Régimen Especial de Agricultura, Ganadería y Pesca"))
                _ListaInfoRegimenIVA.Add(New InfoRegimenIVA(TipoRegimenIVA.T51_OperacionesEnRecargoDeEquivalencia, "Operaciones en Recargo de Equivalencia"))
                _ListaInfoRegimenIVA.Add(New InfoRegimenIVA(TipoRegimenIVA.T52_OperacionesEnRegimenSimplificado, "Operaciones en Régimen Simplificado"))

            End If
            Return _ListaInfoRegimenIVA
        End Get
    End Property

    ''' <summary>
    ''' ModoDeIVA and Descripcion_OperacionIVA look values up here. Every TipoOperacionIVA except
    ''' T51 has an entry, and a type without one gets those functions' fallback.
    ''' </summary>
    Public ReadOnly Property ListaInfoOperacionIVA As List(Of InfoOperacionIVA)
        Get
            If _ListaInfoOperacionIVA Is Nothing Then
                _ListaInfoOperacionIVA = New List(Of InfoOperacionIVA)
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T00_NoExentaSinInversionSujetoPasivo, ModoOperacionIVA.SujetaNoExenta, "No Exenta - Sin inversion sujeto pasivo"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T01_ExentaPorArt20, ModoOperacionIVA.SujetaExenta, "Art. 20. Exenciones en operaciones interiores"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T02_ExentaPorArt21, ModoOperacionIVA.SujetaExenta, "Art. 21. Exenciones en las exportaciones de bienes"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T03_ExentaPorArt22, ModoOperacionIVA.SujetaExenta, "Art. 22. Exenciones en las operaciones asimiladas a las exportaciones"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T04_ExentaPorArt23, ModoOperacionIVA.SujetaExenta, "Art. 23. Exenciones relativas a las zonas francas, depósitos  francos y otros depósito"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T05_ExentaPorArt24, ModoOperacionIVA.SujetaExenta, "Art. 24. Exenciones relativas a regímenes aduaneros y fiscales"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T06_ExentaPorArt25, ModoOperacionIVA.SujetaExenta, "Art. 25. Exenciones en las entregas de bienes destinados a otro Estado miembro"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T30_ExentaPorOtros, ModoOperacionIVA.SujetaExenta, "Exenta por otros motivos"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T50_NoExentaConInversionSujetoPasivo, ModoOperacionIVA.SujetaNoExenta, "No Exenta - Con Inversion sujeto pasivo"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T1001_NoSujetaOT, ModoOperacionIVA.NoSujeta, "No sujeta OT - No sujeto art. 7,14, Otros"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T1002_NoSujetaRL, ModoOperacionIVA.NoSujeta, "No Sujeta RL – No sujeto por reglas de localización"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T1003_NoSujetaVT, ModoOperacionIVA.NoSujeta, "No sujeta VT - No sujeto, ventas realizadas por cuenta de terceros (importe no computable a efectos de IVA ni de IRPF)"))
                _ListaInfoOperacionIVA.Add(New InfoOperacionIVA(TipoOperacionIVA.T1004_NoSujetaIE, ModoOperacionIVA.NoSujeta, "No Sujeta IE – No sujeto en el TAI por reglas de localización, pero repercute impuesto extranjero, IPS/IGIC o IVA de otro estado miembro UE"))
            End If
            Return _ListaInfoOperacionIVA
        End Get
    End Property

    ''' <summary>
    ''' Linear search where the first match wins. Values with no entry, such as T51 or an undefined
    ''' number, fall back to SujetaNoExenta, so they are treated as taxed rather than exempt.
    ''' </summary>
    Public Function ModoDeIVA(TipoExencion As TipoOperacionIVA) As ModoOperacionIVA
        For Each Info In ListaInfoOperacionIVA
            If TipoExencion = Info.TipoOperacionIVA Then Return Info.ModoOperacionIVA
        Next
        Return ModoOperacionIVA.SujetaNoExenta
    End Function

    ''' <summary>
    ''' A type with no entry, such as T51, gets an empty string, never Nothing.
    ''' </summary>
    Public Function Descripcion_OperacionIVA(TipoExencion As TipoOperacionIVA) As String
        For Each Info In ListaInfoOperacionIVA
            If TipoExencion = Info.TipoOperacionIVA Then Return Info.Descripcion
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Explicit numbers. protobuf-net writes enums as their numeric value, so changing a number
    ''' changes what stored data decodes to. T999 marks that no regime was chosen.
    ''' </summary>
    <Serializable()>
    <ProtoContract()>
    Public Enum TipoRegimenIVA
        ''' <summary>
        ''' Operación de régimen general.
        ''' </summary>
        <ProtoEnum()>
        T01_RegimenGeneral = 1

        ''' <summary>
        ''' Exportación.
        ''' </summary>
        <ProtoEnum()>
        T02_Exportacion = 2

        ''' <summary>
        ''' Operaciones a las que se aplique el régimen especial de bienes usados, objetos de arte, antigüedades y objetos de colección.
        ''' </summary>
        <ProtoEnum()>
        T03_BienesUsadosArteColeccion = 3

        ''' <summary>
        ''' Régimen especial del oro de inversión.
        ''' </summary>
        <ProtoEnum()>
        T04_OroInversion = 4

        ''' <summary>
        ''' Régimen especial de las agencias de viajes.
        ''' </summary>
        <ProtoEnum()>
        T05_AgenciasViaje = 5

        ''' <summary>
        ''' Régimen especial del grupo de entidades en IVA (Nivel avanzado)
        ''' </summary>
        <ProtoEnum()>
        T06_EntidadesEnIVA_Avanzado = 6

        ''' <summary>
        ''' Régimen especial del criterio de caja.
        ''' </summary>
        <ProtoEnum()>
        T07_CriterioCaja = 7

        ''' <summary>
        '''   Operaciones sujetas al IPSI / IGIC (Impuesto sobre la Producción, los Servicios y la Importación / Impuesto General Indirecto Canario).
        ''' </summary>
        <ProtoEnum()>
        T08_IPSI_IGIC = 8

        ''' <summary>
        ''' Operaciones de actividades en las que se aplique el Régimen especial de las agencias de viaje que actúan como mediadoras en nombre y por cuenta ajena.
        ''' </summary>
        <ProtoEnum()>
        T09_AgenciasViaje2 = 9

        ''' <summary>
        ''' Operaciones de arrendamiento de local de negocio.
        ''' </summary>
        <ProtoEnum()>
        T10_Honorarios = 10

        ''' <summary>
        ''' Factura con IRPF emitida por un arrendatario a quien dio un local de negocio en arrendamiento, debiendo retener él.
        ''' </summary>
        <ProtoEnum()>
        T11_ArrendamientoLocalNegocioConRetencion = 11

        ''' <summary>
        ''' El arrendador comunica al arrendatario que no se le ha practicado retención ("para que se lo descuente él")
        ''' </summary>
        <ProtoEnum()>
        T12_ArrendamientoLocalNegocioSinRetencion = 12

        ''' <summary>
        ''' Arrendamientos de local de negocio con y sin retención.
        ''' </summary>
        <ProtoEnum()>
        T13_ArrendamientoLocalNegocioConSinRetencion = 13

        ''' <summary>
        ''' Pendiente de Devengo - 1
        ''' </summary>
        ''' <remarks>Pendiente publicar descripción</remarks>
        <ProtoEnum()>
        T14_PendienteDevengo1 = 14

        ''' <summary>
        ''' Pendiente de Devengo - 2
        ''' </summary>
        ''' <remarks>Pendiente publicar descripción</remarks>
        <ProtoEnum()>
        T15_PendienteDevengo2 = 15

        ''' <summary>
        ''' Régimen Especial de Agricultura, Ganadería y Pesca
        ''' </summary>
        ''' <remarks>Pendiente publicar descripción</remarks>
        <ProtoEnum()>
        T19_RegimenEspecialAgriculturaGanaderiaPesca = 19

        ''' <summary>
        ''' Operaciones en Recargo de Equivalencia
        ''' </summary>
        ''' <remarks>Pendiente publicar descripción</remarks>
        <ProtoEnum()>
        T51_OperacionesEnRecargoDeEquivalencia = 51

        ''' <summary>
        ''' Operaciones en Régimen Simplificado
        ''' </summary>
        ''' <remarks>Pendiente publicar descripción</remarks>
        <ProtoEnum()>
        T52_OperacionesEnRegimenSimplificado = 52

        ''' <summary>
        ''' Operación de arrendamiento de local de negocio y no tiene la condición de empresario o profesional
        ''' </summary>
        ''' <remarks>Pendiente publicar descripción</remarks>
        <ProtoEnum()>
        T53_NoEsEmpresarioProfesional = 53

        ''' <summary>
        ''' Ningún régimen seleccionado
        ''' </summary>
        <ProtoEnum()>
        T999_NoSeleccionado = 999
    End Enum

    ''' <summary>
    ''' Apartados del firm del QR
    ''' </summary>
    Public Enum ZonaAplicacion
        ''' <summary>
        ''' Same order as the territories inside each version of PlataformaFiscalID, where every
        ''' version takes three consecutive values: Araba, Bizkaia, Gipuzkoa. Values 1 to 3 also
        ''' equal the v00_01 platform IDs.
        ''' </summary>
        Araba = 1
        Bizkaia = 2
        Gipuzkoa = 3
    End Enum

    ''' <summary>
    ''' Plataformas fiscales disponibles por provincia y versión
    ''' </summary>
    <Serializable()>
    <ProtoContract()>
    Public Enum PlataformaFiscalID
        ''' <summary>
        ''' No se ha asignado aun
        ''' </summary>
        <ProtoEnum()>
        NoAsignada = 0

        ''' <summary>
        ''' Versión 00_01 TicketBAI para Araba
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v00_01_Araba = 1

        ''' <summary>
        ''' Versión 00_01 TicketBAI para Bizkaia
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v00_01_Bizkaia = 2

        ''' <summary>
        ''' Versión 00_01 TicketBAI para Gipuzkoa
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v00_01_Gipuzkoa = 3

        ''' <summary>
        ''' Versión 01_00 TicketBAI para Araba
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v01_00_Araba = 4

        ''' <summary>
        ''' Versión 01_00 TicketBAI para Bizkaia
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v01_00_Bizkaia = 5

        ''' <summary>
        ''' Versión 01_00 TicketBAI para Gipuzkoa
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v01_00_Gipuzkoa = 6

        ''' <summary>
        ''' Versión 01_01 TicketBAI para Araba
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v01_01_Araba = 7

        ''' <summary>
        ''' Versión 01_01 TicketBAI para Bizkaia
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v01_01_Bizkaia = 8

        ''' <summary>
        ''' Versión 01_01 TicketBAI para Gipuzkoa
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v01_01_Gipuzkoa = 9

        ''' <summary>
        ''' Versión 01_02 TicketBAI para Araba
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v01_02_Araba = 10

        ''' <summary>
        ''' Versión 01_02 TicketBAI para Bizkaia
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v01_02_Bizkaia = 11

        ''' <summary>
        ''' Versión 01_02 TicketBAI para Gipuzkoa
        ''' </summary>
        <ProtoEnum()>
        TicketBAI_v01_02_Gipuzkoa = 12

    End Enum

    ''' <summary>
    ''' Starts at 1, so an unset TipoItemLinea (0) matches no member.
    ''' </summary>
    Public Enum TipoItemLinea
        Producto = 1
        Servicio = 2
        ProductoConRegimenGeneralForzado = 3
        ServicioConRegimenGeneralForzado = 4
    End Enum

    Public Enum FiltroRegimenIVA
        TodosRegimenes
        RegimenPropio
        RegimenGeneralForzado
    End Enum

    ''' <summary>
    ''' Select Case compares the Decimal by value, so 1 and 1.0 both give Producto. Inputs of 0,
    ''' negatives, fractions such as 2.5, or anything above 4 also end up as Producto.
    ''' </summary>
    Public Function ConvierteDecimalATipoItemLinea(valor As Decimal) As EnumeracionesFiscales.TipoItemLinea
        Select Case valor
            Case 1 : Return EnumeracionesFiscales.TipoItemLinea.Producto
            Case 2 : Return EnumeracionesFiscales.TipoItemLinea.Servicio
            Case 3 : Return EnumeracionesFiscales.TipoItemLinea.ProductoConRegimenGeneralForzado
            Case 4 : Return EnumeracionesFiscales.TipoItemLinea.ServicioConRegimenGeneralForzado
        End Select
        Return EnumeracionesFiscales.TipoItemLinea.Producto
    End Function

    ''' <summary>
    ''' For the four defined values this is the opposite of EsDocumentoCompleto. An undefined value
    ''' gets False from both.
    ''' </summary>
    Public Function EsDocumentoSimplificado(Tipo As TipoDocumentoEmitir) As Boolean
        Select Case Tipo
            Case TipoDocumentoEmitir.Factura : Return False
            Case TipoDocumentoEmitir.FacturaSimplificada : Return True
            Case TipoDocumentoEmitir.RectificativaFactura : Return False
            Case TipoDocumentoEmitir.RectificativaFacturaSimplificada : Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' True only for the two Rectificativa kinds. Undefined values give False.
    ''' </summary>
    Public Function EsDocumentoRectificativo(Tipo As TipoDocumentoEmitir) As Boolean
        Select Case Tipo
            Case TipoDocumentoEmitir.Factura : Return False
            Case TipoDocumentoEmitir.FacturaSimplificada : Return False
            Case TipoDocumentoEmitir.RectificativaFactura : Return True
            Case TipoDocumentoEmitir.RectificativaFacturaSimplificada : Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' Complete invoices identify the recipient. For undefined values see EsDocumentoSimplificado.
    ''' </summary>
    Public Function EsDocumentoCompleto(Tipo As TipoDocumentoEmitir) As Boolean
        Select Case Tipo
            Case TipoDocumentoEmitir.Factura : Return True
            Case TipoDocumentoEmitir.FacturaSimplificada : Return False
            Case TipoDocumentoEmitir.RectificativaFactura : Return True
            Case TipoDocumentoEmitir.RectificativaFacturaSimplificada : Return False
        End Select
        Return False
    End Function

    '----------------------------------------------------------------------------------------------------

    <Serializable()>
    <ProtoContract()>
    Public Enum TipoEnvioServidor
        ''' <summary>
        ''' No explicit numbers, so Normal is 0 and ZuzenduAlta is 1 by declaration order. Inserting
        ''' or reordering members changes the numbers protobuf-net writes, and data already stored
        ''' then decodes to different members. The same holds for TipoEstadoFactura, ModoLROE,
        ''' TipoCertificado and TipoPresentador.
        ''' </summary>
        <ProtoEnum()> Normal
        <ProtoEnum()> ZuzenduAlta
    End Enum

    ''' <summary>
    ''' Numbered 0 to 6 by declaration order. SinVerificar is 0, so an unset field reads as not yet
    ''' verified. New states must go at the end to keep stored values meaning the same.
    ''' </summary>
    <Serializable()>
    <ProtoContract()>
    Public Enum TipoEstadoFactura
        ''' <summary>
        ''' Aun no se ha validado
        ''' </summary>
        <ProtoEnum()> SinVerificar

        ''' <summary>
        ''' La factura es válida
        ''' </summary>
        <ProtoEnum()> Correcto

        ''' <summary>
        ''' La factura es incorrecta
        ''' </summary>
        <ProtoEnum()> Incorrecto

        ''' <summary>
        ''' Se ha enviado pero no está del todo bien
        ''' </summary>
        <ProtoEnum()> AceptadoConErrores

        ''' <summary>
        ''' Está anulada por la versión 10
        ''' </summary>
        <ProtoEnum()> Anulado

        ''' <summary>
        ''' Se acaba de verificar pero es un duplicado (v00_01)
        ''' </summary>
        <ProtoEnum()> YaPresentada

        ''' <summary>
        ''' Estado asignado para ficheros que no necesitan envío al LROE
        ''' </summary>
        <ProtoEnum()> Ignorable

        ''' <summary>
        ''' States the submissions viewer shows and filters by: no signing certificate, no tax
        ''' office (sede) for the platform, and a batch not yet sent to the LROE.
        ''' </summary>
        <ProtoEnum()> SinCertificado
        <ProtoEnum()> SinSede
        <ProtoEnum()> LoteSinLROE

    End Enum

    Public Enum TipoRespuestaWeb
        Correcta
        ParcialmenteCorrecta
        Incorrecta
    End Enum

    <Serializable()>
    <ProtoContract()>
    Public Enum ModoLROE
        ''' <summary>
        ''' ModoPruebas, ConLROEinmediato and ConLROEalCierre test these by name, not by position.
        ''' Even so, the implicit numbers 0 to 5 are what gets serialized.
        ''' </summary>
        <ProtoEnum()> Pruebas_Manual
        <ProtoEnum()> Pruebas_AlCierre
        <ProtoEnum()> Pruebas_Inmediato
        <ProtoEnum()> Produccion_Manual
        <ProtoEnum()> Produccion_AlCierre
        <ProtoEnum()> Produccion_Inmediato
    End Enum

    ''' <summary>
    ''' Every defined state has a text, and Ignorable shows as "Sin LROE". An undefined value gives
    ''' an empty string.
    ''' </summary>
    Public Function DescripcionEstadoFactura(EstadoFactura As TipoEstadoFactura) As String
        Select Case EstadoFactura
            Case TipoEstadoFactura.SinVerificar : Return "Sin Verificar"
            Case TipoEstadoFactura.Correcto : Return "Correcto"
            Case TipoEstadoFactura.Incorrecto : Return "Incorrecto"
            Case TipoEstadoFactura.AceptadoConErrores : Return "Aceptado Con Errores"
            Case TipoEstadoFactura.Anulado : Return "Anulado"
            Case TipoEstadoFactura.YaPresentada : Return "Ya Presentada"
            Case TipoEstadoFactura.Ignorable : Return "Sin LROE"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Builds a new dictionary on each call, so callers may change it without affecting others.
    ''' Keys must be unique, because Add throws on a repeated mode.
    ''' </summary>
    Public Function ModoLROE_Disponibles() As Dictionary(Of ModoLROE, String)
        Dim RV As New Dictionary(Of ModoLROE, String)
        RV.Add(ModoLROE.Pruebas_Manual, "Pruebas - LROE manual")
        RV.Add(ModoLROE.Pruebas_AlCierre, "Pruebas - LROE al cierre del día")
        RV.Add(ModoLROE.Pruebas_Inmediato, "Pruebas - LROE inmediato")
        RV.Add(ModoLROE.Produccion_Manual, "Producción - LROE manual")
        RV.Add(ModoLROE.Produccion_AlCierre, "Producción - LROE al cierre del día")
        RV.Add(ModoLROE.Produccion_Inmediato, "Producción - LROE inmediato")
        Return RV
    End Function

    ''' <summary>
    ''' Because of Case Else, any value that is not one of the three Pruebas modes counts as
    ''' production, including an undefined one.
    ''' </summary>
    Public Function ModoPruebas(ModoLROE As ModoLROE) As Boolean
        Select Case ModoLROE
            Case ModoLROE.Pruebas_Manual : Return True
            Case ModoLROE.Pruebas_AlCierre : Return True
            Case ModoLROE.Pruebas_Inmediato : Return True
            Case Else : Return False
        End Select
    End Function

    ''' <summary>
    ''' True only for the two Inmediato modes. Everything else gives False, including undefined
    ''' values.
    ''' </summary>
    Public Function ConLROEinmediato(ModoLROE As ModoLROE) As Boolean
        Select Case ModoLROE
            Case ModoLROE.Pruebas_Manual : Return False
            Case ModoLROE.Pruebas_AlCierre : Return False
            Case ModoLROE.Pruebas_Inmediato : Return True
            Case ModoLROE.Produccion_Manual : Return False
            Case ModoLROE.Produccion_AlCierre : Return False
            Case ModoLROE.Produccion_Inmediato : Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' Also true for the two Inmediato modes, so only the two Manual modes and undefined values
    ''' give False.
    ''' </summary>
    Public Function ConLROEalCierre(ModoLROE As ModoLROE) As Boolean
        Select Case ModoLROE
            Case ModoLROE.Pruebas_Manual : Return False
            Case ModoLROE.Pruebas_AlCierre : Return True
            Case ModoLROE.Pruebas_Inmediato : Return True
            Case ModoLROE.Produccion_Manual : Return False
            Case ModoLROE.Produccion_AlCierre : Return True
            Case ModoLROE.Produccion_Inmediato : Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' Numbered 0 to 4 by declaration order, with Dispositivo as the default 0.
    ''' </summary>
    <Serializable()>
    <ProtoContract()>
    Public Enum TipoCertificado
        <ProtoEnum()> Dispositivo
        <ProtoEnum()> RepresentacionPersonaJuridica
        <ProtoEnum()> SelloEmpresa
        <ProtoEnum()> PersonaFisica
        <ProtoEnum()> Autonomo
    End Enum

    <Serializable()>
    <ProtoContract()>
    Public Enum TipoPresentador
        <ProtoEnum()> PersonaJuridica
        <ProtoEnum()> PersonaFisica
    End Enum

    '----------------------------------------------------------------------------------------------------

    Public Function TipoPresentadorDisponibles() As Dictionary(Of TipoPresentador, String)
        ' Builds a new dictionary on each call. The values are the descriptions shown for each
        ' presenter type.
        Dim RV As New Dictionary(Of TipoPresentador, String)
        RV.Add(TipoPresentador.PersonaJuridica, "Empresa/Persona Jurídica")
        RV.Add(TipoPresentador.PersonaFisica, "Persona Física")
        Return RV
    End Function

    '----------------------------------------------------------------------------------------------------

End Module
