Public Class FacturaDTO
#Region "Variables de instancia que corresponden con datos de la factura generada"
	' Generales
	Public ReadOnly TipoDocumento As EnumeracionesFiscales.TipoDocumentoEmitir
	Public ReadOnly RegimenIVA As EnumeracionesFiscales.TipoRegimenIVA
	Public ReadOnly RegimenIVA2 As EnumeracionesFiscales.TipoRegimenIVA
	Public ReadOnly RegimenIVA3 As EnumeracionesFiscales.TipoRegimenIVA
	Public ReadOnly Emisor_IDFiscal As ParticipanteFiscal
	Public ReadOnly Emisor_Descripcion As String
	Public ReadOnly Destinatario_Requerido As Boolean
	Public ReadOnly Destinatario_Identificador As ParticipanteFiscal
	Public ReadOnly Destinatario_Descripcion As String
	Public ReadOnly Destinatario_CodigoPostal As String
	Public ReadOnly Destinatario_Direccion As String
	Public ReadOnly CabeceraFactura_Serie As String
	Public ReadOnly CabeceraFactura_Numero As String
	Public ReadOnly CabeceraFactura_FechaHora As Date
	Public ReadOnly CabeceraFactura_FechaOperacion As Date
	Public ReadOnly CabeceraFactura_Descripcion As String
	Public ReadOnly CabeceraFactura_ImporteTotal As Decimal

	' Forma normalizada de varios campos
	Public ReadOnly CadenaNormalizadaImporteTotal As String
	Public ReadOnly CadenaNormalizadaFecha As String
	Public ReadOnly CadenaNormalizadaFechaOperacion As String
	Public ReadOnly CadenaNormalizadaHora As String

	' Líneas del documento
	Public ReadOnly Lineas As New List(Of FacturaDTO_Linea)

	' Cualquier error que pueda producirse para esta factura concreta. Puede ser al comprobar los datos de la facturs o al calcular los desgloses IVA
	Public ReadOnly ErrorFactura As String

	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	' Desgloses de las operaciones solicitadas separadas por criterios de "exenciones" y retenciones fiscales. La naturaleza del desglose no es una sino varias.
	' La estructura para realizar los cálculos pues debe ser un diccionario
	Public ReadOnly DesglosesNoExentas As New Dictionary(Of EnumeracionesFiscales.TipoOperacionIVA, InfoDesgloseIVA_NoExenta)
	Public ReadOnly DesglosesExentas As New Dictionary(Of EnumeracionesFiscales.TipoOperacionIVA, InfoDesgloseIVA_Exenta)
	Public ReadOnly DesglosesNoSujetas As New Dictionary(Of EnumeracionesFiscales.TipoOperacionIVA, InfoDesgloseIVA_NoSujeta)

	' Datos adicionales de la o las facturas rectificadas si es un documento rectificativo
	Public ReadOnly FacturaRectificada_Serie As String = ""
	Public ReadOnly FacturaRectificada_Numero As String = ""
	Public ReadOnly FacturaRectificada_Fecha As Date
	Public ReadOnly FacturaRectificada_Base As Decimal = 0D
	Public ReadOnly FacturaRectificada_CuotaIVA As Decimal = 0D
	Public ReadOnly FacturaRectificada_CuotaRE As Decimal = 0D
	Public ReadOnly FacturaRectificada_ImporteTotal As Decimal = 0D

	' Facturas que esta factura sustituye
	Public FacturasSustituidas As List(Of InfoFraSustituida)
