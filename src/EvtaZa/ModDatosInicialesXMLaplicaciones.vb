''' <summary>
''' Provides a routine that accepts a destination directory and returns at once without doing
''' anything.
''' </summary>
Module ModDatosInicialesXMLaplicaciones
    Friend Sub _GeneraXML_Prueba_Aplicaciones(DirectorioDestino As String)
        Return
    End Sub

End Module
