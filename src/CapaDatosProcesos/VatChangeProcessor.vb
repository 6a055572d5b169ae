Imports CapaDatos
Imports CapaUtil

Partial Public Class VatChangeProcessor
#Region "Events"
    ''' <summary>
    ''' Handlers receive text that is ready to show. RaiseEvent calls them synchronously on the
    ''' thread doing the update, so a slow handler slows every row.
    ''' </summary>
    Public Delegate Sub ProgressHandler(ByVal Info As String)

    ''' <summary>
    ''' Every message CambiarCodigosIva reports goes through this event: one stage message before
    ''' each table is read, one per row with that row's code appended, and one before each table is
    ''' saved. A table of 1,000 rows therefore adds 1,002 events when its read succeeds.
    ''' </summary>
    Public Event Progress As ProgressHandler
#End Region

#Region "Miembros públicos"
    'se añade 09/06/2019
    Public _articlesEnabled As Boolean
    Public _profilesEnabled As Boolean
#End Region

#Region "Miembros privados"
    ''' <summary>
    ''' Declared WithEvents, so any Handles clause on its events follows whichever UserNotifier is
    ''' assigned here. The field is Nothing until then, and assigning a new instance detaches those
    ''' handlers from the old one.
    ''' </summary>
    Private WithEvents Notifier As UserNotifier
    ''' <summary>
    ''' Backing store for CurrentText. A String field starts as Nothing, not as an empty string, so
    ''' readers of CurrentText see Nothing until something assigns it.
    ''' </summary>
    Private _currentText As String
#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Read-only and private, so only code inside the class can see the text, and the value comes
    ''' straight from _currentText with no conversion.
    ''' </summary>
    Private ReadOnly Property CurrentText As String
        Get
            Return _currentText
        End Get
    End Property
#End Region

