''' <summary>
''' La clase DatosPrueba identifica un fichero con datos de prueba y su descripción
''' </summary>
<Serializable()> Public Class InfoDatosPrueba
    ''' <summary>Ruta del fichero con datos de prueba</summary>
    Public Ruta As String
    ''' <summary>Descripción de lo que aporta el fichero de datos</summary>
    Public DescripcionDatos As InfoMultiidioma

    ''' <summary>
    ''' Every constructor creates DescripcionDatos, so Descripcion() works on a new instance.
    ''' </summary>
    Public Sub New()
        Ruta = ""
        DescripcionDatos = New InfoMultiidioma
    End Sub

    Public Sub New(ByVal sRuta As String)
        Me.Ruta = sRuta
        DescripcionDatos = New InfoMultiidioma
    End Sub
    ''' <summary>
    ''' Only the Spanish text is set; other languages return an empty description.
    ''' </summary>
    Public Sub New(ByVal sRuta As String, ByVal sDescripES As String)
        Me.Ruta = sRuta
        DescripcionDatos = New InfoMultiidioma
        DescripcionDatos.DescripES = sDescripES
    End Sub

    Public Function Descripcion() As String
        Return DescripcionDatos.Descripcion
    End Function
End Class
