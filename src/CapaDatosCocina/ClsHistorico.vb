' Copies one kitchen order from the monitor dataset into a new history dataset and saves it. The
' header gets the next history number, every line with IdLinea above zero becomes a history line
' numbered from 0, and its comments, fast-food items, supplements with their comments, and packs
' with their supplements become sublines. The three history tables are then written header first,
' so child rows follow their parents.
Imports CapaUtil
Public Class ClsHistorico
    Private Historico As DsHistorico

    Public Sub PasarAlHistorico(Comanda As DsMonitorCocina, CabeComanda As DsMonitorCocina.CabeceraComandaRow)
        Dim LineaHistorico As DsHistorico.HistoricoLineasRow

        ' A fresh dataset per call; the field is used only within this call and disposed at the
        ' end.
        Historico = New DsHistorico

        Dim CabeHistorico As DsHistorico.HistoricoComandasRow
        ' The close time is Date.Now; the number comes from SiguienteId at this moment.
        CabeHistorico = Historico.HistoricoComandas.AddHistoricoComandasRow(SiguienteId, CabeComanda.Terminal, CabeComanda.Num_Comanda, CabeComanda.Salon_Barra, CabeComanda.NumeroReferencia, CabeComanda.NombreSalon, CabeComanda.NombreEmpleadoApertura, CabeComanda.Comensales, CabeComanda.HoraAlta, Date.Now, CabeComanda.Tipo_Comanda)

        'Las sublineas tiene que estar ordenadas por el nivel
        Dim NumLineaHistorico As Integer = 0
        ' Only lines of this order with IdLinea greater than zero are copied.
        For Each sLin As DsMonitorCocina.ComandasLineasRow In Comanda.ComandasLineas.Select(String.Format("Terminal = {0} AND Num_Comanda = {1} AND IdLinea > 0", CabeComanda.Terminal, CabeComanda.Num_Comanda))
            Dim Estado As CapaUtil.CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina
            Estado = sLin.EstadoLinea
            ' A line counts as passed when its state is Pasada, Avisada or Imprimida.
            Dim LineaPasada As Boolean = Estado = CapaUtil.CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Pasada Or Estado = CapaUtil.CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Avisada Or Estado = CapaUtil.CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.Imprimida


            ' The SLA flag is true only for the SuperaSLA state.
            LineaHistorico = Historico.HistoricoLineas.AddHistoricoLineasRow(CabeHistorico, NumLineaHistorico, sLin.Nivel, sLin.Unidades, sLin.Descripcion, LineaPasada, Estado = CapaUtil.CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina.SuperaSLA, sLin.MinutosDesdeAltaHastaPasado)

            'Añadimos sublíneas (comentarios y fastfood de cada nivel)
            Dim ProximaSubLinea As Integer = 0
            'Pasamos los SubComentarios
            For Each Com As DsMonitorCocina.LineasComentariosRow In Comanda.LineasComentarios.Select(String.Format("IdLineaComanda = {0}", sLin.IdLinea))
                ' One counter numbers every subline of a line across all kinds, e.g. two comments,
                ' one fast-food item and one supplement with a comment give 0, 1, 2, 3, 4.
                Historico.HistoricoSubLineas.AddHistoricoSubLineasRow(CabeHistorico.NumComandaHistorico, LineaHistorico.Linea, ProximaSubLinea, Com.Unidades, Com.Descripcion, TipoSublinea.Comentario)
                ProximaSubLinea += 1
            Next

            'Pasamos los FastFood
            For Each hamb As DsMonitorCocina.LineasFastFoodRow In Comanda.LineasFastFood.Select(String.Format("IdLineaComanda = {0}", sLin.IdLinea))
                Historico.HistoricoSubLineas.AddHistoricoSubLineasRow(CabeHistorico.NumComandaHistorico, LineaHistorico.Linea, ProximaSubLinea, hamb.Unidades, hamb.Descripcion, TipoSublinea.FastFood)
                ProximaSubLinea += 1
            Next

            'Pasamos los suplementos y los comentarios de los suplementos 
            For Each Sup As DsMonitorCocina.LineasSuplementosRow In Comanda.LineasSuplementos.Select(String.Format("IdLineaComanda = {0}", sLin.IdLinea))
                'Pasamos el suplemento
                Historico.HistoricoSubLineas.AddHistoricoSubLineasRow(CabeHistorico.NumComandaHistorico, LineaHistorico.Linea, ProximaSubLinea, Sup.Unidades, Sup.Descripcion, TipoSublinea.Suplemento)
                ProximaSubLinea += 1

                'Pasamos los comentarios de los suplemnetos
                For Each Com As DsMonitorCocina.SuplementosComentariosRow In Comanda.SuplementosComentarios.Select(String.Format("IdLineaComanda = {0} AND Linea_Suplemento = {1}", Sup.IdLineaComanda, Sup.Linea))
                    Historico.HistoricoSubLineas.AddHistoricoSubLineasRow(CabeHistorico.NumComandaHistorico, LineaHistorico.Linea, ProximaSubLinea, Com.Unidades, Com.Descripcion, TipoSublinea.ComentarioSuplemento)
                    ProximaSubLinea += 1
                Next
            Next

            'Pasamos los packs, sus suplementos y los comentarios de los suplementos 
            For Each Pac As DsMonitorCocina.LineasPackRow In Comanda.LineasPack.Select(String.Format("IdLineaComanda = {0}", sLin.IdLinea))
                'Pasamos el pack
                Historico.HistoricoSubLineas.AddHistoricoSubLineasRow(CabeHistorico.NumComandaHistorico, LineaHistorico.Linea, ProximaSubLinea, Pac.Unidades, Pac.Descripcion, TipoSublinea.Pack)
                ProximaSubLinea += 1

                'Pasamos los suplementos
                For Each Sup As DsMonitorCocina.SuplementosPackRow In Comanda.SuplementosPack.Select(String.Format("IdLineaComanda = {0} AND Linea_Pack = {1}", Pac.IdLineaComanda, Pac.Linea))
                    Historico.HistoricoSubLineas.AddHistoricoSubLineasRow(CabeHistorico.NumComandaHistorico, LineaHistorico.Linea, ProximaSubLinea, Sup.Unidades, Sup.Descripcion, TipoSublinea.SuplementoPack)
                    ProximaSubLinea += 1
                Next
            Next

            ' Line numbers rise once per copied line, with no gaps.
            NumLineaHistorico += 1

        Next

        'Grabamos 
        Dim Adap As New zTableAdapter
        ' Headers, then lines, then sublines, so parent rows exist before the rows that refer to
        ' them.
        Adap.Update(Historico.HistoricoComandas)
        Adap.Dispose()

        Adap = New zTableAdapter
        Adap.Update(Historico.HistoricoLineas)
        Adap.Dispose()

        Adap = New zTableAdapter
        Adap.Update(Historico.HistoricoSubLineas)
        Adap.Dispose()

        'Borramos lo que liberan la memoria
        Historico.Dispose()

    End Sub

    Private Function SiguienteId() As Integer
        Dim Adap As New zTableAdapter
        Dim Nu = Adap.EjecutarEscalar("SELECT MAX(NumComandaHistorico) FROM HistoricoComandas")
        Adap.Dispose()
        ' An empty table gives NULL from MAX, so the first number is 1.
        If IsDBNull(Nu) Then
            Nu = 0
        End If

        Return CInt(Nu) + 1
    End Function

    ''' <summary>
    ''' Byte codes stored with each subline to tell its kind apart.
    ''' </summary>
    Public Enum TipoSublinea As Byte
        Comentario = 0
        FastFood = 1
        Suplemento = 2
        ComentarioSuplemento = 3
        Pack = 4
        SuplementoPack = 5
    End Enum


End Class
