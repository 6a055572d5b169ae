' Turns a data row into a configured bracelet device by mapping its TipoDispositivo code (0 to 3)
' to one of four HAL_Pulseras subclasses. Callers get an instance only when its Configurar call
' succeeds, and Nothing otherwise.
Imports System.Data


Public Class HAL_SelectorPulseras
    Public Shared Function DamePulsera(drPulsera As DataRow) As HAL_Pulseras
        If (drPulsera Is Nothing) Then
            Return Nothing
        End If
        ' A DBNull type code returns Nothing rather than reaching CInt, though a non-numeric value
        ' would still throw there.
        If (drPulsera("TipoDispositivo") Is Nothing OrElse drPulsera("TipoDispositivo") Is DBNull.Value) Then
            Return Nothing
        End If
        Select Case CInt(drPulsera("TipoDispositivo"))
            Case 0
                Dim pulser As New HAL_PulserasProximidad()
                ' Configurar gets the whole row to read its own settings, and a false result
                ' discards the new instance.
                If pulser.Configurar(drPulsera) Then
                    Return pulser
                End If
                Return Nothing
            Case 1
                Dim pulser As New HAL_PulserasMagneticasSharp()
                If pulser.Configurar(drPulsera) Then
                    Return pulser
                End If
                Return Nothing
            Case 2
                Dim pulser As New HAL_PulserasMagneticasGalvonia()
                If pulser.Configurar(drPulsera) Then
                    Return pulser
                End If
                Return Nothing
            Case 3
                Dim pulser As New HAL_PulserasProximidadGalvonia()
                If pulser.Configurar(drPulsera) Then
                    Return pulser
                End If
                Return Nothing
            ' Any other code, for example 4 or -1, yields no device.
            Case Else
                Return Nothing
        End Select

    End Function

End Class
