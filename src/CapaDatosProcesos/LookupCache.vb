Partial Public Class LookupCache
	Implements LabelProviderBase

	''' <summary>
	''' Decimal keys compare by value, so 1.0 and 1.00 find the same entry.
	''' </summary>
	Private cache As Dictionary(Of Decimal, String)

	Private publisher As SyleNexPublisher

	Public ReadOnly Property Version As Integer Implements LabelProviderBase.Tipo

	Public ReadOnly Property Label As String Implements LabelProviderBase.Nombre

	Public Sub New(ByVal publisher As SyleNexPublisher)
		Me.publisher = publisher
		cache = New Dictionary(Of Decimal, String)
		Label = "Traducciones"
	End Sub

	''' <summary>
	''' The text kept for the code, "" when none is kept.
	''' </summary>
	Public Function ObtenerEtiqueta(ByVal codigo As Decimal) As String Implements LabelProviderBase.ObtenerEtiqueta
		Dim texto As String = Nothing
		If cache.TryGetValue(codigo, texto) Then Return texto
		Return ""
	End Function

	''' <summary>
	''' The saved file of the code, "" when it has none.
	''' </summary>
	Public Function ObtenerPlantilla(ByVal codigo As Decimal) As String Implements LabelProviderBase.ObtenerPlantilla
		Dim fichero As New System.IO.FileInfo(ObtenerRuta(codigo))
		If Not fichero.Exists Then Return ""
		Return LeerFichero(fichero)
	End Function

	Public Function LeerFichero(ByVal fichero As System.IO.FileInfo) As String Implements LabelProviderBase.LeerFichero
		Return System.IO.File.ReadAllText(fichero.FullName)
	End Function

	''' <summary>
	''' Saves the text of a code and keeps it in the cache.
	''' </summary>
	Public Function GuardarFichero(ByVal codigo As Decimal, ByVal contenido As String) As System.IO.FileInfo Implements LabelProviderBase.GuardarFichero
		Dim ruta As String = ObtenerRuta(codigo)
		System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(ruta))
		System.IO.File.WriteAllText(ruta, contenido)
		cache(codigo) = contenido
		Return New System.IO.FileInfo(ruta)
	End Function

	Public Function ObtenerRuta(ByVal codigo As Decimal) As String Implements LabelProviderBase.ObtenerRuta
		Return System.IO.Path.Combine(System.IO.Path.GetTempPath(), Label, codigo.ToString(Globalization.CultureInfo.InvariantCulture) & ".txt")
	End Function

	''' <summary>
	''' Sends the text of a code to the debug output; translations have no printer of their own.
	''' </summary>
	Public Sub Imprimir(ByVal codigo As Decimal) Implements LabelProviderBase.Imprimir
		Debug.WriteLine(ObtenerEtiqueta(codigo))
	End Sub

	Public Sub Limpiar() Implements LabelProviderBase.Limpiar
		cache.Clear()
	End Sub

	''' <summary>
	''' The app literals of the last language loaded, with their translation.
	''' </summary>
	Private literalesCargados As CapaDatosProcesos.DsConfigTraduccionLiterales.TraduccionLiteralesDataTable

	''' <summary>
	''' Loads a language's app literals and translations (TraducCustomerAndFood) and keeps each
	''' one's text (its translation, else the literal) by code. "" when loaded, else the reason.
	''' </summary>
	Public Function CargarLiterales(ByVal idioma As Decimal) As String
		Dim tabla As New CapaDatosProcesos.DsConfigTraduccionLiterales.TraduccionLiteralesDataTable()
		Dim ta As New CapaUtil.zTableAdapter()
		ta.MostrarMensajesError = False
		ta.FillConParametros(tabla, "*", "TraducCustomerAndFood", "Codigo_Idioma = @Idioma",
		                     New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Idioma", idioma)}, "Id", True)
		If ta.ErrorCodigo <> 0 Then Return String.Format("Error leyendo los literales del idioma {0}.", idioma)

		cache.Clear()
		For Each fila As CapaDatosProcesos.DsConfigTraduccionLiterales.TraduccionLiteralesRow In tabla
			' Missing texts read as "", so callers can test their length.
			If fila.IsNull("Literal") Then fila.Literal = ""
			If fila.IsNull("Traduccion") Then fila.Traduccion = ""
			cache(fila.Id) = If(fila.Traduccion.Length > 0, fila.Traduccion, fila.Literal)
		Next
		tabla.AcceptChanges()
		literalesCargados = tabla
		Return ""
	End Function

	''' <summary>
	''' The literals CargarLiterales loaded (an empty table before any load).
	''' </summary>
	Public Function Literales() As CapaDatosProcesos.DsConfigTraduccionLiterales.TraduccionLiteralesDataTable
		If literalesCargados Is Nothing Then literalesCargados = New CapaDatosProcesos.DsConfigTraduccionLiterales.TraduccionLiteralesDataTable()
		Return literalesCargados
	End Function
End Class
