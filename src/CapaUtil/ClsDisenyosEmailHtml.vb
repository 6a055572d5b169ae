' Loads an e-mail template made of a subject and a body, lets an editor save it back, and fills
' both parts with data. The base constructor reads the raw design text from the .DIS file. This
' class's constructor then parses that text as one-row DataSet XML and keeps the HTML-decoded
' subject and body. GuardarDisenyo does the reverse: it HTML-encodes both parts into the same
' table shape, and the base class writes the file. Renderizar passes each part to the base
' substitution routine and keeps the results for AsuntoRenderizado and MensajeRenderizado.
Imports System.Text.RegularExpressions
Imports System.Web
Imports Traducs.Traducs

Public Class ClsDisenyosEmailHtml
	Inherits ClsDisenyosHtml
	
       ''' <summary>
       ''' These are the table and column names of the stored XML. _crearDatasetDatosDisenyo,
       ''' LeerDisenyo and GuardarDisenyo all use them, so files saved under other names no longer
       ''' load into these columns.
       ''' </summary>
       Private _nombreTablaDatosDisenyo As String = "DatosDisenyo"
       Private _nombreCampoAsuntoTablaDatosDisenyo As String = "AsuntoMensaje"
       Private _nombreCampoCuerpoMensajeTablaDatosDisenyo As String = "CuerpoMensaje"
	
	Private _asuntoHtml As String = ""
	Private _mensajeHtml As String = ""
	
	''' <summary>
	''' These hold the output of the last Renderizar call. They stay empty until then, and are
	''' emptied again by a failed render.
	''' </summary>
	Private _asuntoRenderizado As String = ""
	Private _mensajeRenderizado As String = ""
	
	''' <summary>
	''' The title is chosen by design mask. The waiting-list mask gets a fixed literal, and any mask
	''' not listed gets Traduc(20367).
	''' </summary>
	Public ReadOnly Property TituloDisenyador() As String
		Get
			If (MascaraDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALTACLHTML) Then
                   Return Traduc(17547)
               ElseIf (MascaraDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.RECOCITAPELHTML) Then
                   Return Traduc(17548)
               ElseIf (MascaraDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.AVISORESERVALISTAESPERA) Then
                   Return "DISEÑADOR DE PLANTILLAS DE EMAIL PARA AVISO RESERVA DISPONIBLE (LISTA DE ESPERA)"
               Else
                   Return Traduc(20367)
               End If
           End Get
	End Property
	
	''' <summary>
	''' The help code is chosen per mask. HOTEL_HTML_INFORESERVA_CONFIRMADA has a code here but
	''' falls to the default title above, and unlisted masks give 0.
	''' </summary>
	Public ReadOnly Property CodAyuda() As Integer
		Get
			If (MascaraDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALTACLHTML) Then
				Return 1040
               ElseIf (MascaraDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.RECOCITAPELHTML) Then
                   Return 1041
               ElseIf (MascaraDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_HTML_INFORESERVA_CONFIRMADA) Then
				Return 623
			Else
				Return 0
			End If
		End Get
	End Property
	
	''' <summary>
	''' Both factories use design number 1, so mask text ABC maps to ABC001.DIS. Only the editing
	''' factory narrows by the filter built from StrCadenacodAplicacion.
	''' </summary>
	Public Shared Function CrearGeneradorMailParaEdicion(ByVal mask As zModImpresionDeclaracions.enumMascaraNombreDisenyo, ByVal StrCadenacodAplicacion As String) As ClsDisenyosEmailHtml
		Dim FiltroSoloAplicacion As String = ""
		
		FiltroSoloAplicacion = zModImpresionDeclaracions.DameFiltroPorAplicacion(StrCadenacodAplicacion)
		
		Return New ClsDisenyosEmailHtml(mask, 1, FiltroSoloAplicacion)
	End Function
	
	Public Shared Function CrearGeneradorMailParaImpresion(ByVal mask As zModImpresionDeclaracions.enumMascaraNombreDisenyo) As ClsDisenyosEmailHtml
		Return New ClsDisenyosEmailHtml(mask, 1, "")
	End Function
	
	Public ReadOnly Property Asunto() As String
		Get
			Return _asuntoHtml
		End Get
	End Property
	
	Public ReadOnly Property Mensaje() As String
		Get
			Return _mensajeHtml
		End Get
	End Property
	
	''' <summary>
	''' Tags are removed before decoding, so "&lt;p&gt;Hola &amp;amp; adios&lt;/p&gt;" gives "Hola
	''' &amp; adios". An encoded "&amp;lt;b&amp;gt;" survives the strip and ends as "&lt;b&gt;".
	''' </summary>
	Public ReadOnly Property AsuntoRenderizado() As String
		Get
			Return HttpUtility.HtmlDecode(StripTags(_asuntoRenderizado))
		End Get
       End Property

       Public ReadOnly Property MensajeRenderizado() As String
           Get
               Return _mensajeRenderizado
           End Get
       End Property

       Public Sub New(ByVal mascaraDisenyo As zModImpresionDeclaracions.enumMascaraNombreDisenyo, ByVal numeroDisenyo As Integer, ByVal filtroAplicacion As String)
		MyBase.New(mascaraDisenyo, numeroDisenyo, filtroAplicacion)
		
		' This runs after MyBase.New has loaded DisenyoHTML, so the parse sees the file contents,
		' or "" when no file exists.
		Dim arrPartesMensaje As String()
		arrPartesMensaje = LeerDisenyo
		_asuntoHtml = arrPartesMensaje(0)
		_mensajeHtml = arrPartesMensaje(1)
	End Sub
	
	Protected Function LeerDisenyo() As String()
		Dim arrPartesMensaje(1) As String
		
		' A missing or empty file yields an empty subject and body instead of an XML error.
		If DisenyoHTML Is Nothing OrElse DisenyoHTML = "" Then
			arrPartesMensaje(0) = ""
			arrPartesMensaje(1) = ""
		Else
			Dim dateSet As DataSet = _crearDatasetDatosDisenyo
			Dim dateRowsDisenyo As DataRow()
			Dim asunto As String
			Dim mensaje As String
			
			' ReadXml fills the prepared DatosDisenyo table and undoes the XML escaping that
			' GetXml added on save.
			dateSet.ReadXml(New IO.StringReader(DisenyoHTML), XmlReadMode.Auto)
			
			' Only the first row is used. A stored table with no rows makes the index below throw.
			dateRowsDisenyo = dateSet.Tables(_nombreTablaDatosDisenyo).Select
			
			asunto = dateRowsDisenyo(0)(_nombreCampoAsuntoTablaDatosDisenyo).ToString
			mensaje = dateRowsDisenyo(0)(_nombreCampoCuerpoMensajeTablaDatosDisenyo).ToString
			
			arrPartesMensaje(0) = HttpUtility.HtmlDecode(asunto)
			arrPartesMensaje(1) = HttpUtility.HtmlDecode(mensaje)
		End If
		
		Return arrPartesMensaje
	End Function
	
	''' <summary>
	''' The table is copied because a DataTable can belong to only one DataSet. Fields read the
	''' first row of the copied table, so the table name must match each field's
	''' zKeyTablaAsociada. On failure, the rendered values are cleared.
	''' </summary>
	Public Sub Renderizar(ByVal drDatosDisenyo As DataRow)
		Try
			Dim datasetDisenyo As DataSet = New DataSet
			datasetDisenyo.Tables.Add(drDatosDisenyo.Table.Copy())
			_asuntoRenderizado = MyBase.Renderizar(_asuntoHtml, datasetDisenyo)
			_mensajeRenderizado = MyBase.Renderizar(_mensajeHtml, datasetDisenyo)
		Catch ex As Exception
			_asuntoRenderizado = ""
			_mensajeRenderizado = ""
		End Try
	End Sub
	
	''' <summary>
	''' Each part has its own Try, so a failing subject still leaves the body rendered. The DataRow
	''' overload clears both instead.
	''' </summary>
	Public Sub Renderizar(ByVal datosDisenyo As DataSet)
		Try
               _asuntoRenderizado = MyBase.Renderizar(_asuntoHtml, datosDisenyo)
		Catch ex As Exception
			_asuntoRenderizado = ""
		End Try
		
		Try
               _mensajeRenderizado = MyBase.Renderizar(_mensajeHtml, datosDisenyo)
		Catch ex As Exception
			_mensajeRenderizado = ""
		End Try
	End Sub
	
	''' <summary>
	''' The new templates are cached before the write, so Asunto and Mensaje show them even if the
	''' base write throws. Text is HTML-encoded and then escaped again by GetXml, so "&lt;b&gt;" is
	''' stored as "&amp;amp;lt;b&amp;amp;gt;".
	''' </summary>
	Public Function GuardarDisenyo(ByVal asuntoHtml As String, ByVal mensajeHtml As String) As Boolean
		Dim sContenidoDisenyo As String
		Dim dtsDatosDisenyo As DataSet = _crearDatasetDatosDisenyo
		Dim drDatosDisenyo As DataRow = dtsDatosDisenyo.Tables(_nombreTablaDatosDisenyo).NewRow
		
		_asuntoHtml = asuntoHtml
		_mensajeHtml = mensajeHtml
		
		Dim asuntoHtmlCodificado As String = HttpUtility.HtmlEncode(_asuntoHtml)
		Dim cuerpoMensajeHtmlCodificado As String = HttpUtility.HtmlEncode(_mensajeHtml)
		
		drDatosDisenyo(_nombreCampoAsuntoTablaDatosDisenyo) = asuntoHtmlCodificado
		drDatosDisenyo(_nombreCampoCuerpoMensajeTablaDatosDisenyo) = cuerpoMensajeHtmlCodificado
		dtsDatosDisenyo.Tables(_nombreTablaDatosDisenyo).Rows.Add(drDatosDisenyo)
		
		dtsDatosDisenyo.AcceptChanges()
		
		sContenidoDisenyo = dtsDatosDisenyo.GetXml()
		
		Return MyBase.GuardarDisenyo(sContenidoDisenyo)
	End Function
	
	''' <summary>
	''' Both String columns live in one named table, so ReadXml and NewRow work on the same shape.
	''' </summary>
	Private Function _crearDatasetDatosDisenyo() As DataSet
		' Creamos las columnas del DataSet.  
		Dim dtcAsuntoMensaje As DataColumn = New DataColumn
		dtcAsuntoMensaje.DataType = System.Type.GetType("System.String")
           dtcAsuntoMensaje.ColumnName = _nombreCampoAsuntoTablaDatosDisenyo
		
		Dim dtcCuerpoMensaje As DataColumn = New DataColumn
		dtcCuerpoMensaje.DataType = System.Type.GetType("System.String")
           dtcCuerpoMensaje.ColumnName = _nombreCampoCuerpoMensajeTablaDatosDisenyo
		
		Dim dtsDisenyo As DataSet = New DataSet
		dtsDisenyo.Tables.Add(_nombreTablaDatosDisenyo)
		dtsDisenyo.Tables(_nombreTablaDatosDisenyo).Columns.Add(dtcAsuntoMensaje)
		dtsDisenyo.Tables(_nombreTablaDatosDisenyo).Columns.Add(dtcCuerpoMensaje)
		
		Return dtsDisenyo
	End Function
	
	''' <summary>
	''' The lazy pattern removes each "&lt;...&gt;" up to the nearest "&gt;". Because "." does not
	''' match line breaks, a tag split across lines stays.
	''' </summary>
	Public Function StripTags(ByVal html As String) As String
		Return Regex.Replace(html, "<.*?>", "")
	End Function
End Class
