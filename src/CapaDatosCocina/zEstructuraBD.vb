''' <summary>
''' Builds and returns the catalogue of the kitchen database tables as a CapaUtil.ConjuntoTablas.
''' Each table gets one Add call with a number, its name, a Spanish description, an empty fourth
''' argument and three True flags. The tables are added in groups: configuration and connections,
''' printers, dish levels, the live order tree and the order history.
''' </summary>
Public Class zEstructuraBD

    Public Shared Function DameInfoConjuntoTablas() As CapaUtil.ConjuntoTablas

        Dim tabs As New CapaUtil.ConjuntoTablas


        tabs.Add(1, "ConfiguracionMonitor", "Configuración del monitor", "", True, True, True)
        tabs.Add(2, "Conexiones", "Configuración de conexiones", "", True, True, True)
        tabs.Add(1, "Impresoras", "Impresoras", "", True, True, True)
        tabs.Add(2, "ImpresorasPorSalones", "Impresoras Por Salones", "", True, True, True)
        tabs.Add(3, "ImpresorasPorSalones_Lineas", "Impresoras Por Salones", "", True, True, True)

        tabs.Add(1, "NivelPlatos", "Nivel de platos", "", True, True, True)

        ' The first number is not unique. It starts again at 1 for each group and grows by one
        ' down each chain: CabeceraComanda 1, ComandaNiveles 2, ComandasLineas 3, the Lineas
        ' tables 4 and the Suplementos tables 5.
        tabs.Add(1, "CabeceraComanda", "Cabecera de comandas", "", True, True, True)
        tabs.Add(2, "ComandaNiveles", "Niveles de comanda", "", True, True, True)
        tabs.Add(3, "ComandasLineas", "Líneas de comanda", "", True, True, True)
        tabs.Add(4, "LineasComentarios", "Líneas de comentarios", "", True, True, True)
        tabs.Add(4, "LineasFastFood", "Líneas de Fast-Food", "", True, True, True)
        tabs.Add(4, "LineasPack", "Líneas de Pack", "", True, True, True)
        tabs.Add(4, "LineasTraspasos", "Líneas de traspasos", "", True, True, True)
        tabs.Add(4, "LineasSuplementos", "Líneas de suplementos", "", True, True, True)
        tabs.Add(5, "SuplementosComentarios", "Líneas de comentarios de suplementos", "", True, True, True)
        tabs.Add(5, "SuplementosPack", "Líneas de suplementos de pack", "", True, True, True)

        tabs.Add(1, "HistoricoComandas", "Histórico de comandas", "", True, True, True)
        tabs.Add(2, "HistoricoLineas", "Líneas del histórico de comandas", "", True, True, True)
        tabs.Add(3, "HistoricoSubLineas", "Sublíneas del histórico de comandas", "", True, True, True)

        Return tabs

    End Function

End Class
