' Loads the kitchen-monitor dataset from the database and serves pages of order headers to a
' display. Cargar fills each table through a fresh zTableAdapter on the shared connection. It then
' reloads the dish summary and raises DatosCargados with the header count. The configuration row
' fixes the sort order at construction and decides whether the summary is loaded and from which
' view. IniciarMonitor runs a load and then applies the summary setting.
Imports CapaUtil

Public Class ClsMonitorCocinaReader
    Private ReadOnly mDsMonitorCocina As DsMonitorCocina
    Public Function DameTableAdapterReader() As zTableAdapter
        Return New zTableAdapter(mConex.ConexSql)
    End Function

    Public Enum TipoComandaMostrada
        NoAsignado = -1
        Barra = 0
        Mesa = 1
        ServicioADomicilio = 2
    End Enum
    Public Sub New(ByVal Ds As DsMonitorCocina, config As DsConfigCocina.ConfiguracionMonitorRow, conexion As zClsAplicacion.ConexBdp)
        mDsMonitorCocina = Ds
        mDtComandas = mDsMonitorCocina.CabeceraComanda
        mDrConfiguracion = config
        ' OrdenacionComandas indexes the three sort strings: 0 sorts by order number, 1 by
        ' creation time then number, and 2 by modification time. Any other value throws here.
        mColumnaOrdenacionComandas = {"Num_Comanda", "HoraAlta,Num_Comanda", "HoraModificacion"}(mDrConfiguracion.OrdenacionComandas)
        mConex = conexion
        ' This is seeded from the configuration, so the first Cargar already knows whether to load
        ' the summary.
        mResumenDePlatos = mDrConfiguracion.MostrarResumen
    End Sub

    Private WithEvents mDtComandas As CapaDatosCocina.DsMonitorCocina.CabeceraComandaDataTable

    Public Event DatosCargados(ByVal TotalComandas As Integer)

    Private ReadOnly mDrConfiguracion As DsConfigCocina.ConfiguracionMonitorRow
    Private mResumenDePlatos As Boolean = False

    Public Property ResumenDePlatos As Boolean
        Get
            Return mResumenDePlatos
        End Get
        Set(value As Boolean)
            ' Turning the summary on loads it at once, while turning it off keeps whatever
            ' VistaResumen already holds.
            mResumenDePlatos = value
            If value Then
                CargarResumenPlatos()
            End If
        End Set
    End Property

    Public ReadOnly Property NumFilas As Integer
        Get
            If mDrConfiguracion Is Nothing Then
                Return 2
            Else
                Return mDrConfiguracion.NumFilasEnPantalla
            End If
        End Get
    End Property

    Public ReadOnly Property ResumenDePlatosExpandido As boolean
        Get
            If mDrConfiguracion Is Nothing Then
                Return False
            Else
                Return mDrConfiguracion.ExpandirResumen
            End If
        End Get
    End Property

    Private ReadOnly mColumnaOrdenacionComandas As String
    Private ReadOnly mConex As zClsAplicacion.ConexBdp
    Public Function Cargar() As Boolean
        Try

            With DameTableAdapterReader
                .Fill(mDsMonitorCocina.NivelPlatos, "*", "NivelPlatos", "", "", False, True, "")
                .Dispose()
                .Fill(mDsMonitorCocina.CabeceraComanda, "*", "CabeceraComanda", "", "", False, True, "")
                .Dispose()
            End With

            With DameTableAdapterReader
                .Fill(mDsMonitorCocina.ComandaNiveles, "*", "ComandaNiveles", "", "", False, True, "")
                .Dispose()
            End With

            With DameTableAdapterReader
                .Fill(mDsMonitorCocina.ComandasLineas, "*", "ComandasLineas", "", "", False, True, "")
                .Dispose()
            End With

            With DameTableAdapterReader
                .Fill(mDsMonitorCocina.LineasComentarios, "*", "LineasComentarios", "", "", False, True, "")
                .Dispose()
            End With

            With DameTableAdapterReader
                .Fill(mDsMonitorCocina.LineasFastFood, "*", "LineasFastFood", "", "", False, True, "")
                .Dispose()
            End With

            With DameTableAdapterReader
                .Fill(mDsMonitorCocina.LineasSuplementos, "*", "LineasSuplementos", "", "", False, True, "")
                .Dispose()
            End With

            With DameTableAdapterReader
                .Fill(mDsMonitorCocina.SuplementosComentarios, "*", "SuplementosComentarios", "", "", False, True, "")
                .Dispose()
            End With

            With DameTableAdapterReader
                .Fill(mDsMonitorCocina.LineasPack, "*", "LineasPack", "", "", False, True, "")
                .Dispose()
            End With

            With DameTableAdapterReader
                .Fill(mDsMonitorCocina.SuplementosPack, "*", "SuplementosPack", "", "", False, True, "")
                .Dispose()
            End With

            With DameTableAdapterReader
                .Fill(mDsMonitorCocina.LineasTraspasos, "*", "LineasTraspasos", "", "", False, True, "")
                .Dispose()
            End With

            ' Select with no filter returns every header row, so the event reports the total
            ' loaded rather than a page.
            Dim Filas As Integer = mDtComandas.Select.Length

            CargarResumenPlatos()
            RaiseEvent DatosCargados(Filas)

        Catch ex As Exception
            ' Any failure while filling stops the load and skips both the summary reload and the
            ' DatosCargados event.
            Return False
        End Try

        Return True
    End Function

    Public Sub IniciarMonitor()
        Cargar()
        ' Assigning the property reruns the summary load when MostrarResumen is set, so with the
        ' summary enabled it is loaded twice at start-up.
        ResumenDePlatos = mDrConfiguracion.MostrarResumen
    End Sub

    Public Function ListaComandasAMostrar(ByVal IndiceInicialVisible As Integer, ByVal Tamanyo As Integer) As Generic.List(Of DsMonitorCocina.CabeceraComandaRow)
        Dim ResultadoInterno As New Generic.List(Of DsMonitorCocina.CabeceraComandaRow)
        Dim TodasComandas() As DsMonitorCocina.CabeceraComandaRow
        ' Rows are re-sorted on each call by the column chosen in the constructor, so the indexes
        ' refer to that order.
        TodasComandas = mDtComandas.Select("", mColumnaOrdenacionComandas)

        ' The upper bound is clamped to the last row. With 10 orders, start 8 and size 4, the loop
        ' runs for 8 and 9 only, and a start past the end yields an empty list.
        For i As Integer = IndiceInicialVisible To Math.Min(IndiceInicialVisible + Tamanyo - 1, TodasComandas.Length - 1)
            ResultadoInterno.Add(TodasComandas(i))
        Next

        Return ResultadoInterno
    End Function

    Public Sub Finalizar()
        ' Dropping the WithEvents reference detaches its table handlers before the dataset is
        ' disposed.
        mDtComandas = Nothing
        mDsMonitorCocina.Dispose()
    End Sub

    Public Sub CargarResumenPlatos()
        If mResumenDePlatos Then
            Try
                ' When EstadoLineaCantada is on and MostrarNoCantadasEnResumen is off, the summary
                ' comes from VistaResumenSinCantadas. Every other combination uses VistaResumen.
                If mDrConfiguracion.EstadoLineaCantada And Not mDrConfiguracion.MostrarNoCantadasEnResumen Then
                    With DameTableAdapterReader()
                        .Fill(mDsMonitorCocina.VistaResumen, "*", "VistaResumenSinCantadas", "", "", False, True, "")
                        .Dispose()
                    End With

                Else
                    With DameTableAdapterReader()
                        .Fill(mDsMonitorCocina.VistaResumen, "*", "VistaResumen", "", "", False, True, "")
                        .Dispose()
                    End With

                End If
            Catch ex As Exception

            End Try
        End If

    End Sub
End Class