#Region "Funciones privadas"
    ''' <summary>
    ''' Remaps the tax-rate codes of articles, article profiles, customers and point-of-sale series
    ''' using the old-to-new pairs in pDataCambios, then saves each table. Returns "" when all four
    ''' tables were read and saved; otherwise it returns the first ErrorDescripcion reported and
    ''' stops there. Each table is saved before the next is read, so a failure on a later table
    ''' returns with the earlier tables' updates already sent, and this method does not undo them.
    ''' </summary>
    Private Function CambiarCodigosIva(ByVal pDataCambios As DsCambioIVA.CambiosIVA_LineasDataTable) As String
        'si finaliza bien devuelve "" sino el mensaje descriptivo

        RaiseEvent Progress(String.Format(Traducs.Traducs.Traduc(6347), AppState.GeneralParams.Nombre_Impuesto_Corto))
        '***********************************************
        '****************ARTICULOS**********************
        '***********************************************
        Dim dtArticulos As New DsArticulos.ArticulosDataTable
        ' Each of the four tables gets its own adapter. Every error check below reads
        ' ErrorDescripcion from the adapter that just did the Fill or Update, so a returned
        ' message comes from the table named in that section.
        Dim daArticulos As New zTableAdapter
        ' All four reads in this method pass the same arguments apart from the table and its name,
        ' so the tables are loaded the same way.
        daArticulos.Fill(dtArticulos, "*", "Articulos", "", "", False, True, "")
        ' An error on this first read returns before any table has been changed.
        If daArticulos.ErrorDescripcion <> "" Then Return daArticulos.ErrorDescripcion

        ' Select() with no filter returns an array of all the table's rows. The loop therefore
        ' walks a fixed snapshot, and assigning codes inside it cannot disturb the enumeration.
        For Each drArticulo As DsArticulos.ArticulosRow In dtArticulos.Select()
            ' Progress is raised once per row, with the short tax name formatted into text 6348
            ' and the article code appended. With no handler attached, RaiseEvent does nothing, so
            ' the update does not depend on a listener.
            RaiseEvent Progress(String.Format(Traducs.Traducs.Traduc(6348), AppState.GeneralParams.Nombre_Impuesto_Corto) & drArticulo.Codigo & "...")

            'Codigo_Iva_compra
            Dim drCambiosCompra() As DataRow = pDataCambios.Select("Codigo_Iva=" & drArticulo.Cod_IVA_Compra)
            For Each drCambio As DsCambioIVA.CambiosIVA_LineasRow In drCambiosCompra
                ' When no change line matches, the array is empty, this body never runs and the
                ' article keeps its purchase code.
                drArticulo.Cod_IVA_Compra = drCambio.Codigo_IvaNuevo
            Next

            'Codigo_Iva_Venta
            Dim drCambiosVenta() As DataRow = pDataCambios.Select("Codigo_Iva=" & drArticulo.Codigo_IVA_Venta)
            ' The sale code is looked up independently of the purchase code above. An article with
            ' the same code in both fields gets both remapped by the same change line.
            For Each drCambio As DsCambioIVA.CambiosIVA_LineasRow In drCambiosVenta
                drArticulo.Codigo_IVA_Venta = drCambio.Codigo_IvaNuevo
            Next
        Next

        ' This message is raised once, after every article has been remapped in memory and just
        ' before the save.
        RaiseEvent Progress(Traducs.Traducs.Traduc(6349))
        ' Nothing from the loop is saved until this Update, which receives the whole table.
        daArticulos.Update(dtArticulos, "*", "Articulos")
        ' Returning here stops before profiles, customers and series are read, so those tables
        ' keep their old codes.
        If daArticulos.ErrorDescripcion <> "" Then Return daArticulos.ErrorDescripcion

        '***********************************************
        '****************ARTICULOS PERFIL***************
        '***********************************************
        Dim dtArticulosPerfil As New DsArticulosPerfiles.Articulos_PerfilDataTable
        Dim daArticulosPerfil As New zTableAdapter
        ' Unlike the articles section, the stage message comes before the adapter reads, so a
        ' listener sees text 6350 even when the read that follows fails.
        RaiseEvent Progress(Traducs.Traducs.Traduc(6350))
        daArticulosPerfil.Fill(dtArticulosPerfil, "*", "Articulos_Perfil", "", "", False, True, "")
        ' A failed read here returns after the articles have already been saved with their new
        ' codes.
        If daArticulosPerfil.ErrorDescripcion <> "" Then Return daArticulosPerfil.ErrorDescripcion

        ' Profiles carry only a sale code, so only Cod_Iva_Venta is remapped here.
        For Each drArticuloPerfil As DsArticulosPerfiles.Articulos_PerfilRow In dtArticulosPerfil.Select()
            ' The profile row is identified in the message only by its Cod_Articulo column.
            RaiseEvent Progress(String.Format(Traducs.Traducs.Traduc(6351), AppState.GeneralParams.Nombre_Impuesto_Corto) & drArticuloPerfil.Cod_Articulo & "...")

            'Codigo_Iva_Venta
            Dim drCambiosVenta() As DataRow = pDataCambios.Select("Codigo_Iva=" & drArticuloPerfil.Cod_Iva_Venta)
            ' Same rule as for articles: the last matching change line wins, and codes are not
            ' chained.
            For Each drCambio As DsCambioIVA.CambiosIVA_LineasRow In drCambiosVenta
                drArticuloPerfil.Cod_Iva_Venta = drCambio.Codigo_IvaNuevo
            Next
        Next

        RaiseEvent Progress(Traducs.Traducs.Traduc(6352))
        ' As with the articles, the profile changes are held in memory until this single Update of
        ' the whole table.
        daArticulosPerfil.Update(dtArticulosPerfil, "*", "Articulos_Perfil")
        ' An error here returns with the articles already saved, while customers and series have
        ' not yet been read.
        If daArticulosPerfil.ErrorDescripcion <> "" Then Return daArticulosPerfil.ErrorDescripcion


        '***********************************************
        '****************CLIENTES***********************
        '***********************************************
        Dim dtClientes As New DsClientes.ClientesDataTable
        Dim daClientes As New zTableAdapter
        ' As for profiles, this is raised before the read, so text 6354 appears even when Fill
        ' then fails.
        RaiseEvent Progress(Traducs.Traducs.Traduc(6354))
        daClientes.Fill(dtClientes, "*", "Clientes", "", "", False, True, "")
        ' A failed read returns with articles and profiles already saved under their new codes.
        If daClientes.ErrorDescripcion <> "" Then Return daClientes.ErrorDescripcion

        ' Customers have a single code, Codigo_Iva, remapped with the same last-match rule.
        For Each drCliente As DsClientes.ClientesRow In dtClientes.Select()
            ' Text 6355 receives the short tax name, and the customer's Codigo is appended after
            ' it.
            RaiseEvent Progress(String.Format(Traducs.Traducs.Traduc(6355), AppState.GeneralParams.Nombre_Impuesto_Corto) & drCliente.Codigo & "...")

            'Codigo_Iva
            Dim drCambios() As DataRow = pDataCambios.Select("Codigo_Iva=" & drCliente.Codigo_Iva)
            For Each drCambio As DsCambioIVA.CambiosIVA_LineasRow In drCambios
                ' A customer whose code matches no change line keeps it, since the loop over an
                ' empty array does nothing.
                drCliente.Codigo_Iva = drCambio.Codigo_IvaNuevo
            Next
        Next

        RaiseEvent Progress(Traducs.Traducs.Traduc(6356))
        daClientes.Update(dtClientes, "*", "Clientes")
        ' Returning here leaves the point-of-sale series unread and unchanged, while the three
        ' earlier tables keep their saved updates.
        If daClientes.ErrorDescripcion <> "" Then Return daClientes.ErrorDescripcion

        '***********************************************
        '****************TPV_SERIES*********************
        '***********************************************
        Dim dtSeriesTpv As New DsSeriesTpv.SeriesTpvDataTable
        Dim daSeriesTpv As New zTableAdapter
        ' This section's messages are literal strings rather than Traduc lookups, so their wording
        ' is fixed here; this first one takes the short tax name through its {0}.
        RaiseEvent Progress(String.Format("Actualizando códigos de {0} de serie tpv...", AppState.GeneralParams.Nombre_Impuesto_Corto))
        daSeriesTpv.Fill(dtSeriesTpv, "*", "SeriesTpv", "", "", False, True, "")
        ' This is the same read-error check as for the other tables. Here a failure returns after
        ' articles, profiles and customers have all been saved.
        If daSeriesTpv.ErrorDescripcion <> "" Then Return daSeriesTpv.ErrorDescripcion

        ' Series keep their code in Tipo_Iva, which is matched against the same Codigo_Iva column
        ' of the change lines as every other table.
        For Each drSerieTpv As DsSeriesTpv.SeriesTpvRow In dtSeriesTpv.Select()
            RaiseEvent Progress(String.Format("Actualizando código iva de series tpv ", AppState.GeneralParams.Nombre_Impuesto_Corto) & drSerieTpv.Serie & "...")

            'Codigo_Iva
            Dim dvCambiosSeriesTpv() As DataRow = pDataCambios.Select("Codigo_Iva=" & drSerieTpv.Tipo_Iva)
            ' The last matching change line wins here too.
            For Each drCambio As DsCambioIVA.CambiosIVA_LineasRow In dvCambiosSeriesTpv
                drSerieTpv.Tipo_Iva = drCambio.Codigo_IvaNuevo
            Next
        Next

        RaiseEvent Progress("Grabando actualizaciones de series tpv...")
        ' The series table is saved whole here, after the loop, like the other three.
        daSeriesTpv.Update(dtSeriesTpv, "*", "SeriesTpv")
        ' This is the last error check. Once it passes, all four tables have been read and saved,
        ' and the method falls through to its success value.
        If daSeriesTpv.ErrorDescripcion <> "" Then Return daSeriesTpv.ErrorDescripcion


        ' The empty string is the success value; any other text is an error description.
        Return ""
    End Function


    ''' <summary>
    ''' Raises each of the article's prices (price lists 1 to 5, proportions 2 to 9) by
    ''' PorcentajeCambio percent, but only where the matching P&lt;n&gt;P&lt;m&gt; flag is set on
    ''' the change header. The row is changed in memory only and nothing is saved here. Example:
    ''' 10.00 with PorcentajeCambio 21 gives 10.00 + 2.10 = 12.10 before RedondearPrecio and FPrecio. A
    ''' negative percentage lowers the price, so -10 on 50.00 gives 45.00.
    ''' </summary>
    Private Function AplicarCambioPreciosArticulo(ByRef pFila As DsArticulos.ArticulosRow, ByVal pCambioCabecera As DsCambioIVA.CambiosIVA_CabeceraRow,
                          ByVal PorcentajeCambio As Decimal, ByVal pdecRedondeo As Decimal, ByVal pbytRedondeo As Boolean) As Boolean
        ' decPrecio is reused for every price, but it is always assigned right before use, so no
        ' value carries over from one price to the next.
        Dim decPrecio As Decimal

        ' Each flag is checked on its own, so any GuardarSuplementosLinea of lists and proportions can be raised. With
        ' no flag set, the row is left as it was.
        If pCambioCabecera.P1P2 Then
            ' The increase is computed on the price as stored now, so running this twice on the
            ' same row compounds. Two 10% rises on 100.00 give 110.00 and then 121.00, not 120.00.
            decPrecio = pFila.PVP1_Proporcion_2 + (pFila.PVP1_Proporcion_2 * (PorcentajeCambio / 100))
            ' The raw value goes through RedondearPrecio with the rounding amount and switch, then through
            ' FPrecio, before it is stored. Every updated price passes both steps.
            pFila.PVP1_Proporcion_2 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        ' Each block reads its flag on its own. Flag P<list>P<proportion> drives column
        ' PVP<list>_Proporcion_<proportion>, so P1P3 touches only PVP1_Proporcion_3.
        If pCambioCabecera.P1P3 Then
            ' Example with rounding down: 10.00 at 21 percent gives 12.10. With pdecRedondeo 0.50
            ' and pbytRedondeo False, RedondearPrecio takes Floor(12.10 / 0.50) = 24 and returns
            ' 12.00, which then goes through FPrecio.
            decPrecio = pFila.PVP1_Proporcion_3 + (pFila.PVP1_Proporcion_3 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_3 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P4 Then
            decPrecio = pFila.PVP1_Proporcion_4 + (pFila.PVP1_Proporcion_4 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_4 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P5 Then
            decPrecio = pFila.PVP1_Proporcion_5 + (pFila.PVP1_Proporcion_5 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_5 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P6 Then
            decPrecio = pFila.PVP1_Proporcion_6 + (pFila.PVP1_Proporcion_6 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_6 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P7 Then
            decPrecio = pFila.PVP1_Proporcion_7 + (pFila.PVP1_Proporcion_7 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_7 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P8 Then
            decPrecio = pFila.PVP1_Proporcion_8 + (pFila.PVP1_Proporcion_8 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_8 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P9 Then
            decPrecio = pFila.PVP1_Proporcion_9 + (pFila.PVP1_Proporcion_9 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_9 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If

        ' The list-2 blocks use the same PorcentajeCambio and rounding arguments as list 1, so
        ' every flagged price in every list moves by the same percentage and is rounded to the
        ' same multiple.
        If pCambioCabecera.P2P2 Then
            decPrecio = pFila.PVP2_Proporcion_2 + (pFila.PVP2_Proporcion_2 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_2 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P3 Then
            decPrecio = pFila.PVP2_Proporcion_3 + (pFila.PVP2_Proporcion_3 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_3 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P4 Then
            decPrecio = pFila.PVP2_Proporcion_4 + (pFila.PVP2_Proporcion_4 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_4 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P5 Then
            decPrecio = pFila.PVP2_Proporcion_5 + (pFila.PVP2_Proporcion_5 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_5 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P6 Then
            decPrecio = pFila.PVP2_Proporcion_6 + (pFila.PVP2_Proporcion_6 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_6 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P7 Then
            decPrecio = pFila.PVP2_Proporcion_7 + (pFila.PVP2_Proporcion_7 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_7 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P8 Then
            decPrecio = pFila.PVP2_Proporcion_8 + (pFila.PVP2_Proporcion_8 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_8 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P9 Then
            decPrecio = pFila.PVP2_Proporcion_9 + (pFila.PVP2_Proporcion_9 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_9 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If

        ' A zero price stays zero whatever the percentage, because the increase is a fraction of
        ' the price itself. With rounding down, RedondearPrecio then returns 0 for any multiple.
        If pCambioCabecera.P3P2 Then
            decPrecio = pFila.PVP3_Proporcion_2 + (pFila.PVP3_Proporcion_2 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_2 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P3 Then
            decPrecio = pFila.PVP3_Proporcion_3 + (pFila.PVP3_Proporcion_3 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_3 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P4 Then
            decPrecio = pFila.PVP3_Proporcion_4 + (pFila.PVP3_Proporcion_4 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_4 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P5 Then
            decPrecio = pFila.PVP3_Proporcion_5 + (pFila.PVP3_Proporcion_5 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_5 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P6 Then
            decPrecio = pFila.PVP3_Proporcion_6 + (pFila.PVP3_Proporcion_6 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_6 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P7 Then
            decPrecio = pFila.PVP3_Proporcion_7 + (pFila.PVP3_Proporcion_7 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_7 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P8 Then
            decPrecio = pFila.PVP3_Proporcion_8 + (pFila.PVP3_Proporcion_8 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_8 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P9 Then
            decPrecio = pFila.PVP3_Proporcion_9 + (pFila.PVP3_Proporcion_9 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_9 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If

        ' A PorcentajeCambio of 0 still sends each flagged price through RedondearPrecio and
        ' FPrecio. With a non-zero multiple, a flagged price can therefore change without any
        ' rise: 12.34 rounded down to 0.05 becomes 12.30.
        If pCambioCabecera.P4P2 Then
            decPrecio = pFila.PVP4_Proporcion_2 + (pFila.PVP4_Proporcion_2 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_2 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P3 Then
            decPrecio = pFila.PVP4_Proporcion_3 + (pFila.PVP4_Proporcion_3 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_3 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P4 Then
            decPrecio = pFila.PVP4_Proporcion_4 + (pFila.PVP4_Proporcion_4 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_4 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P5 Then
            decPrecio = pFila.PVP4_Proporcion_5 + (pFila.PVP4_Proporcion_5 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_5 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P6 Then
            decPrecio = pFila.PVP4_Proporcion_6 + (pFila.PVP4_Proporcion_6 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_6 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P7 Then
            decPrecio = pFila.PVP4_Proporcion_7 + (pFila.PVP4_Proporcion_7 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_7 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P8 Then
            decPrecio = pFila.PVP4_Proporcion_8 + (pFila.PVP4_Proporcion_8 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_8 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P9 Then
            decPrecio = pFila.PVP4_Proporcion_9 + (pFila.PVP4_Proporcion_9 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_9 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If

        ' The list-5 blocks are the last of the 40 flags checked. A flag left clear leaves its
        ' column exactly as read, with no rounding applied.
        If pCambioCabecera.P5P2 Then
            decPrecio = pFila.PVP5_Proporcion_2 + (pFila.PVP5_Proporcion_2 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_2 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P3 Then
            decPrecio = pFila.PVP5_Proporcion_3 + (pFila.PVP5_Proporcion_3 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_3 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P4 Then
            decPrecio = pFila.PVP5_Proporcion_4 + (pFila.PVP5_Proporcion_4 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_4 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P5 Then
            decPrecio = pFila.PVP5_Proporcion_5 + (pFila.PVP5_Proporcion_5 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_5 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P6 Then
            decPrecio = pFila.PVP5_Proporcion_6 + (pFila.PVP5_Proporcion_6 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_6 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P7 Then
            decPrecio = pFila.PVP5_Proporcion_7 + (pFila.PVP5_Proporcion_7 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_7 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P8 Then
            decPrecio = pFila.PVP5_Proporcion_8 + (pFila.PVP5_Proporcion_8 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_8 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        ' Because a DataRow is a reference type, these assignments reach the caller's row through
        ' pFila whether or not it is passed ByRef.
        If pCambioCabecera.P5P9 Then
            decPrecio = pFila.PVP5_Proporcion_9 + (pFila.PVP5_Proporcion_9 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_9 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
    End Function

    ''' <summary>
    ''' Same rule as AplicarCambioPreciosArticulo, applied to article profiles but driven by the ...Perf flags. A proportion
    ''' chosen for articles is not raised on profiles unless its Perf flag is also set, and the
    ''' other way round.
    ''' </summary>
    Private Function AplicarCambioPreciosPerfil(ByRef pFila As DsArticulosPerfiles.Articulos_PerfilRow, ByVal pCambioCabecera As DsCambioIVA.CambiosIVA_CabeceraRow,
                          ByVal PorcentajeCambio As Decimal, ByVal pdecRedondeo As Decimal, ByVal pbytRedondeo As Boolean) As Boolean
        Dim decPrecio As Decimal


        ' The Perf flags are separate columns of the same header. One header can therefore raise
        ' article prices and profile prices on different proportions in the same change.
        If pCambioCabecera.P1P2Perf Then
            decPrecio = pFila.PVP1_Proporcion_2 + (pFila.PVP1_Proporcion_2 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_2 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P3Perf Then
            decPrecio = pFila.PVP1_Proporcion_3 + (pFila.PVP1_Proporcion_3 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_3 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P4Perf Then
            decPrecio = pFila.PVP1_Proporcion_4 + (pFila.PVP1_Proporcion_4 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_4 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P5Perf Then
            decPrecio = pFila.PVP1_Proporcion_5 + (pFila.PVP1_Proporcion_5 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_5 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P6Perf Then
            decPrecio = pFila.PVP1_Proporcion_6 + (pFila.PVP1_Proporcion_6 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_6 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P7Perf Then
            decPrecio = pFila.PVP1_Proporcion_7 + (pFila.PVP1_Proporcion_7 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_7 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P8Perf Then
            decPrecio = pFila.PVP1_Proporcion_8 + (pFila.PVP1_Proporcion_8 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_8 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P1P9Perf Then
            decPrecio = pFila.PVP1_Proporcion_9 + (pFila.PVP1_Proporcion_9 * (PorcentajeCambio / 100))
            pFila.PVP1_Proporcion_9 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If

        ' The profile row has the same PVP<list>_Proporcion_<n> columns as the article row, so
        ' each block here mirrors the article block of the same list and proportion.
        If pCambioCabecera.P2P2Perf Then
            decPrecio = pFila.PVP2_Proporcion_2 + (pFila.PVP2_Proporcion_2 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_2 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P3Perf Then
            decPrecio = pFila.PVP2_Proporcion_3 + (pFila.PVP2_Proporcion_3 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_3 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P4Perf Then
            decPrecio = pFila.PVP2_Proporcion_4 + (pFila.PVP2_Proporcion_4 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_4 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P5Perf Then
            decPrecio = pFila.PVP2_Proporcion_5 + (pFila.PVP2_Proporcion_5 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_5 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P6Perf Then
            decPrecio = pFila.PVP2_Proporcion_6 + (pFila.PVP2_Proporcion_6 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_6 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P7Perf Then
            decPrecio = pFila.PVP2_Proporcion_7 + (pFila.PVP2_Proporcion_7 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_7 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P8Perf Then
            decPrecio = pFila.PVP2_Proporcion_8 + (pFila.PVP2_Proporcion_8 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_8 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P2P9Perf Then
            decPrecio = pFila.PVP2_Proporcion_9 + (pFila.PVP2_Proporcion_9 * (PorcentajeCambio / 100))
            pFila.PVP2_Proporcion_9 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If

        ' Profile prices are computed from the profile's own stored value, not from the article's.
        ' A profile priced 8.00 rises to 9.68 at 21 percent before rounding, whatever its article
        ' is priced at.
        If pCambioCabecera.P3P2Perf Then
            decPrecio = pFila.PVP3_Proporcion_2 + (pFila.PVP3_Proporcion_2 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_2 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P3Perf Then
            decPrecio = pFila.PVP3_Proporcion_3 + (pFila.PVP3_Proporcion_3 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_3 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P4Perf Then
            decPrecio = pFila.PVP3_Proporcion_4 + (pFila.PVP3_Proporcion_4 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_4 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P5Perf Then
            decPrecio = pFila.PVP3_Proporcion_5 + (pFila.PVP3_Proporcion_5 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_5 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P6Perf Then
            decPrecio = pFila.PVP3_Proporcion_6 + (pFila.PVP3_Proporcion_6 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_6 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P7Perf Then
            decPrecio = pFila.PVP3_Proporcion_7 + (pFila.PVP3_Proporcion_7 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_7 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P8Perf Then
            decPrecio = pFila.PVP3_Proporcion_8 + (pFila.PVP3_Proporcion_8 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_8 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P3P9Perf Then
            decPrecio = pFila.PVP3_Proporcion_9 + (pFila.PVP3_Proporcion_9 * (PorcentajeCambio / 100))
            pFila.PVP3_Proporcion_9 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If

        ' With pbytRedondeo True, the raw value goes to zRutinas.Redondeo with the same multiple
        ' instead of being floored.
        If pCambioCabecera.P4P2Perf Then
            decPrecio = pFila.PVP4_Proporcion_2 + (pFila.PVP4_Proporcion_2 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_2 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P3Perf Then
            decPrecio = pFila.PVP4_Proporcion_3 + (pFila.PVP4_Proporcion_3 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_3 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P4Perf Then
            decPrecio = pFila.PVP4_Proporcion_4 + (pFila.PVP4_Proporcion_4 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_4 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P5Perf Then
            decPrecio = pFila.PVP4_Proporcion_5 + (pFila.PVP4_Proporcion_5 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_5 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P6Perf Then
            decPrecio = pFila.PVP4_Proporcion_6 + (pFila.PVP4_Proporcion_6 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_6 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P7Perf Then
            decPrecio = pFila.PVP4_Proporcion_7 + (pFila.PVP4_Proporcion_7 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_7 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P8Perf Then
            decPrecio = pFila.PVP4_Proporcion_8 + (pFila.PVP4_Proporcion_8 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_8 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P4P9Perf Then
            decPrecio = pFila.PVP4_Proporcion_9 + (pFila.PVP4_Proporcion_9 * (PorcentajeCambio / 100))
            pFila.PVP4_Proporcion_9 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If

        ' As for articles, nothing is saved here; the changed profile row stays in memory until an
        ' Update runs on its table.
        If pCambioCabecera.P5P2Perf Then
            decPrecio = pFila.PVP5_Proporcion_2 + (pFila.PVP5_Proporcion_2 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_2 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P3Perf Then
            decPrecio = pFila.PVP5_Proporcion_3 + (pFila.PVP5_Proporcion_3 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_3 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P4Perf Then
            decPrecio = pFila.PVP5_Proporcion_4 + (pFila.PVP5_Proporcion_4 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_4 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P5Perf Then
            decPrecio = pFila.PVP5_Proporcion_5 + (pFila.PVP5_Proporcion_5 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_5 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P6Perf Then
            decPrecio = pFila.PVP5_Proporcion_6 + (pFila.PVP5_Proporcion_6 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_6 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P7Perf Then
            decPrecio = pFila.PVP5_Proporcion_7 + (pFila.PVP5_Proporcion_7 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_7 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        If pCambioCabecera.P5P8Perf Then
            decPrecio = pFila.PVP5_Proporcion_8 + (pFila.PVP5_Proporcion_8 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_8 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
        ' This is the last of the 40 Perf flags. With all of them clear, the profile row comes
        ' back unchanged.
        If pCambioCabecera.P5P9Perf Then
            decPrecio = pFila.PVP5_Proporcion_9 + (pFila.PVP5_Proporcion_9 * (PorcentajeCambio / 100))
            pFila.PVP5_Proporcion_9 = CapaUtil.zDecimales.FPrecio(RedondearPrecio(decPrecio, pdecRedondeo, pbytRedondeo))
        End If
    End Function
#End Region

    ''' <summary>
    ''' Rounds a price to a multiple of pMultiplo, up with pPorExceso and down without it. A multiple
    ''' of 0 leaves the price as it is.
    ''' </summary>
    Private Shared Function RedondearPrecio(ByVal pPrecio As Decimal, ByVal pMultiplo As Decimal, ByVal pPorExceso As Boolean) As Decimal
        ' The zero check comes first because the floor step below divides by pMultiplo, and a
        ' Decimal division by 0 throws.
        If pMultiplo = 0 Then Return pPrecio
        ' Rounding up is handed to zRutinas.Redondeo, which receives the price and the multiple
        ' unchanged.
        If pPorExceso Then Return CapaUtil.zRutinas.Redondeo(pPrecio, pMultiplo)
        ' Decimal.Floor rounds toward negative infinity. So 12.34 with 0.05 gives Floor(246.8) =
        ' 246, which is 12.30, while -12.10 with 0.50 gives Floor(-24.2) = -25, which is -12.50,
        ' further from zero. A negative multiple turns the step upward: 12.10 with -0.50 gives -25
        ' × -0.50 = 12.50.
        Return Decimal.Floor(pPrecio / pMultiplo) * pMultiplo
    End Function

End Class
