Namespace CompartidoTPV_Y_MonitorCocina

    ''' <summary>
    ''' The point-of-sale and kitchen monitor share these numbers, so never renumber; 2, 5, 9
    ''' unused.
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
    End Enum
End Namespace
