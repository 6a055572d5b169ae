Imports Microsoft.PointOfService

Public Class HAL_SelectorDisplay

    Private Const IdentificadorDisplayAP701A As String = "27,10,10,10"


    ''' <summary>
    ''' A Nothing row gives Nothing. The serial displays are created anew on every call, while POS
    ''' for .NET displays come from the cache.
    ''' </summary>
    Public Overloads Shared Function DameDisplay(ByVal drImpresora As DataRow) As HAL_DisplayBase
        If drImpresora Is Nothing Then
            Return Nothing
        Else
            Dim DisplayPosForNet As HAL_DisplayPosForNet = HAL_SelectorDisplay.DameDisplayPosForNet(drImpresora)
            If DisplayPosForNet IsNot Nothing Then
                Return DisplayPosForNet
            ElseIf CStr(drImpresora("Activar_Display")) = IdentificadorDisplayAP701A Then
                Return New HAL_DisplayRS_AP701A(drImpresora)
            Else
                Return New HAL_DisplayRS(drImpresora)
            End If
        End If
    End Function

    Private Shared mDiccionarioPosForNet As New Dictionary(Of String, HAL_DisplayPosForNet)

    ''' <summary>
    ''' Returns Nothing when the row is not a display type. With an empty identifier it returns the
    ''' first cached display the dictionary enumerates, or searches with an empty identifier when
    ''' the cache is empty. A device that is not found is not cached, so the next call searches
    ''' again.
    ''' </summary>
    Public Overloads Shared Function DameDisplayPosForNet(ByVal drImpresora As DataRow) As HAL_DisplayPosForNet
        Dim Identificador As String = PosForNet.Identificador(drImpresora)

        If PosForNet.TipoDeDispositivo(drImpresora) <> PosForNet.TipoDispositivo.Display Then
            Return Nothing
        End If
        If mDiccionarioPosForNet Is Nothing Then
            mDiccionarioPosForNet = New Dictionary(Of String, HAL_DisplayPosForNet)
        End If

        SyncLock mDiccionarioPosForNet
            'Si el identificador no indica que se requiere uno determinado, se usa el  primero que aparezca
            If Identificador = "" AndAlso mDiccionarioPosForNet.Count > 0 Then
                For Each dev In mDiccionarioPosForNet.Values
                    Return dev
                Next
            End If

            If mDiccionarioPosForNet.ContainsKey(Identificador) Then
                Return mDiccionarioPosForNet.Item(Identificador)
            Else
                Dim cashKeyboard As PosCommon = PosForNet.BuscarDispositivo(PosForNet.TipoDispositivo.Display, Identificador)
                If cashKeyboard Is Nothing Then
                    Return Nothing
                Else
                    ' DirectCast requires the found device to be a LineDisplay and throws
                    ' otherwise.
                    Dim displayPOS As New HAL_DisplayPosForNet(drImpresora, DirectCast(cashKeyboard, LineDisplay))
                    mDiccionarioPosForNet.Add(Identificador, displayPOS)

                    Return displayPOS
                End If
            End If
        End SyncLock
    End Function

End Class