#End Region


	''' <summary>
	''' Sets every field, then runs the checks and breakdowns in order. An empty ErrorFactura means
	''' the invoice passed all of them.
	''' </summary>
	Public Sub New(PlataformaFiscal As PlataformaFiscal, FactInfo As FacturaInfo, Emisor As InfoPresentador)
		TipoDocumento = FactInfo.TipoDocumento

		RegimenIVA = Emisor.RegimenIVA
		RegimenIVA2 = Emisor.RegimenIVA2
		RegimenIVA3 = Emisor.RegimenIVA3

		Emisor_IDFiscal = Emisor.IDFiscal
		Emisor_Descripcion = Emisor.Descripcion

		' Para el destinatario lo primero es ver si es requerido. Se da este caso en ley si es un tipo "completo".
		Select Case TipoDocumento
			Case EnumeracionesFiscales.TipoDocumentoEmitir.Factura
				Destinatario_Requerido = True

			Case EnumeracionesFiscales.TipoDocumentoEmitir.FacturaSimplificada
				Destinatario_Requerido = False

			Case EnumeracionesFiscales.TipoDocumentoEmitir.RectificativaFactura
				Destinatario_Requerido = True

			Case EnumeracionesFiscales.TipoDocumentoEmitir.RectificativaFacturaSimplificada
				Destinatario_Requerido = False

			Case Else
				Destinatario_Requerido = True
		End Select

		Destinatario_Identificador = FactInfo.Destinatario_Identificador
		Destinatario_Descripcion = FactInfo.Destinatario_Descripcion
		Destinatario_CodigoPostal = FactInfo.Destinatario_CodigoPostal
		Destinatario_Direccion = FactInfo.Destinatario_Direccion

		' Si se ha rellenado los campos de destinatario, la factura pasa a tener destinatario por muy simplificado que sea
		If (Destinatario_Identificador.TipoID <> ParticipanteFiscal.EnumTipoID.T00_NoAsignado) AndAlso Destinatario_Identificador.ValorID_Error = "" Then
			Destinatario_Requerido = True
		End If

		' Facturas sustituidas por esta (si está rellenado el campo con valores adecuados)
		FacturasSustituidas = FactInfo.FacturasSustituidas

		CabeceraFactura_Serie = PlataformaFiscal.NormalizaCadenaSerieFactura(FactInfo.CabeceraFactura_Serie)
		CabeceraFactura_Numero = PlataformaFiscal.NormalizaCadenaNumeroFactura(FactInfo.CabeceraFactura_Numero)
		CabeceraFactura_FechaHora = FactInfo.CabeceraFactura_FechaHora
		CabeceraFactura_FechaOperacion = FactInfo.CabeceraFactura_FechaOperacion
		CabeceraFactura_Descripcion = FactInfo.CabeceraFactura_Descripcion
		CabeceraFactura_ImporteTotal = FactInfo.CabeceraFactura_ImporteTotal

		CadenaNormalizadaImporteTotal = PlataformaFiscal.ImporteToString(CabeceraFactura_ImporteTotal)
		CadenaNormalizadaFecha = PlataformaFiscal.FechaToString(CabeceraFactura_FechaHora)
		CadenaNormalizadaFechaOperacion = PlataformaFiscal.FechaToString(CabeceraFactura_FechaOperacion)
		CadenaNormalizadaHora = PlataformaFiscal.HoraToString(CabeceraFactura_FechaHora)

		' Líneas
		' Es necesario corregir las posibles inconsistencias en 5 datos: Base imponible, Cuota de Iva, Tipo de IVA, Cuota de recargo de equivalencia y Tipo de recargo de equivalencia
		FactInfo.CorregirDiscrepanciasFiscalesLineas(PlataformaFiscal)

		For Each L As FacturaInfo_Linea In FactInfo.Lineas
			' Lines with a blank description and zero unit price are dropped, and so is any line
			' with zero quantity. If none remain, the line check reports an invoice without lines.
			' A blank-description line that has a price is kept and fails the description check.
			If L.Descripcion.Trim = "" AndAlso L.ImporteUnitarioSinIVA = 0D Then Continue For
			If L.Cantidad = 0D Then Continue For
			Lineas.Add(New FacturaDTO_Linea(L, PlataformaFiscal))
		Next

		' Datos de la factura o facturas rectificadas
		FacturaRectificada_Serie = PlataformaFiscal.NormalizaCadenaSerieFactura(FactInfo.FacturaRectificada_Serie)
		FacturaRectificada_Numero = PlataformaFiscal.NormalizaCadenaNumeroFactura(FactInfo.FacturaRectificada_Numero)

		FacturaRectificada_Fecha = FactInfo.FacturaRectificada_Fecha
		FacturaRectificada_Base = FactInfo.FacturaRectificada_Base
		FacturaRectificada_CuotaIVA = FactInfo.FacturaRectificada_CuotaIVA
		FacturaRectificada_CuotaRE = FactInfo.FacturaRectificada_CuotaRE
		FacturaRectificada_ImporteTotal = FactInfo.FacturaRectificada_ImporteTotal

		' Comprobaciones y cálculos generales  
		' NOTA: El primer error detectado no continua la ejecución, termina allí
		ErrorFactura = CompruebaErroresFactura(PlataformaFiscal)
		If ErrorFactura <> "" Then Exit Sub

		' Breakdowns are built only when every check above passed, so if ErrorFactura comes from
		' those checks all three dictionaries stay empty.
		ErrorFactura = CalculoDesglosesIVA_SegunExenciones()
		If ErrorFactura <> "" Then Exit Sub
        ' Reads DesglosesExentas, so it has to stay after the breakdown calculation.
        ErrorFactura = CompruebaErroresExencionesDesgloseIVA()
        If ErrorFactura <> "" Then
        End If
    End Sub

