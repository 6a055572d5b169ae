Public Class HAL_SelectorCajon

    Private Shared mDiccionarioPosForNet As New Dictionary(Of String, HAL_CajonPosForNet)


    ''' <summary>
    ''' Tries drawers in a fixed order: the POS for .NET drawer, then a serial drawer if it is
    ''' well configured, then the PC scale's drawer. Never returns Nothing; with no match it
    ''' returns a base drawer built from the same row, which may itself be Nothing.
    ''' </summary>
    Public Shared Function DameCajon(drImpresora As DataRow) As HAL_CajonBase
        If Not drImpresora Is Nothing Then
            Dim xCajonPosForNet As HAL_CajonPosForNet = DameCajonPosForNet(drImpresora)
            If Not xCajonPosForNet Is Nothing Then
                Return xCajonPosForNet
            End If

            Dim xCajonSerie As New HAL_CajonSerie(drImpresora)
            If xCajonSerie.BienConfigurado = True Then
                Return xCajonSerie
            End If
        End If

        'Si no hay impresora asociada, o la impresora asociada no gestiona ningun cajon, comprobamos si la balanza PC gestiona algun cajon
        If HAL_Balanza.SoyBalanzaPC Then
            If Not HAL_Balanza.ObjetoBalanzaPC Is Nothing Then
                Dim mCajon As HAL_CajonBase = HAL_Balanza.ObjetoBalanzaPC.BalanzaPC_DameCajonAsociado(drImpresora)
                If Not mCajon Is Nothing Then
                    Return mCajon
                End If
            End If
        End If

        'Si no hay impresora asociada, o la impresora asociada no gestiona ningun cajon, devolvemos el cajon sin datos (solo para aviso)
        Return New HAL_CajonBase(drImpresora)
    End Function

    Public Shared Function DameCajonPosForNet(drImpresora As DataRow) As HAL_CajonPosForNet
        Dim sIdentificador As String = PosForNet.Identificador(drImpresora)

        If PosForNet.TipoDeDispositivo(drImpresora) <> PosForNet.TipoDispositivo.Cajon Then
            Return Nothing
        End If


        ' Created with the class. The cache keeps one drawer per identifier so each device
        ' is opened and claimed only once.
        If mDiccionarioPosForNet Is Nothing Then mDiccionarioPosForNet = New Dictionary(Of String, HAL_CajonPosForNet)

        SyncLock mDiccionarioPosForNet

            ' With an empty identifier, any drawer already opened is reused, namely the first
            ' the dictionary enumerates. With an empty cache the empty key is looked up like
            ' any other.
            If sIdentificador = "" AndAlso mDiccionarioPosForNet.Count > 0 Then
                'Buscamos el primer dispositivo abierto que tengamos para esta funcion
                For Each xCajonPosForNet As HAL_CajonPosForNet In mDiccionarioPosForNet.Values
                    Return xCajonPosForNet
                Next
            End If

            'Buscamos si ya existe
            If mDiccionarioPosForNet.ContainsKey(sIdentificador) Then
                Return mDiccionarioPosForNet(sIdentificador)
            End If
            'Lo buscamos en el framework
            Dim dispositivo1 As Microsoft.PointOfService.PosCommon = PosForNet.BuscarDispositivo(PosForNet.TipoDispositivo.Cajon, sIdentificador)
            ' A device that is not found is not cached, so the next call searches the
            ' framework again.
            If dispositivo1 Is Nothing Then
                Return Nothing
            Else
                Dim xCajonPosForNet As New HAL_CajonPosForNet(drImpresora, dispositivo1)
                mDiccionarioPosForNet.Add(sIdentificador, xCajonPosForNet)
                Return xCajonPosForNet
            End If

        End SyncLock
    End Function


End Class
