''' <summary>
''' Parses one reader line for magnetic wristbands after the constructor sets the proximity base's
''' compatibility mode. Carriage returns are removed and the line must end in "OUT". A bare "OUT" is
''' ignored, a 19-character line raises the 12 characters from index 2, and other lengths are
''' logged.
''' </summary>
Public Class HAL_PulserasMagneticasGalvonia
    Inherits HAL_PulserasProximidad

    Public Sub New()
        ModoCompatibilidad = TipoCompilacion.HastaVersion27
    End Sub
    Protected Overrides Sub LecturaCorrecta(ByVal LecturaOK As String)
        LecturaOK = Replace(LecturaOK, vbCr, "")
        If LecturaOK.EndsWith("OUT") Then
            If LecturaOK.Length <> 3 Then
                If LecturaOK.Length <> 19 Then
                    zLogPerifericos.Add("PULSERAS MAGNÉTICAS GALVONIA - LONGITUD INCORRECTA")
                Else
                    LanzarPulseraLeida(LecturaOK.Substring(2, 12))
                End If
            End If
        Else
            zLogPerifericos.Add("PULSERAS MAGNÉTICAS GALVONIA - FALTA EL FINALIZADOR 'OUT'")
        End If
    End Sub
End Class
