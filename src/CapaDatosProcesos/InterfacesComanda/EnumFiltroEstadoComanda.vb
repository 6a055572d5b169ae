' Comanda status filter values, from SinEspecificar at -1 to TodasLasLineas at 2.
Namespace InterfacesComanda

#Region "Enumerado de Estados"

    Public Enum EnumFiltroEstadoComanda
        SinEspecificar = -1
        PendienteDeAceptar = 0
        Aceptada = 1
        TodasLasLineas = 2
    End Enum

#End Region

End Namespace