#Region "Comprobaciones de factura"
	''' <summary>
	''' Header first, then lines, then platform rules. The first non-empty message is returned and
	''' later stages are not run.
	''' </summary>
	Private Function CompruebaErroresFactura(PlataformaFiscal As PlataformaFiscal) As String
		Dim Mensaje As String

		Mensaje = CompruebaErroresFacturaCabecera(PlataformaFiscal)
		If Mensaje <> "" Then Return Mensaje

		Mensaje = CompruebaErroresFacturaLineas()
		If Mensaje <> "" Then Return Mensaje

		Mensaje = PlataformaFiscal.CompruebaErrorFactura(Me)
		If Mensaje <> "" Then Return Mensaje

		Return ""
	End Function

	Private Function CompruebaErroresFacturaCabecera(PlataformaFiscal As PlataformaFiscal) As String
		If Emisor_IDFiscal Is Nothing Then Return "Datos del emisor no proporcionados"
		If Not String.IsNullOrEmpty(Emisor_IDFiscal.ValorID_Error) Then Return $"Datos incorrectos del emisor: {Emisor_IDFiscal.ValorID_Error}"
		If String.IsNullOrWhiteSpace(Emisor_Descripcion) Then Return "Descripción del emisor vacía"

		' Si el destinatario tiene un identificador cuyo valor no está vacío y tiene valor en el campo de Error (mensaje de error de validación), 
		' hay que dar el error de forma inmediata. Esto no sucede si el campo ValorID está vacío (lo que significa que el destinatario no está identificado y no se comprueban sus datos).
		If Destinatario_Identificador IsNot Nothing AndAlso Destinatario_Identificador.ValorID <> "" AndAlso Destinatario_Identificador.ValorID_Error <> "" Then
			Return $"EL NIF {Destinatario_Identificador.ValorID} ES INCORRECTO"
		End If


		' Especial: el NIF-IVA de extranjeros debe comenzar por el mismo literal de dos letras que el ISO3166-ALPHA2
		If Destinatario_Identificador IsNot Nothing AndAlso Destinatario_Identificador.ValorID <> "" AndAlso Destinatario_Identificador.TipoID = ParticipanteFiscal.EnumTipoID.T02_NIF_IVA Then
			If Not (Destinatario_Identificador.ValorID.StartsWith(Destinatario_Identificador.IsoPaisIso2Letras)) Then
				Return "Las dos primeras letras del NIF-IVA (extranjeros) deben coincidir con el del código del país"
			End If
		End If


		' The postal code is not required, even for a required recipient.
		If Destinatario_Requerido Then
			If Destinatario_Identificador Is Nothing Then Return "Datos del destinatario no proporcionados"
			If String.IsNullOrEmpty(Destinatario_Identificador.ValorID) Then Return "Identificador fiscal vacío"
			If Not String.IsNullOrEmpty(Destinatario_Identificador.ValorID_Error) Then Return $"Datos incorrectos del destinatario: {Destinatario_Identificador.ValorID_Error}"

			If String.IsNullOrWhiteSpace(Destinatario_Descripcion) Then Return "Descripción del destinatario vacía"
			If String.IsNullOrWhiteSpace(Destinatario_Direccion) Then Return "Dirección del destinatario vacía"
		End If

		' The limit is applied to the header total, not to the sum of lines, and a total exactly
		' equal to the limit is accepted.
		If EsFacturaSimplificada() AndAlso CabeceraFactura_ImporteTotal > PlataformaFiscal.LimiteSuperiorFacturaSimplificada Then
			Return $"No se pueden emitir facturas simplificadas de más de {PlataformaFiscal.LimiteSuperiorFacturaSimplificada}€"
		End If

		Return ""
	End Function

    ''' <summary>
    ''' Runs after the header checks, so when the recipient is required its identifier has already
    ''' been found present and error-free.
    ''' </summary>
    Private Function CompruebaErroresExencionesDesgloseIVA() As String
        ' Verificación para operaciones exentas E5 (Art.24)
        If DesglosesExentas IsNot Nothing AndAlso DesglosesExentas.ContainsKey(EnumeracionesFiscales.TipoOperacionIVA.T05_ExentaPorArt24) Then
            If Not Destinatario_Requerido Then
                Return "La exención E5 (Art.24) requiere que la factura esté identificada"
            End If
            If Destinatario_Identificador IsNot Nothing AndAlso Destinatario_Identificador.TipoID <> ParticipanteFiscal.EnumTipoID.T02_NIF_IVA Then
                Return "La exención E5 (Art.24) requiere que la factura esté identificada con un NIF-IVA"
            End If
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Unlike the other checks, this one does not stop at the first faulty line. Every line message
    ''' gets the "ERROR DE LÍNEA" prefix and they are joined with CRLF, so two bad lines give two
    ''' lines of text.
    ''' </summary>
    Private Function CompruebaErroresFacturaLineas() As String
		If Lineas.Count = 0 Then Return "La factura no tiene líneas"

		' Recorremos las líneas para comprobar que sus datos están correctamente informados y se pueden meter en la factura sin problemas
		Dim Mensaje As String
		Dim Error_MensajeLinea As String

		Mensaje = ""

		For Each L As FacturaDTO_Linea In Lineas
			Error_MensajeLinea = CompruebaErroresFacturaUnaLinea(L)

			If Error_MensajeLinea <> "" Then
				Error_MensajeLinea = $"ERROR DE LÍNEA: {Error_MensajeLinea}"

				If Mensaje = "" Then
					Mensaje = Error_MensajeLinea
				Else
					Mensaje = Mensaje & vbCrLf & Error_MensajeLinea
				End If
			End If
		Next

		Return Mensaje
	End Function

	''' <summary>
	''' The rate is checked before the description, so a line with both faults reports only the
	''' rate. A zero rate accepts any operation type here.
	''' </summary>
	Private Function CompruebaErroresFacturaUnaLinea(Linea As FacturaDTO_Linea) As String
		If Linea.PorcentajeIVA = 0D Then
			' En ese caso el TipoOperacionIVA puede ser tanto Exenta como No sujeta. Esto se decidirá en las verificaciones posteriores dependiendo del resto de valores de información.

		ElseIf Linea.PorcentajeIVA > 0D Then
			If EnumeracionesFiscales.ModoDeIVA(Linea.TipoOperacionIVA) <> EnumeracionesFiscales.ModoOperacionIVA.SujetaNoExenta Then Return $"%IVA MAYOR QUE CERO PERO EL TIPO ES EXENTO O NO SUJETO"

		Else
			Return "PORCENTAJE DE IVA NEGATIVO"
		End If

		If String.IsNullOrWhiteSpace(Linea.Descripcion) Then Return "LA DESCRIPCIÓN DE LA LÍNEA NO PUEDE ESTAR VACÍA"

		Return ""
	End Function
#End Region


#Region "Desgloses fiscales para cada tipo de exención"
	''' <summary>
	''' Each operation type gets one breakdown that accumulates all its lines, placed in the
	''' dictionary matching its mode. A mode outside these three adds the line to no breakdown.
	''' Always returns an empty string.
	''' </summary>
	Private Function CalculoDesglosesIVA_SegunExenciones() As String
		For Each L As FacturaDTO_Linea In Lineas
			Select Case EnumeracionesFiscales.ModoDeIVA(L.TipoOperacionIVA)
				Case EnumeracionesFiscales.ModoOperacionIVA.SujetaNoExenta
					If Not DesglosesNoExentas.ContainsKey(L.TipoOperacionIVA) Then DesglosesNoExentas.Add(L.TipoOperacionIVA, New InfoDesgloseIVA_NoExenta)
					DesglosesNoExentas(L.TipoOperacionIVA).AddLinea(L)

				Case EnumeracionesFiscales.ModoOperacionIVA.SujetaExenta
					If Not DesglosesExentas.ContainsKey(L.TipoOperacionIVA) Then DesglosesExentas.Add(L.TipoOperacionIVA, New InfoDesgloseIVA_Exenta)
					DesglosesExentas(L.TipoOperacionIVA).AddLinea(L)

				Case EnumeracionesFiscales.ModoOperacionIVA.NoSujeta
					If Not DesglosesNoSujetas.ContainsKey(L.TipoOperacionIVA) Then DesglosesNoSujetas.Add(L.TipoOperacionIVA, New InfoDesgloseIVA_NoSujeta)
					DesglosesNoSujetas(L.TipoOperacionIVA).AddLinea(L)
			End Select
		Next

		Return ""
	End Function

	''' <summary>
	''' A missing operation type yields zero instead of raising a KeyNotFoundException.
	''' </summary>
	Public Function FiltraBaseImponibleExenta(Tipo As EnumeracionesFiscales.TipoOperacionIVA, Filtro As EnumeracionesFiscales.FiltroProductoServicio) As Decimal
		If DesglosesExentas Is Nothing OrElse (Not DesglosesExentas.ContainsKey(Tipo)) Then Return 0D
		Return DesglosesExentas(Tipo).FiltraBaseImponible(Filtro)
	End Function

	Public Function FiltraBaseImponibleNoSujeta(Tipo As EnumeracionesFiscales.TipoOperacionIVA, Filtro As EnumeracionesFiscales.FiltroProductoServicio) As Decimal
		If DesglosesNoSujetas Is Nothing OrElse (Not DesglosesNoSujetas.ContainsKey(Tipo)) Then Return 0D
		Return DesglosesNoSujetas(Tipo).FiltraBaseImponible(Filtro)
	End Function

	''' <summary>
	''' A missing operation type yields False instead of raising a KeyNotFoundException.
	''' </summary>
	Public Function HayDatosDeExencion(Tipo As EnumeracionesFiscales.TipoOperacionIVA, Filtro As EnumeracionesFiscales.FiltroProductoServicio) As Boolean
		If DesglosesExentas Is Nothing OrElse (Not DesglosesExentas.ContainsKey(Tipo)) Then Return False
		Return DesglosesExentas(Tipo).ExisteDesglose(Filtro)
	End Function

	Public Function HayDatosDeNoSujeta(Tipo As EnumeracionesFiscales.TipoOperacionIVA, Filtro As EnumeracionesFiscales.FiltroProductoServicio) As Boolean
		If DesglosesNoSujetas Is Nothing OrElse (Not DesglosesNoSujetas.ContainsKey(Tipo)) Then Return False
		Return DesglosesNoSujetas(Tipo).ExisteDesglose(Filtro)
	End Function
