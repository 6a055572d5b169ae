''' <summary>
''' Declares a module whose single friend procedure takes a destination directory and has an empty
''' body.
''' </summary>
Module ModDatosInicialesXMLfirewall
    Friend Sub _GeneraXML_Prueba_Firewall(ByVal DirectorioDestino As String)
    End Sub
End Module
