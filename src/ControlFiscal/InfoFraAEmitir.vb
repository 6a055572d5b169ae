Imports System.Collections.Generic

'// ########################################################################################### #
'				 # InfoFraAEmitir #
'				 # Información genérica de factura a emitir. #
'				 # Se lo deben proporcionar las aplicaciones que emplean esta LIB #
'// ########################################################################################### #
Public Class FacturaInfo

    Public TipoDocumento As EnumeracionesFiscales.TipoDocumentoEmitir = EnumeracionesFiscales.TipoDocumentoEmitir.Factura

    ''' <summary>
    ''' Identificador del cliente
    ''' </summary>
    ''' <remarks></remarks>
    Public Destinatario_Identificador As ParticipanteFiscal = New ParticipanteFiscal()
    Public Destinatario_Descripcion As String = ""
    Public Destinatario_CodigoPostal As String = ""
    Public Destinatario_Direccion As String = ""
    'Datos de la cabecera
    Public CabeceraFactura_Serie As String = ""
    Public CabeceraFactura_Numero As String = ""

    ''' <summary>
    ''' Terminal donde se emite el documento
    ''' </summary>
    ''' <remarks></remarks>
    Public CabeceraFactura_Terminal As String = ""

    ''' <summary>
    ''' Unset dates keep Date.MinValue; nothing in this class checks them.
    ''' </summary>
    Public CabeceraFactura_FechaHora As Date
    Public CabeceraFactura_FechaOperacion As Date
    Public CabeceraFactura_Descripcion As String = ""

    ''' <summary>
    ''' ImporteTotal de la cabecera (si difiere de las sumas de las partes)
    ''' </summary>
    Public CabeceraFactura_ImporteTotal As Decimal = 0

    'InfoFraRectificada:
    Public FacturaRectificada_Serie As String = ""
    Public FacturaRectificada_Numero As String = ""
    Public FacturaRectificada_Fecha As Date
    Public FacturaRectificada_Base As Decimal = 0.0@
    Public FacturaRectificada_CuotaIVA As Decimal = 0.0@
    Public FacturaRectificada_CuotaRE As Decimal = 0.0@
    Public FacturaRectificada_ImporteTotal As Decimal = 0.0@

    ''' <summary>
    ''' Lista de productos/servicios a emitir
    ''' </summary>
    Public Lineas As New System.Collections.Generic.List(Of FacturaInfo_Linea)()

    ''' <summary>
    ''' Stays Nothing until AddFacturaSustituida creates it, so readers must check for Nothing.
    ''' </summary>
    Public FacturasSustituidas As List(Of InfoFraSustituida)

    ''' <summary>
    ''' Verifica si existen diferencias por decimales perdidos entre el sumatorio de los totales de las líneas y el total de la factura.
    ''' Las diferencias se reparten proporcionalmente entre las líneas; el resto del redondeo se ajusta en la línea de mayor importe total.
    ''' </summary>
    Public ControlarDesajusteLineas As Boolean = False

    '// ########################################################################################### #
    '	  Propiedades extra
    '// ########################################################################################### #
    Protected _ErrorInicializacion As String = ""

    ''' <summary>
    ''' An explicitly set message takes precedence. Otherwise the error comes from the recipient
    ''' identifier, and only when its TipoID is not 0. An empty string means no error, and setting
    ''' "" returns to the derived value.
    ''' </summary>
    Public Property ErrorInicializacion() As String
        Get
            If _ErrorInicializacion <> "" Then
                Return _ErrorInicializacion
            Else
                If (Destinatario_Identificador IsNot Nothing) AndAlso (Destinatario_Identificador.TipoID <> 0) Then
                    If Destinatario_Identificador.ValorID_Error <> "" Then
                        Return $"IDENTIFICADOR ERRÓNEO DE CLIENTE: {Destinatario_Identificador.ValorID_Error}"
                    End If
                End If
                Return ""
            End If
        End Get
        Set(ByVal value As String)
            _ErrorInicializacion = value
        End Set
    End Property

    '// ########################################################################################### #
    '	  Funciones públicas
    '// ########################################################################################### #

    Public Sub PrepararFactura(PlataformaFiscal As PlataformaFiscal)
        ' Serie and Numero are replaced by the platform's normalized forms; the other header
        ' fields are left as they are.
        Me.CabeceraFactura_Serie = PlataformaFiscal.NormalizaCadenaSerieFactura(Me.CabeceraFactura_Serie)
        Me.CabeceraFactura_Numero = PlataformaFiscal.NormalizaCadenaNumeroFactura(Me.CabeceraFactura_Numero)
    End Sub

    ''' <summary>
    ''' Corrige las discrepancias redondeando los valores al nº de decimales permitido por la plataforma fiscal PlataformaFiscal
    ''' </summary>
    Public Sub CorregirDiscrepanciasFiscalesLineas(ByVal PlataformaFiscal As PlataformaFiscal)
        ' Corrige discrepancias de redondeo y de sumas.
        Me.RedondearFiscalmente(PlataformaFiscal)

        ' Ajuste posterior
        If Me.ControlarDesajusteLineas = True Then
            ' Rounding runs first, so the gap is spread over lines whose quantities already fit
            ' the platform. Each adjusted line rounds its quantity again. The Boolean result is
            ' not used here.
            Me.ControlaDesajusteLineas(PlataformaFiscal)
        End If
    End Sub

    ''' <summary>
    ''' Redondeo de línea(s) de factura a los decimales determinados por plataforma fiscal.
    ''' </summary>
    Private Sub RedondearFiscalmente(ByVal PlataformaFiscal As PlataformaFiscal)
        For Each LineaActual As FacturaInfo_Linea In Lineas
            LineaActual.RedondearFiscalmente(PlataformaFiscal)
        Next
    End Sub
#Region "Sumatorio"

    ''' <summary>
    ''' Corrige un descuadre entre el sumatorio de los totales de las líneas de factura y el importe total de la cabecera.
    ''' La diferencia se reparte proporcionalmente entre los totales de las líneas y cada línea recalcula
    ''' su base, cuotas y descuento a partir del nuevo total.
    ''' Devuelve False si no había descuadre.
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ControlaDesajusteLineas(ByVal PlataformaFiscal As PlataformaFiscal) As Boolean

        ' DescuadreFacturaAPlasmar=DiferenciaQueDebemosLograrEnLosTotales=Total_Factura_Original - Sumatorio(Total_Linea_Calculado)
        Dim Sumatorio_Total_Calculado As Decimal = 0
        Dim LP_ImportesTotales As New System.Collections.Generic.List(Of Decimal)
        For Each LineaActual As FacturaInfo_Linea In Me.Lineas
            ' Totals are collected in line order, so entry idx of the corrected array maps back to
            ' Lineas(idx).
            LP_ImportesTotales.Add(LineaActual.ImporteTotalConIvaRe)
            Sumatorio_Total_Calculado += LineaActual.ImporteTotalConIvaRe
        Next
        ' The header total is the target. Example: a header of 100.00 and three lines of 33.33
        ' leave a gap of 0.01. If the header is left at 0, the gap is minus the whole sum and
        ' every line total is scaled to zero.
        Dim DescuadreFacturaAPlasmar As Decimal = Me.CabeceraFactura_ImporteTotal - Sumatorio_Total_Calculado


        ' Ajuste
        If DescuadreFacturaAPlasmar = 0 Then Return False

        ' Ajustamos cada importe total proporcionalmente
        Dim Lista_ImportesTotalesCorregidos() As Decimal = SumarProporcionalmente(LP_ImportesTotales.ToArray, DescuadreFacturaAPlasmar, PlataformaFiscal.NumDecimalesRedondeo)
        Dim Correcto As Boolean = True
        ' The corrected array has one entry per line, rounded to NumDecimalesRedondeo rather than
        ' NumDecimalesCantidad. Each line then rebuilds its base, quotas and discount from its new
        ' total.
        For idx As Integer = 0 To Lista_ImportesTotalesCorregidos.GetUpperBound(0)
            Me.Lineas(idx).AsignarNuevoTotalAjustado(Lista_ImportesTotalesCorregidos(idx), PlataformaFiscal)
        Next
        ' Returns True whenever the gap is nonzero, even if rounding leaves every line total
        ' unchanged.
        Return True
    End Function

    ''' <summary>
    ''' Dado un vector de sumandos LP (input) y un valor de suma V, 
    ''' calcula los sumandos CORREGIDOS para que el NUEVO sumatorio de LP = Sumatorio(LP) + V
    ''' Para corregir el sumatorio, en lugar de sumar a todos los elementos la cantidad V/LP.Length
    ''' siendo éste el método estándar, este otro sigue el criterio de la proporcionalidad.
    ''' A cada elemento del vector de sumandos, le corresponde un valor proporcional V*(LP[i]/Sumatorio(LP))
    ''' El método se corrige en el caso de que Sumatorio(LP)=0
    ''' Aporta un valor máximo de descuadre de 1 dígito en el sumatorio, producido por el redondeo y por una discrepancia
    ''' en la suma resultante de los valores individuales, ya que se redondean los resultados parciales.
    ''' Tanto en el caso de que V<0 como V>0, en estos casos el descuadre es + - 1*10^(D_INDICADO)
    ''' Este descuadre se ajusta en el sumando de mayor valor.
    ''' Calculamos los totales ajustados para que V(input) = Sum(LP_ValoresAjustados) - Sumatorio(LP) 
    ''' </summary>
    ''' <param name="LP"></param>
    ''' <param name="V"></param>
    ''' <param name="nDecimales"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SumarProporcionalmente(LP() As Decimal, ByVal V As Decimal, Optional ByVal nDecimales As Integer = 0) As Decimal()
        ' Example with two decimals: LP = {33.33, 33.33, 33.33} and V = 0.01, so the sum of 99.99
        ' must become 100.00. Each share is 0.01 × 33.33 / 99.99 ≈ 0.0033, so every term rounds
        ' back to 33.33 and the total stays at 99.99. The missing 0.01 goes to the first largest
        ' term, giving {33.34, 33.33, 33.33}.
        Dim TotalSumandos_Ajustados As Decimal
        Dim i As Integer

        Dim ValorMaximo As Decimal = Decimal.MinValue
        Dim PosValorMaximo As Integer

        ' Inicialización requerida para np.Length[>=0]
        PosValorMaximo = LP.GetUpperBound(0)
        Dim Devolucion(PosValorMaximo) As Decimal
        If PosValorMaximo < 0 Then Return Devolucion


        ' Corregimos los decimales del valor a sumarlo/restarlo
        V = Math.Round(V, nDecimales, MidpointRounding.AwayFromZero)

        ' Normalización del sumatorio de valores de entrada: Necesario por si "LP" contiene decimales superiores
        Dim Lista_SumatorioLista_Inicial As Decimal = Math.Round(Me.Sumatorio(LP), nDecimales, MidpointRounding.AwayFromZero)

        ' Sumatorio corregido que debemos conseguir
        Dim Lista_SumatorioLista_Corregido As Decimal = Math.Round(Lista_SumatorioLista_Inicial + V, nDecimales, MidpointRounding.AwayFromZero)


        '// ########################################################################################### #
        '	  SUMA PROPORCIONAL LP(i)+V*(LP(i)/Sumatorio(LP))
        '// ########################################################################################### #

        'Distribución en el sumatorio ajustado
        TotalSumandos_Ajustados = 0
        For i = 0 To LP.GetUpperBound(0)
            ' The comparison is strict, so among equal largest values the first one takes the
            ' correction.
            If LP(i) > ValorMaximo Then
                ValorMaximo = LP(i)
                PosValorMaximo = i
            End If

            Dim CuotaACargo_i As Decimal = 0
            ' With a zero sum no term gets a share, and the whole of V lands on the largest term
            ' through the correction below. Example: LP = {5, -5} and V = 1 give {6, -5}.
            If Lista_SumatorioLista_Inicial <> 0 Then CuotaACargo_i = LP(i) / Lista_SumatorioLista_Inicial


            Dim SumandoAjustado_i As Decimal = LP(i) + (V * CuotaACargo_i)
            ' Each term is rounded on its own, so their total can miss the target by some units of
            ' the last decimal.
            Devolucion(i) = Math.Round(SumandoAjustado_i, nDecimales, MidpointRounding.AwayFromZero)
            TotalSumandos_Ajustados += Devolucion(i)
        Next
        'Corrección: el descuadre por redondeo se ajusta en el sumando de mayor valor

        If TotalSumandos_Ajustados <> Lista_SumatorioLista_Corregido Then
            ' Both sides are already rounded, so subtracting the excess from the largest term
            ' makes the returned values add up exactly to the target.
            Devolucion(PosValorMaximo) -= TotalSumandos_Ajustados - Lista_SumatorioLista_Corregido
            Devolucion(PosValorMaximo) = Math.Round(Devolucion(PosValorMaximo), nDecimales, MidpointRounding.AwayFromZero)
        End If
        Return Devolucion

    End Function

    ''' <summary>
    ''' Sumatorio de los sumandos recibidos al llamar a la función (input)
    ''' </summary>
    Private Function Sumatorio(LP() As Decimal) As Decimal
        Dim i As Integer
        Dim Devolucion As Decimal
        ' An empty array gives 0. Decimal addition throws OverflowException if the sum leaves
        ' Decimal's range.
        For i = 0 To LP.GetUpperBound(0)
            Devolucion += LP(i)
        Next
        Return Devolucion
    End Function

#End Region

    ''' <summary>
    ''' Groups line income by the heading of each line's department. Lines whose heading is Nothing
    ''' are skipped. EpigrafeBase is overwritten by every ordinary line, so the last one wins and
    ''' leads the returned list; the other headings follow in dictionary enumeration order. If every
    ''' line has forced general regime, no heading is put first.
    ''' </summary>
    Public Function GetInfoEpigrafes(ConfigUsuario As IConfigUsuario) As List(Of InfoEpigrafe)
        Dim Diccionario As New Dictionary(Of String, InfoEpigrafe)
        Dim EpigrafeBase As String = ""
        For Each Linea In Me.Lineas
            'En cada línea debemos asociar un Epígrafe, mediante el departamento
            Dim Epigrafe_Dept As String = EpigrafeDelDepartamento(ConfigUsuario, Linea.Departamento)
            If Epigrafe_Dept Is Nothing Then
                Continue For
            End If
            ' ImporteIngreso always adds base plus VAT quota. ImporteIngresoIRPF adds the same
            ' only under regime T51 and the base alone otherwise. The RE quota is never added to
            ' either amount.
            Dim Ingreso As Decimal = Linea.BaseImponible + Linea.CuotaIVA
            Dim Ingreso_CRE As Decimal = Linea.BaseImponible + Linea.CuotaIVA
            If ConfigUsuario.RegimenIVA = EnumeracionesFiscales.TipoRegimenIVA.T51_OperacionesEnRecargoDeEquivalencia Then
                Ingreso = Linea.BaseImponible + Linea.CuotaIVA
            Else
                Ingreso = Linea.BaseImponible
            End If

            ' This check runs after the regime choice. Forced general regime lines therefore add
            ' only their base to ImporteIngresoIRPF, even under T51, and never change
            ' EpigrafeBase.
            If (Linea.TipoItem = EnumeracionesFiscales.TipoItemLinea.ProductoConRegimenGeneralForzado) OrElse
               (Linea.TipoItem = EnumeracionesFiscales.TipoItemLinea.ServicioConRegimenGeneralForzado) Then
                'Si la línea que se está analizando define artículos con régimen general forzado, cualquiera que sea
                'su tratamiento en sede IRPF actual, no puede propagarse éste a las líneas ordinarias de la factura.
                'Para el cálculo de los ingresos sujetos a IRPF, debemos asumir sólo la base imponible.
                Ingreso = Linea.BaseImponible
            Else
                'Línea que define actividades ordinarias. Sólo en este caso, como comentamos anteriormente, actualizamos el epígrafe base:
                EpigrafeBase = Epigrafe_Dept
            End If

            ' The first line of a heading creates its entry; later lines add to both amounts.
            If Not Diccionario.ContainsKey(Epigrafe_Dept) Then
                Diccionario.Add(Epigrafe_Dept, New InfoEpigrafe With {
                            .Epigrafe = Epigrafe_Dept,
                            .ImporteIngresoIRPF = Ingreso,
                            .ImporteIngreso = Ingreso_CRE})
            Else
                With Diccionario(Epigrafe_Dept)
                    .ImporteIngresoIRPF += Ingreso
                    .ImporteIngreso += Ingreso_CRE
                End With
            End If
        Next
        Dim Devolucion As New List(Of InfoEpigrafe)
        If EpigrafeBase <> "" Then
            Devolucion.Add(Diccionario(EpigrafeBase))
        End If
        For Each Info In Diccionario
            If EpigrafeBase = Info.Key Then Continue For
            Devolucion.Add(Info.Value)
        Next
        Return Devolucion
    End Function

    ''' <summary>
    ''' Devuelve el epígrafe asignado a un departamento
    ''' </summary>
    ''' <param name="departamento"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function EpigrafeDelDepartamento(ConfigUsuario As IConfigUsuario, ByVal departamento As Decimal) As String
        ' Without a department breakdown every line gets the general heading. Otherwise the first
        ' entry whose CodigoDept equals the department wins, and the general heading is used when
        ' none matches.
        If ConfigUsuario Is Nothing OrElse ConfigUsuario.DesgloseEpigrafes Is Nothing OrElse ConfigUsuario.DesgloseEpigrafes.Count = 0 Then
            Return ConfigUsuario.Epigrafe
        Else
            For Each ConfigEpgf In ConfigUsuario.DesgloseEpigrafes
                If departamento = ConfigEpgf.CodigoDept Then
                    Return ConfigEpgf.Epigrafe
                End If
            Next
            Return ConfigUsuario.Epigrafe
        End If
    End Function

    Public Sub AddFacturaSustituida(ByVal Serie As String, ByVal Numero As String, ByVal FechaHora As Date)

        ' The list is created on first use. Adding the same invoice twice stores it twice.
        If Me.FacturasSustituidas Is Nothing Then Me.FacturasSustituidas = New List(Of InfoFraSustituida)

        Dim FraSustituida As New InfoFraSustituida
        FraSustituida.Serie = Serie
        FraSustituida.Numero = Numero
        FraSustituida.FechaHora = FechaHora

        Me.FacturasSustituidas.Add(FraSustituida)

    End Sub

End Class

'// ########################################################################################### #
'				 # FacturaInfo_Linea #
'				 # Línea (producto/servicio) de la factura a emitir. #
'// ########################################################################################### #
Public Class FacturaInfo_Linea

    Public Descripcion As String
    Public Cantidad As Decimal
    Public ImporteUnitarioSinIVA As Decimal
    Public ImporteDescuentoSinIVA As Decimal
    Public ImporteTotalConIvaRe As Decimal
    Public ExencionIVA As EnumeracionesFiscales.TipoOperacionIVA
    Public BaseImponible As Decimal
    Public PorcentajeIVA As Decimal
    Public PorcentajeRE As Decimal
    Public CuotaIVA As Decimal
    Public CuotaRE As Decimal
    Public TipoItem As EnumeracionesFiscales.TipoItemLinea

    ''' <summary>
    ''' Departamento de la línea. Permite asociar un epígrafe distinto a cada línea.
    ''' </summary>
    Public Departamento As Decimal

    Public Sub New()
    End Sub

    ''' <summary>
    ''' ImporteTotal is stored as given and is not checked against the base and quotas.
    ''' </summary>
    Public Sub New(ByVal Descripcion As String, ByVal Cantidad As Decimal, ByVal ImporteTotal As Decimal, ByVal Base As Decimal, ByVal PorcentajeIVA As Decimal, ByVal ImporteUnitarioSinIVA As Decimal,
                   Optional ByVal TipoItem As EnumeracionesFiscales.TipoItemLinea = EnumeracionesFiscales.TipoItemLinea.Producto,
                   Optional ByVal ExencionIVA As EnumeracionesFiscales.TipoOperacionIVA = EnumeracionesFiscales.TipoOperacionIVA.T00_NoExentaSinInversionSujetoPasivo,
                   Optional ByVal CuotaIVA As Decimal = 0D,
                   Optional ByVal PorcentajeRE As Decimal = 0D,
                   Optional ByVal CuotaRE As Decimal = 0D,
                   Optional ByVal ImporteDescuentoSinIVA As Decimal = 0D,
                   Optional ByVal Departamento As Decimal = 0D)
        Me.Descripcion = Descripcion
        Me.Cantidad = Cantidad
        Me.ImporteTotalConIvaRe = ImporteTotal
        Me.ImporteUnitarioSinIVA = ImporteUnitarioSinIVA
        Me.TipoItem = TipoItem
        Me.Departamento = Departamento
        Me.ExencionIVA = ExencionIVA
        Me.BaseImponible = Base
        Me.PorcentajeIVA = PorcentajeIVA
        Me.CuotaIVA = CuotaIVA
        Me.PorcentajeRE = PorcentajeRE
        ' A quota of 0 with a nonzero rate is treated as missing and derived from the base without
        ' rounding. For example, a base of 100 at 21 % gives CuotaIVA 21. A genuine zero quota
        ' cannot be kept while its rate is nonzero.
        Me.CuotaRE = CuotaRE

        ' Si no se indican las cuotas, se calculan a partir de la base
        If Me.PorcentajeIVA <> 0 AndAlso Me.CuotaIVA = 0 Then Me.CuotaIVA = Me.BaseImponible * Me.PorcentajeIVA / 100
        If Me.PorcentajeRE <> 0 AndAlso Me.CuotaRE = 0 Then Me.CuotaRE = Me.BaseImponible * Me.PorcentajeRE / 100
        Me.ImporteDescuentoSinIVA = ImporteDescuentoSinIVA
    End Sub

    ''' <summary>
    ''' Redondea la cantidad a los decimales de la plataforma fiscal y recalcula el importe unitario.
    ''' </summary>
    Public Sub RedondearFiscalmente(ByVal PlataformaFiscal As PlataformaFiscal)
        ' The unit price is rebuilt from base plus discount, so quantity × unit price − discount
        ' still equals the base. Example with two decimals: base 10 and quantity 3.3333 become
        ' 3.33 and 10 / 3.33 ≈ 3.003. The unit price itself is not rounded.
        Dim CantidadRedondeada As Decimal = RedondearFiscalmenteCantidad(Me.Cantidad, PlataformaFiscal)
        ' A rounded quantity is 0 only when the original is 0, so the division below never divides
        ' by zero.
        If Me.Cantidad <> CantidadRedondeada AndAlso CantidadRedondeada <> 0 Then
            Me.Cantidad = CantidadRedondeada
            Me.ImporteUnitarioSinIVA = (Me.BaseImponible + Me.ImporteDescuentoSinIVA) / Me.Cantidad
        End If
    End Sub

    ''' <summary>
    ''' Redondea una cantidad. Si el redondeo la deja a cero, devuelve la mínima cantidad representable con su signo.
    ''' </summary>
    Private Function RedondearFiscalmenteCantidad(ByVal CantidadInicial As Decimal, ByVal Plataforma As PlataformaFiscal) As Decimal
        ' Example with two decimals: 0.004 becomes 0.01 and -0.004 becomes -0.01 instead of 0.
        ' With zero decimals, 0.4 becomes 1.
        Dim Devolucion As Decimal = Decimal.Round(CantidadInicial, Plataforma.NumDecimalesCantidad, MidpointRounding.AwayFromZero)
        If CantidadInicial <> 0 AndAlso Devolucion = 0 Then
            If CantidadInicial > 0 Then
                If Plataforma.NumDecimalesCantidad > 0 Then
                    Devolucion = 1D / CDec(Math.Pow(10, Plataforma.NumDecimalesCantidad))
                Else
                    Devolucion = 1D
                End If
            Else
                If Plataforma.NumDecimalesCantidad > 0 Then
                    Devolucion = -1D / CDec(Math.Pow(10, Plataforma.NumDecimalesCantidad))
                Else
                    Devolucion = -1D
                End If
            End If
        End If
        Return Devolucion
    End Function

    ''' <summary>
    ''' Asigna un nuevo importe total a la línea y recalcula base, cuotas y descuento.
    ''' </summary>
    Public Sub AsignarNuevoTotalAjustado(ByVal NuevoTotal As Decimal, ByVal Plataforma As PlataformaFiscal)
        Dim Diferencia As Decimal = NuevoTotal - Me.ImporteTotalConIvaRe
        ' Nothing changes when the new total equals the current one.
        If Diferencia <> 0 Then
            Me.ImporteTotalConIvaRe = NuevoTotal
            ' The base is backed out of a total that includes both rates. A total of 126.20 at 21
            ' % VAT and 5.2 % RE gives a base of 100, CuotaIVA 21 and CuotaRE 5.20. None of these
            ' is rounded here.
            Me.BaseImponible = Me.ImporteTotalConIvaRe / (1 + Me.PorcentajeIVA / 100 + Me.PorcentajeRE / 100)
            Me.CuotaIVA = Me.BaseImponible * Me.PorcentajeIVA / 100
            Me.CuotaRE = Me.BaseImponible * Me.PorcentajeRE / 100
            ' The discount is recomputed from the current unit price before RedondearFiscalmente
            ' may change that price. This keeps quantity × unit price − discount equal to the new
            ' base.
            Me.ImporteDescuentoSinIVA = Me.Cantidad * Me.ImporteUnitarioSinIVA - Me.BaseImponible
            Me.RedondearFiscalmente(Plataforma)
        End If
    End Sub

End Class
