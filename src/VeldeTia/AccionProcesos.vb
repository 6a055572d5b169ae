' Terminates every process returned by the filtered management query and collects, one per line,
' the executable paths of those that could not be ended; an empty result means all were
' terminated.
Imports BelsaNor

Public Module AccionProcesos
    Public Function EliminarProcesosPropiosActivos() As String
        Dim _ListaProcesos = BelsaNor.InfoProcesos.ListaManagementFiltrada(BelsaNor.InfoProcesos._FiltroCarpetaInicial, BelsaNor.InfoProcesos._FiltroCarpetaFinal)
        Dim RespuestaError As String = ""
        For Each MProcess In _ListaProcesos
            Using Proceso As New BelsaNor.ROOT.CIMV2.Process(MProcess)
                Dim RutaEjecutable As String = Proceso.ExecutablePath
                Try
                    ' Terminate reports failure as a nonzero code; throwing routes that case into
                    ' the same Catch that records the path.
                    If Proceso.Terminate(0) <> 0 Then
                        Throw New InvalidOperationException(RutaEjecutable)
                    End If

                Catch ex As Exception
                    If RespuestaError <> "" Then
                        RespuestaError &= ControlChars.NewLine
                    End If
                    RespuestaError &= RutaEjecutable
                End Try
            End Using
        Next

        Return RespuestaError
    End Function

End Module
