Imports CapaDatos
Imports DominioCustomerAndFood_TPV

''' <summary>
''' The languages a SyleNex (Customer &amp; Food) profile publishes in (Config_SyleNex_Idiomas, in
''' line order) with their flag images, read by CargarIdiomas and kept until the next read.
''' </summary>
Public Class ProcessingSession

    Private _idiomas As New List(Of DatosIdiomas)()

    ''' <summary>
    ''' Reads the profile's languages (code, description, flag image path) and makes sure the
    ''' folder the publication's images are prepared in exists.
    ''' </summary>
    Public Sub CargarIdiomas(ByVal Perfil As Decimal, ByVal DirectorioImagenes As IO.DirectoryInfo)
        If DirectorioImagenes IsNot Nothing AndAlso Not DirectorioImagenes.Exists Then DirectorioImagenes.Create()

        Dim Tabla As New DsIdiomas.IdiomasDataTable
        Dim Ta As New CapaUtil.zTableAdapter
        Ta.FillConParametros(Tabla, "Idiomas.*",
                             "Idiomas INNER JOIN Config_SyleNex_Idiomas ON Config_SyleNex_Idiomas.Codigo_Idioma = Idiomas.Codigo",
                             "Config_SyleNex_Idiomas.Perfil = @Perfil",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Perfil", Perfil)},
                             "Config_SyleNex_Idiomas.Linea", True)

        _idiomas = New List(Of DatosIdiomas)()
        For Each Fila As DsIdiomas.IdiomasRow In Tabla
            ' A language listed twice in the profile is published once.
            If _idiomas.Exists(Function(i) i.Codigo = CInt(Fila.Codigo)) Then Continue For
            _idiomas.Add(New DatosIdiomas() With {
                .Codigo = CInt(Fila.Codigo),
                .Nombre = If(Fila.IsNull("Descripcion"), "", Fila.Descripcion),
                .Ruta_Grafico = If(Fila.IsNull("Ruta_Bandera_Idioma"), "", Fila.Ruta_Bandera_Idioma)})
        Next
    End Sub

    ''' <summary>
    ''' The languages of the last read, empty before any.
    ''' </summary>
    Public Function Idiomas() As List(Of DatosIdiomas)
        Return _idiomas
    End Function

End Class
