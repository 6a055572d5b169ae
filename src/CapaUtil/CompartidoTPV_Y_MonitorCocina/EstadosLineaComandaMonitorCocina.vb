Namespace CompartidoTPV_Y_MonitorCocina

    ''' <summary>
    ''' The point-of-sale and kitchen monitor share these numbers, so never renumber. The kitchen
    ''' monitor (CapaDatosCocina) names some states otherwise (SinEstado, Pasado, SalidaPlatos/Impreso,
    ''' EnviadoAviso/Avisado, AvisoInvalidaCabecera) and uses states of its own (2, 5, 9, 12, 13, -1).
    ''' </summary>
    Public Enum EstadosLineaComandaMonitorCocina
        LineaNueva = 0
        Cantada = 1
        Pasada = 3
        Imprimida = 4
        Avisada = 6
        AvisoFallido = 7
        PostPasada = 8
        Anulada = 10
        Traspasado = 11
        SinEstado = LineaNueva
        PendienteDeCantada = 2
        Pasado = Pasada
        SalidaPlatos = Imprimida
        Impreso = Imprimida
        Varios1Quitado = 5
        EnviadoAviso = Avisada
        Avisado = Avisada
        AvisoInvalidaCabecera = AvisoFallido
        Bloqueado = 9
        Desbloqueado = 12
        SuperaSLA = 13
        Desconocido = -1
    End Enum
End Namespace
