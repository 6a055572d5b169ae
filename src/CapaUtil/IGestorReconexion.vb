Public Interface IGestorReconexion

    ''' <summary>
    ''' Implicit values start at Cancelar = 0, so an unset result reads as Cancelar.
    ''' </summary>
    Enum resultado
        Cancelar
        Aceptar
        CambiarConexion
    End Enum

#Region "Reconexión"
    ''' <summary>
    ''' Explicit values run from 0 to 3. Salir is 0, so an unset result reads as Salir.
    ''' </summary>
    Enum ResultadoDesconexionMaster As Integer
        Salir = 0
        ConectadoLocalTemporal = 1
        NuevaConexionLocalTemporal = 2
        Reintentar = 3
    End Enum

    'Devuelve un enum para que se controle en cada sitio lo que hacer de manera independiente
    Function MostrarDesconexion(caderror As String, desc_conexion As String, licecomu As Boolean) As ResultadoDesconexionMaster

#End Region

    Function Mostrar_reconectado(desc_conex As String) As resultado
    Function Mostrar_OnlineObligatorio(caderror As String, desc_conexion As String) As resultado
End Interface