#End Region


#Region "Propiedades de la factura"
	Public Function EsFacturaSimplificada() As Boolean
		Return EnumeracionesFiscales.EsDocumentoSimplificado(TipoDocumento)
	End Function

	Public Function EsFacturaCompleta() As Boolean
		Return EnumeracionesFiscales.EsDocumentoCompleto(TipoDocumento)
	End Function

	Public Function EsFacturaRectificativa() As Boolean
		Return EnumeracionesFiscales.EsDocumentoRectificativo(TipoDocumento)
	End Function

	''' <summary>
	''' Any identifier type other than T00_NoAsignado counts, even one with a validation error. A
	''' postal code alone counts too, while an address alone does not.
	''' </summary>
	Public Function HayDatosDestinatario() As Boolean
		If Destinatario_Identificador IsNot Nothing AndAlso Destinatario_Identificador.TipoID <> ParticipanteFiscal.EnumTipoID.T00_NoAsignado Then Return True
		If Not String.IsNullOrEmpty(Destinatario_Descripcion) Then Return True
		If Not String.IsNullOrEmpty(Destinatario_CodigoPostal) Then Return True

		Return False
	End Function

	''' <summary>
	''' Only 1 to 3 are valid indices; any other index gives T999_NoSeleccionado.
	''' </summary>
	Public Function RegimenIVA_Get(indice As Integer) As EnumeracionesFiscales.TipoRegimenIVA
		Select Case indice
			Case 1
				Return RegimenIVA
			Case 2
				Return RegimenIVA2
			Case 3
				Return RegimenIVA3
			Case Else
				Return EnumeracionesFiscales.TipoRegimenIVA.T999_NoSeleccionado
		End Select
	End Function

	Public Function RegimenIVA_EnRecargoEquivalenciaORegimenSimplificado() As Boolean
		For f As Integer = 1 To 3
			Dim R As EnumeracionesFiscales.TipoRegimenIVA = RegimenIVA_Get(f)

			If R = EnumeracionesFiscales.TipoRegimenIVA.T51_OperacionesEnRecargoDeEquivalencia OrElse R = EnumeracionesFiscales.TipoRegimenIVA.T52_OperacionesEnRegimenSimplificado Then
				Return True
			End If
		Next

		Return False
	End Function

	''' <summary>
	''' True when at least one configured slot holds a regime other than general. Unselected slots
	''' are ignored, so an issuer with only the general regime gives False.
	''' </summary>
	Public Function RegimenIVA_AdmiteRegimenGeneralForzado() As Boolean
		For f As Integer = 1 To 3
			Dim R As EnumeracionesFiscales.TipoRegimenIVA = RegimenIVA_Get(f)

			If R <> EnumeracionesFiscales.TipoRegimenIVA.T999_NoSeleccionado AndAlso R <> EnumeracionesFiscales.TipoRegimenIVA.T01_RegimenGeneral Then
				Return True
			End If
		Next

		Return False
	End Function

	Public Function RegimenIVA_EnRecargoEquivalencia() As Boolean
		For f As Integer = 1 To 3
			Dim R As EnumeracionesFiscales.TipoRegimenIVA = RegimenIVA_Get(f)

			If R = EnumeracionesFiscales.TipoRegimenIVA.T51_OperacionesEnRecargoDeEquivalencia Then
				Return True
			End If
		Next

		Return False
	End Function

	''' <summary>
	''' Sums the bases of the kept lines after correction. The result is not compared against the
	''' header total here.
	''' </summary>
	Public Function CalculaTotalBaseImponible() As Decimal
		Dim Total As Decimal = 0D

		For Each L As FacturaDTO_Linea In Lineas
			Total = Total + L.BaseImponible
		Next

		Return Total
	End Function

	''' <summary>
	''' Yields slots in order 1, 2, 3, skipping unselected ones. A regime repeated in two slots is
	''' yielded twice.
	''' </summary>
	Public Iterator Function RegimenesIVA_Configurados() As IEnumerable(Of EnumeracionesFiscales.TipoRegimenIVA)
		Dim R As EnumeracionesFiscales.TipoRegimenIVA

		For f As Integer = 1 To 3
			R = RegimenIVA_Get(f)
			If R = EnumeracionesFiscales.TipoRegimenIVA.T999_NoSeleccionado Then Continue For
			Yield R
		Next
	End Function
#End Region
End Class
