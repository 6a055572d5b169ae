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
End Class
