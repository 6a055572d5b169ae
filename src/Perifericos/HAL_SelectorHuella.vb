''' <summary>
''' Factory that maps an index to a fingerprint reader: 1, 2 and 3 construct the matching HAL_Huella
''' subclass. A reader left with a non-empty ErrorActivacion is replaced by a plain HAL_Huella
''' carrying that error, so callers check one property whatever the model.
''' </summary>
Public Class HAL_SelectorHuella

    Public Shared Function DameHuella(ByVal indice As Integer) As HAL_Huella
        Try
            Select Case indice
                Case 1
                    Dim PeriTemp As New HAL_Huella_DigitalPersona()
                    If PeriTemp.ErrorActivacion = "" Then
                        Return PeriTemp
                    Else
                        Dim pk As New HAL_Huella With {.ErrorActivacion = PeriTemp.ErrorActivacion}
                        Return pk
                    End If

                Case 2
                    Dim PeriTemp As New HAL_Huella_Nitgen()
                    If PeriTemp.ErrorActivacion = "" Then
                        Return PeriTemp
                    Else
                        Dim pk As New HAL_Huella With {.ErrorActivacion = PeriTemp.ErrorActivacion}
                        Return pk
                    End If
                Case 3
                    Dim PeriTemp As New HAL_Huella_IntuateUareU4500()
                    If PeriTemp.ErrorActivacion = "" Then
                        Return PeriTemp
                    Else
                        Dim pk As New HAL_Huella With {.ErrorActivacion = PeriTemp.ErrorActivacion}
                        Return pk
                    End If
            End Select
        Catch ex As Exception

        End Try


        ' Reached for any other index, or when a constructor throws, because the Catch discards
        ' the exception.
        Return New HAL_Huella
    End Function

End Class
