''' <summary>
''' Extension methods that set, test and update an IUltimaValidacionCloud record's last-validation
''' values. Inicializar stores the code and resets UltimaExcepcion to 0, series and number to empty
''' strings and the date to 1 January 2000. EsValorInicial returns True only while all four of those
''' still equal the reset values, ignoring Codigo. ActualizarEnMemoria copies series, number and
''' date from a signature result, leaving Codigo and UltimaExcepcion unchanged.
''' </summary>
Public Module UltimaValidacionCloudUtils

    <Runtime.CompilerServices.Extension()>
    Sub Inicializar(Entidad As IUltimaValidacionCloud, Codigo As String)
        Entidad.Codigo = Codigo
        Entidad.UltimaExcepcion = 0
        Entidad.UltimaSerie = ""
        Entidad.UltimoNumero = ""
        Entidad.UltimaFecha = New Date(2000, 1, 1)
    End Sub

    <Runtime.CompilerServices.Extension()>
    Function EsValorInicial(Entidad As IUltimaValidacionCloud) As Boolean

        If Entidad.UltimaExcepcion = 0 AndAlso
           Entidad.UltimaSerie = "" AndAlso
           Entidad.UltimoNumero = "" AndAlso
           Entidad.UltimaFecha = New Date(2000, 1, 1) Then
            Return True
        End If

        Return False
    End Function

    <Runtime.CompilerServices.Extension()>
    Sub ActualizarEnMemoria(Entidad As IUltimaValidacionCloud, RFirmaEntity As IResultadoFirmaEntity)
        Entidad.UltimaSerie = RFirmaEntity.Serie
        Entidad.UltimoNumero = RFirmaEntity.Numero
        Entidad.UltimaFecha = RFirmaEntity.Fecha
    End Sub

End Module
