''' <summary>
''' Holds the display values of one item (OLE colour integers, text lines, a price string, border
''' settings, a data row, a button flag and an image) behind IPluTPVVisualizacion. A new instance
''' starts with zeros, empty strings and Nothing, or copies another implementation field by field
''' through EstablecerPropiedadesPLU. The image is handled apart from the rest: it is kept and
''' exposed only while RutaImagen is empty, and replacing it disposes the image held before.
''' </summary>
Public Class PluTpvVisuaizacionNeutro
    Implements IPluTPVVisualizacion

    ''' <summary>
    ''' Backing store for Imagen. EstablecerPropiedadesPLU assigns it directly, without the setter's
    ''' checks and without disposing what it held.
    ''' </summary>
    Private mImagen As Image

    Public Property ColorFondoOLE As Integer Implements IPluTPVVisualizacion.ColorFondoOLE

    Public Property ColorLetraOLE As Integer Implements IPluTPVVisualizacion.ColorLetraOLE

    Public Property ColorLetraPrecioOLE As Integer Implements IPluTPVVisualizacion.ColorLetraPrecioOLE

    Public Property ColorSubtituloOLE As Integer Implements IPluTPVVisualizacion.ColorSubtituloOLE

    Public Property Descripcion As String Implements IPluTPVVisualizacion.Descripcion

    Public Property LinGraf1 As String Implements IPluTPVVisualizacion.LinGraf1

    Public Property LinGraf2 As String Implements IPluTPVVisualizacion.LinGraf2

    Public Property LinGraf3 As String Implements IPluTPVVisualizacion.LinGraf3

    Public Property Precio As String Implements IPluTPVVisualizacion.Precio

    Public Property RutaImagen As String Implements IPluTPVVisualizacion.RutaImagen

    Public Property drDatos As DataRow Implements IPluTPVVisualizacion.drDatos

    Public Property TamanyoBorde As Integer Implements IPluTPVVisualizacion.TamanyoBorde

    Public Property ColorBordeOLE As Integer Implements IPluTPVVisualizacion.ColorBordeOLE

    Public Property SoyBoton As Boolean Implements IPluTPVVisualizacion.SoyBoton

    Public Property Imagen As Image Implements IPluTPVVisualizacion.Imagen
        Get
            ' A non-empty RutaImagen hides any stored image, so the getter gives Nothing even when
            ' mImagen is set.
            If _RutaImagen = "" Then
                Return mImagen
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As Image)
            ' With a path set, the assignment is ignored: the value is neither stored nor disposed
            ' here.
            If _RutaImagen = "" Then
                ' The identity check keeps a re-assignment of the same Image from disposing the
                ' very object that is then stored.
                If mImagen IsNot Nothing AndAlso mImagen IsNot value Then
                    mImagen.Dispose()
                End If
                mImagen = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Writes the backing fields, not the properties, so the image setter's rules are skipped.
    ''' </summary>
    Public Sub EstablecerPropiedadesPLU(ByVal iplu As IPluTPVVisualizacion) Implements IPluTPVVisualizacion.EstablecerPropiedadesPLU
        Me._TamanyoBorde = iplu.TamanyoBorde
        Me._ColorBordeOLE = iplu.ColorBordeOLE
        Me._ColorFondoOLE = iplu.ColorFondoOLE
        Me._ColorLetraOLE = iplu.ColorLetraOLE
        Me._ColorLetraPrecioOLE = iplu.ColorLetraPrecioOLE
        Me._ColorSubtituloOLE = iplu.ColorSubtituloOLE
        Me._Descripcion = iplu.Descripcion
        Me._LinGraf1 = iplu.LinGraf1
        Me._LinGraf2 = iplu.LinGraf2
        Me._LinGraf3 = iplu.LinGraf3
        Me._Precio = iplu.Precio
        Me._RutaImagen = iplu.RutaImagen
        Me._drDatos = iplu.drDatos
        ' The source's own Imagen getter is read, so a source with a non-empty RutaImagen yields
        ' Nothing here.
        Me.mImagen = iplu.Imagen
        Me._SoyBoton = iplu.SoyBoton
    End Sub

    Public Sub New()
        _TamanyoBorde = 0
        _ColorBordeOLE = 0
        _ColorFondoOLE = 0
        _ColorLetraOLE = 0
        _ColorLetraPrecioOLE = 0
        _ColorSubtituloOLE = 0
        _Descripcion = ""
        _LinGraf1 = ""
        _LinGraf2 = ""
        _LinGraf3 = ""
        _Precio = ""
        ' An empty path is what lets the Imagen setter accept an image on a new instance.
        _RutaImagen = ""
        _drDatos = Nothing
        mImagen = Nothing
        _SoyBoton = False
    End Sub

    ''' <summary>
    ''' iplu must not be Nothing, because its members are read at once.
    ''' </summary>
    Public Sub New(ByVal iplu As IPluTPVVisualizacion)
        EstablecerPropiedadesPLU(iplu)
    End Sub


End Class
