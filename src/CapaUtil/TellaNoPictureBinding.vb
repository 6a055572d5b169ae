' Shows an image chosen by path, for use through data binding. Setting RutaImagen loads the
' picture with zClsGraf.bCargarImagenBmp and then disposes the image it replaces. On the first
' Dispose call, the current image is released and the data bindings are cleared.
Imports System.ComponentModel

<DefaultBindingProperty("RutaImagen")>
Public Class TellaNoPictureBinding
    Inherits PictureBox

    Dim disposedValue As Boolean = False

#Region " Implementación de la propiedad RutaImagen"

    ''' <summary>
    ''' Ruta de la imagen a visualizar como contenido del PictureBox
    ''' </summary>
    ''' <remarks></remarks>
    Private xRutaImagen As String = ""
    <Bindable(True), DefaultValue("")>
    Public Property RutaImagen() As String
        Get
            Return xRutaImagen
        End Get
        Set(ByVal Valor As String)
            ' Nothing becomes an empty string, so the getter returns "" rather than Nothing after
            ' a bound null value.
            If Valor Is Nothing Then
                Valor = ""
            End If
            xRutaImagen = Valor
            Dim xImagenAnterior As System.Drawing.Image = Image
            Image = zClsGraf.bCargarImagenBmp(xRutaImagen)
            ' The old image is disposed only when the loader returned a different object, so an
            ' instance that is still displayed is not disposed.
            If xImagenAnterior IsNot Nothing AndAlso xImagenAnterior IsNot Image Then
                xImagenAnterior.Dispose()
            End If
        End Set


    End Property
#End Region

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        'Liberar recursos si estamos invocando al disposer
        If Not disposedValue Then
            zLiberarRecursos()
        End If
        disposedValue = True
        MyBase.Dispose(disposing)
    End Sub

    Private Sub zLiberarRecursos()
        If Not Image Is Nothing Then
            Image.Dispose()
            Image = Nothing
        End If

        If Not DataBindings Is Nothing Then
            DataBindings.Clear()
        End If


    End Sub
End Class
