''' <summary>
''' En esta clase se pueden configurar cosas de la librería de control fiscal, para alterar el funcionamiento, etc.
''' </summary>
''' <remarks></remarks>
Public Class ConfiguracionExterna

    ''' <summary>
    ''' Aquí se puede indicar un régimen fiscal para que 'ZezendorretikFinkoa' ('PaganteRegimenGeneral')
    ''' convierta a ese régimen en lugar del 'Orokorra' ('RegimenGeneral'), que es lo que hace por defecto.
    ''' Con esto es posible crear régimenes fiscales específicos para GIPUZKOA (cd = '01')!!
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared ConvertirRegimenGeneralForzadoEnOtro As String = ""

End Class
