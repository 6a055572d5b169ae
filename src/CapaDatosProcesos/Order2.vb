' Keeps one point-of-sale order in memory as a typed header row with up to nine linked line
' tables, and builds, copies, compares, reprices and totals it. Child rows take the order key from
' Cabecera, get their numbers from Lineas_MaximoValorEntero and hang from a main line through
' Linea_Comanda, Linea_Comandas or Linea. Price changes follow a fixed order:
' UpdateSupplementTotals, then SumarSuplementos into the line, then UpdateLineTotals, and last
' TotalizarComanda_Ajustes, which rebuilds the header totals and VAT slots from the lines. Other
' routines build orders from sales documents, negating amounts for returns, or merge, move and
' split lines between orders and sub-tables.
Imports CapaUtil
Imports CapaDatos
Imports CapaDatos_Gestion

Partial Public Class Order2
   Inherits CapaUtil.zMantenimiento

#Region "Declaraciones"
   ''' <summary>
   ''' Line table slots, in the order the constructor's flags link them.
   ''' </summary>
   ''' <summary>
   ''' Where a line's price comes from when the order is repriced: the general tariff, the
   ''' article profile or the customer's tariff or agreed prices.
   ''' </summary>
   Private Enum PriceTier
      General = 0
      Perfil = 1
      Cliente = 2
   End Enum

   ''' <summary>
   ''' Each value is also the index passed to Lin, so Lin(Tabla.Pagos) and Lin(9) name the same
   ''' table, and FusionarComanda's loop from 1 To 9 visits every slot. Renumbering a member would
   ''' make every Lin(Tabla.X) call reach a different DataTable. Other objects that expose Lin, such
   ''' as docuGestion in AñadirLineasDeDocu, are also indexed with these values even though their
   ''' tables hold different row types.
   ''' </summary>
   Public Enum Tabla
      Lineas = 1
      Comentarios = 2
      Menus = 3
      Suplementos = 4
      Fastfood = 5
      Tratamientos = 6
      LotesNSerie = 7
      Packs = 8
      Pagos = 9
   End Enum

   ''' <summary>
   ''' Result of CompararConGuardada: 0 no differences, 1 the other copy (ComandaGuardada) does not exist, 2 differences found,
   ''' 3 this order does not exist.
   ''' </summary>
   Public Enum ComparisonResult
      ninguno = 0
      existeSóloEnDocumento = 1
      diferencias = 2
      existeSóloEnComanda = 3
   End Enum

   ''' <summary>
   ''' Typed view of the header row, assigned in EnlaceTipadoCabecera. Every routine here reads the
   ''' order key (Tipo, Salon_Barra, Numero_Referencia, Terminal) from it when it stamps new child
   ''' rows, and TotalizarComanda_Ajustes writes all totals back into it, so it must be set before
   ''' lines are added or totals are computed.
   ''' </summary>
   Public Cabecera As CapaDatos.DsComandas.Comandas_CabeceraRow

   ''' <summary>
   ''' The other copy of this order that CompararConGuardada compares against.
   ''' </summary>
   Public ComandaGuardada As Order2

   ''' <summary>
   ''' Each flag links one line table, in the order of Tabla. A table left out stays Nothing in Lin.
   ''' </summary>
   Public Sub New(ByVal ConLineas As Boolean, ByVal ConComentarios As Boolean, ByVal ConMenus As Boolean, ByVal ConSuplementos As Boolean,
                  ByVal ConFastfood As Boolean, ByVal ConTratamientos As Boolean, ByVal ConLotesNSerie As Boolean, ByVal ConPacks As Boolean,
                  ByVal ConPagos As Boolean)
      MyBase.New(0)

      ' Header and line tables all come from one new DsComandas dataset, linked header first. A
      ' table whose flag is False is never linked and stays Nothing in Lin; routines such as
      ' QuitarLinea, AgregarLote and PaidAmount test for that, while others assume every table
      ' exists, which is why the internal builders pass True for all nine flags.
      Dim Ds As New CapaDatos.DsComandas
      EnlaceCabecera(Ds.Comandas_Cabecera)
      If ConLineas Then EnlaceLineas(Tabla.Lineas, Ds.Comandas_Lineas)
      If ConComentarios Then EnlaceLineas(Tabla.Comentarios, Ds.Comandas_Comentarios)
      If ConMenus Then EnlaceLineas(Tabla.Menus, Ds.Comandas_Menus)
      If ConSuplementos Then EnlaceLineas(Tabla.Suplementos, Ds.Comandas_Suplementos)
      If ConFastfood Then EnlaceLineas(Tabla.Fastfood, Ds.Comandas_Fastfood)
      If ConTratamientos Then EnlaceLineas(Tabla.Tratamientos, Ds.Comandas_Tratamientos)
      If ConLotesNSerie Then EnlaceLineas(Tabla.LotesNSerie, Ds.Comandas_LotesNSerie)
      If ConPacks Then EnlaceLineas(Tabla.Packs, Ds.Comandas_Packs)
      If ConPagos Then EnlaceLineas(Tabla.Pagos, Ds.Comandas_Pagos)
   End Sub

   Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
      ' DirectCast throws InvalidCastException if the linked header row is not a
      ' Comandas_CabeceraRow, so only DsComandas header tables can be linked to this class.
      Cabecera = DirectCast(dr, CapaDatos.DsComandas.Comandas_CabeceraRow)
   End Sub

   ''' <summary>
   ''' True while the order holds any line.
   ''' </summary>
   Public ReadOnly Property TieneLineas As Boolean
      Get
         ' DataTable.Select() with no filter returns current rows only, so a line already marked
         ' Deleted by QuitarLinea no longer counts. The Nothing test comes first so an order built
         ' without the lines table reports False instead of failing.
         Return Lin(Tabla.Lineas) IsNot Nothing AndAlso Lin(Tabla.Lineas).Select().Length > 0
      End Get
   End Property
#End Region


   ''' <summary>
   ''' Devuelve 0 si no hay diferencias. Devuelve en general 1 si la comanda o documento NO existe y otro valor si ha habido cambios.
   ''' </summary>
   Public Function CompararConGuardada() As ComparisonResult
      '      0: Sin diferencias.
      '      1: Comanda/Documento no está en la comanda (La otra no existe)
      '      2: Diferencias encontradas.

      Dim hayDifs As ComparisonResult
      ' A missing or empty stored copy, or one with TieneLineas False, counts as not existing.
      Dim faltaOtra As Boolean = ComandaGuardada Is Nothing OrElse Not ComandaGuardada.HayDatos OrElse Not ComandaGuardada.TieneLineas
      Dim faltaEsta As Boolean = Not MyBase.HayDatos OrElse Not TieneLineas

      ' Both missing counts as equal and returns ninguno; only the stored copy missing gives
      ' existeSóloEnDocumento (1); only this order missing gives existeSóloEnComanda (3). Only
      ' when both sides have a header and at least one line do the count and field checks below
      ' run, so they can rely on Lin and Cabecera being present on both sides.
      If faltaOtra AndAlso faltaEsta Then
         hayDifs = ComparisonResult.ninguno

      ElseIf faltaOtra Then
         hayDifs = ComparisonResult.existeSóloEnDocumento

      ElseIf faltaEsta Then
         hayDifs = ComparisonResult.existeSóloEnComanda

         'Contar líneas de cada tipo en ambos documentos
      ElseIf Lin(Tabla.Lineas).Select().Count() <> ComandaGuardada.Lin(Tabla.Lineas).Select().Count() Then
         ' Row counts are compared table by table before any field. Example: three main lines here
         ' and two in ComandaGuardada give diferencias at once, without looking at comments,
         ' payments or header fields. The same happens for a single extra payment row even when
         ' every line is identical.
         hayDifs = ComparisonResult.diferencias
      ElseIf Lin(Tabla.Comentarios).Select().Count() <> ComandaGuardada.Lin(Tabla.Comentarios).Select().Count() Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Lin(Tabla.Menus).Select().Count() <> ComandaGuardada.Lin(Tabla.Menus).Select().Count() Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Lin(Tabla.Suplementos).Select().Count() <> ComandaGuardada.Lin(Tabla.Suplementos).Select().Count() Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Lin(Tabla.Fastfood).Select().Count() <> ComandaGuardada.Lin(Tabla.Fastfood).Select().Count() Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Lin(Tabla.Tratamientos).Select().Count() <> ComandaGuardada.Lin(Tabla.Tratamientos).Select().Count() Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Lin(Tabla.LotesNSerie).Select().Count() <> ComandaGuardada.Lin(Tabla.LotesNSerie).Select().Count() Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Lin(Tabla.Packs).Select().Count() <> ComandaGuardada.Lin(Tabla.Packs).Select().Count() Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Lin(Tabla.Pagos).Select().Count() <> ComandaGuardada.Lin(Tabla.Pagos).Select().Count() Then
         hayDifs = ComparisonResult.diferencias

      ElseIf Me.Cabecera.Total_Lineas <> ComandaGuardada.Cabecera.Total_Lineas Then
         ' The header fields are compared one at a time and the first mismatch ends the chain with
         ' diferencias. Only totals, discount, surcharge, tip, covers, customer identity, the five
         ' VAT bases, the amount handed over and the three notes are checked; VAT codes, rates and
         ' per-rate amounts are not, so a change limited to those returns ninguno when everything
         ' else matches.
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Total_Con_Propina <> ComandaGuardada.Cabecera.Total_Con_Propina Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Dto_Total <> ComandaGuardada.Cabecera.Dto_Total Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Recargo_Total <> ComandaGuardada.Cabecera.Recargo_Total Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Propina <> ComandaGuardada.Cabecera.Propina Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Comensales <> ComandaGuardada.Cabecera.Comensales Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Codigo_Cliente <> ComandaGuardada.Cabecera.Codigo_Cliente Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Codigo_Cliente_SD <> ComandaGuardada.Cabecera.Codigo_Cliente_SD Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Nombre_Cliente <> ComandaGuardada.Cabecera.Nombre_Cliente Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Nombre_Fiscal_Largo <> ComandaGuardada.Cabecera.Nombre_Fiscal_Largo Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.CIF_Cliente <> ComandaGuardada.Cabecera.CIF_Cliente Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.SubCliente <> ComandaGuardada.Cabecera.SubCliente Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Base1 <> ComandaGuardada.Cabecera.Base1 Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Base2 <> ComandaGuardada.Cabecera.Base2 Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Base3 <> ComandaGuardada.Cabecera.Base3 Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Base4 <> ComandaGuardada.Cabecera.Base4 Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Base5 <> ComandaGuardada.Cabecera.Base5 Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Importe_Entregado <> ComandaGuardada.Cabecera.Importe_Entregado Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Nota_Cabecera1 <> ComandaGuardada.Cabecera.Nota_Cabecera1 Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Nota_Cabecera2 <> ComandaGuardada.Cabecera.Nota_Cabecera2 Then
         hayDifs = ComparisonResult.diferencias
      ElseIf Me.Cabecera.Nota_Cabecera3 <> ComandaGuardada.Cabecera.Nota_Cabecera3 Then
         hayDifs = ComparisonResult.diferencias
      Else
         'Buscar líneas por linea única. Buscar: unidades, descr, precios, descuento, suplementos, invit y motivo, total línea y los campos importantes que pueden cambiar en el recibo
         For Each foundRow0 As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select
            ' Stays Nothing when ComandaGuardada has no row with the same Linea, and that counts as a
            ' difference. With equal counts, a match for every row here means every row there is
            ' matched too, as long as Linea is unique within each table.
            Dim otraLinea As CapaDatos.DsComandas.Comandas_LineasRow = Nothing

            ' Rows of ComandaGuardada are found by their Linea number, not by position. If several
            ' stored rows share that number each one is compared, and otraLinea ends as the last
            ' of them; if none is found it stays Nothing and the check after the inner loop
            ' reports a difference.
            For Each drOtraLinea As DataRow In ComandaGuardada.Lin(Tabla.Lineas).Select(String.Format("Linea = {0}", foundRow0.Linea))
               otraLinea = DirectCast(drOtraLinea, CapaDatos.DsComandas.Comandas_LineasRow)

               ' Only the fields listed in this chain are compared for a main line. A change
               ' limited to fields such as Hora, Total_Linea, Dto2_Importe or Codigo_IVA does not
               ' return diferencias here, and can only surface through the header totals checked
               ' earlier.
               If foundRow0.PLU <> otraLinea.PLU Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Descripcion <> otraLinea.Descripcion Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Unidades <> otraLinea.Unidades Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Precio <> otraLinea.Precio Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Suplemento <> otraLinea.Suplemento Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Dto1_Importe <> otraLinea.Dto1_Importe Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Invitacion <> otraLinea.Invitacion Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.PLU_Aux_Combinado <> otraLinea.PLU_Aux_Combinado Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.PLU_Mitad2 <> otraLinea.PLU_Mitad2 Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Numero_Proporcion <> otraLinea.Numero_Proporcion Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Tipo_Oferta_Tda_Aplicada <> otraLinea.Tipo_Oferta_Tda_Aplicada Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Consumicion <> otraLinea.Consumicion Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.TyCD1 <> otraLinea.TyCD1 Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.TyCD2 <> otraLinea.TyCD2 Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.TyCD3 <> otraLinea.TyCD3 Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Submesa <> otraLinea.Submesa Then
                  Return ComparisonResult.diferencias
               End If
            Next

            If otraLinea Is Nothing Then
               Return ComparisonResult.diferencias
            End If
         Next

         'BUSCAR DE COMENTARIOS LINEAS PQ PUEDEN IR EN TICKET
         For Each foundRow0 As CapaDatos.DsComandas.Comandas_ComentariosRow In Lin(Tabla.Comentarios).Select
            ' Comments follow the same pattern as main lines: each row here must find a stored row
            ' with the same Linea, and only Codigo, Descripcion and Unidades are compared. A
            ' comment moved to another main line keeps its Linea and therefore does not count as a
            ' change here.
            Dim otraLinea As CapaDatos.DsComandas.Comandas_ComentariosRow = Nothing

            For Each drOtraLinea As DataRow In ComandaGuardada.Lin(Tabla.Comentarios).Select(String.Format("Linea = {0}", foundRow0.Linea))
               otraLinea = DirectCast(drOtraLinea, CapaDatos.DsComandas.Comandas_ComentariosRow)

               If foundRow0.Codigo <> otraLinea.Codigo Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Descripcion <> otraLinea.Descripcion Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Unidades <> otraLinea.Unidades Then
                  Return ComparisonResult.diferencias
               End If
            Next

            If otraLinea Is Nothing Then
               Return ComparisonResult.diferencias
            End If
         Next

         'MENÚS
         For Each foundRow0 As CapaDatos.DsComandas.Comandas_MenusRow In Lin(Tabla.Menus).Select
            ' Menu rows are matched by Linea alone, and IndexGrupo, PLU, Descripcion, Unidades and
            ' Suplemento are compared. Menu rows of different main lines can share a Linea (see
            ' TraspasoRecibirLinea, which keeps the origin menu number), in which case every
            ' stored row with that number is compared.
            Dim otraLinea As CapaDatos.DsComandas.Comandas_MenusRow = Nothing

            For Each drOtraLinea As DataRow In ComandaGuardada.Lin(Tabla.Menus).Select(String.Format("Linea = {0}", foundRow0.Linea))
               otraLinea = DirectCast(drOtraLinea, CapaDatos.DsComandas.Comandas_MenusRow)

               If foundRow0.IndexGrupo <> otraLinea.IndexGrupo Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.PLU <> otraLinea.PLU Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Descripcion <> otraLinea.Descripcion Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Unidades <> otraLinea.Unidades Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Suplemento <> otraLinea.Suplemento Then
                  Return ComparisonResult.diferencias
               End If
            Next

            If otraLinea Is Nothing Then
               Return ComparisonResult.diferencias
            End If
         Next

         'SUPLEMENTOS
         For Each foundRow0 As CapaDatos.DsComandas.Comandas_SuplementosRow In Lin(Tabla.Suplementos).Select
            ' Supplements are matched by their Linea and compared on PLU, description, units,
            ' price and Numero_Proporcion; their totals are not compared, since they follow from
            ' units and price through UpdateSupplementTotals.
            Dim otraLinea As CapaDatos.DsComandas.Comandas_SuplementosRow = Nothing

            For Each drOtraLinea As DataRow In ComandaGuardada.Lin(Tabla.Suplementos).Select(String.Format("Linea = {0}", foundRow0.Linea))
               otraLinea = DirectCast(drOtraLinea, CapaDatos.DsComandas.Comandas_SuplementosRow)

               If foundRow0.PLU <> otraLinea.PLU Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Descripcion <> otraLinea.Descripcion Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Unidades <> otraLinea.Unidades Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Precio <> otraLinea.Precio Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Numero_Proporcion <> otraLinea.Numero_Proporcion Then
                  Return ComparisonResult.diferencias
               End If
            Next

            If otraLinea Is Nothing Then
               Return ComparisonResult.diferencias
            End If
         Next

         'FASTFOOD
         For Each foundRow0 As CapaDatos.DsComandas.Comandas_FastfoodRow In Lin(Tabla.Fastfood).Select
            ' Fast food parts are matched by Linea and compared on half, article, description,
            ' units and the fixed-part flag; their prices for the breakdown are not compared.
            Dim otraLinea As CapaDatos.DsComandas.Comandas_FastfoodRow = Nothing

            For Each drOtraLinea As DataRow In ComandaGuardada.Lin(Tabla.Fastfood).Select(String.Format("Linea = {0}", foundRow0.Linea))
               otraLinea = DirectCast(drOtraLinea, CapaDatos.DsComandas.Comandas_FastfoodRow)

               If foundRow0.Mitad <> otraLinea.Mitad Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.PLU <> otraLinea.PLU Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Descripcion <> otraLinea.Descripcion Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Unidades <> otraLinea.Unidades Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Es_fijo <> otraLinea.Es_fijo Then
                  Return ComparisonResult.diferencias
               End If
            Next

            If otraLinea Is Nothing Then
               Return ComparisonResult.diferencias
            End If
         Next

         'TRATAMIENTOS
         For Each foundRow0 As CapaDatos.DsComandas.Comandas_TratamientosRow In Lin(Tabla.Tratamientos).Select
            ' Treatment rows are compared on article, description, units and price; Total_Linea is
            ' left out because CambiarPreciosIvaIncluido sets it from the price.
            Dim otraLinea As CapaDatos.DsComandas.Comandas_TratamientosRow = Nothing

            For Each drOtraLinea As DataRow In ComandaGuardada.Lin(Tabla.Tratamientos).Select(String.Format("Linea = {0}", foundRow0.Linea))
               otraLinea = DirectCast(drOtraLinea, CapaDatos.DsComandas.Comandas_TratamientosRow)

               If foundRow0.PLU <> otraLinea.PLU Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Descripcion <> otraLinea.Descripcion Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Unidades <> otraLinea.Unidades Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Precio <> otraLinea.Precio Then
                  Return ComparisonResult.diferencias
               End If
            Next

            If otraLinea Is Nothing Then
               Return ComparisonResult.diferencias
            End If
         Next

         'LOTES N SERIE
         For Each foundRow0 As CapaDatos.DsComandas.Comandas_LotesNSerieRow In Lin(Tabla.LotesNSerie).Select
            Dim otraLinea As CapaDatos.DsComandas.Comandas_LotesNSerieRow = Nothing

            ' Lot rows are matched by Sublinea rather than Linea, because several lot rows carry
            ' the Linea of the same main line (AgregarLote gives each one its own Sublinea).
            ' Matching by Linea would pair unrelated lots of that line.
            For Each drOtraLinea As DataRow In ComandaGuardada.Lin(Tabla.LotesNSerie).Select(String.Format("Sublinea = {0}", foundRow0.Sublinea))
               otraLinea = DirectCast(drOtraLinea, CapaDatos.DsComandas.Comandas_LotesNSerieRow)

               If foundRow0.PLU <> otraLinea.PLU Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Unidades <> otraLinea.Unidades Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Lote <> otraLinea.Lote Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.N_Serie <> otraLinea.N_Serie Then
                  Return ComparisonResult.diferencias
               End If
            Next

            If otraLinea Is Nothing Then
               Return ComparisonResult.diferencias
            End If
         Next

         'PACKS
         For Each foundRow0 As CapaDatos.DsComandas.Comandas_PacksRow In Lin(Tabla.Packs).Select
            ' Pack rows are matched by Linea and compared on group, article, description, units,
            ' price and supplement.
            Dim otraLinea As CapaDatos.DsComandas.Comandas_PacksRow = Nothing

            For Each drOtraLinea As DataRow In ComandaGuardada.Lin(Tabla.Packs).Select(String.Format("Linea = {0}", foundRow0.Linea))
               otraLinea = DirectCast(drOtraLinea, CapaDatos.DsComandas.Comandas_PacksRow)

               If foundRow0.Grupo <> otraLinea.Grupo Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.PLU <> otraLinea.PLU Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Descripcion <> otraLinea.Descripcion Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Unidades <> otraLinea.Unidades Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Precio <> otraLinea.Precio Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Suplemento <> otraLinea.Suplemento Then
                  Return ComparisonResult.diferencias
               End If
            Next

            If otraLinea Is Nothing Then
               Return ComparisonResult.diferencias
            End If
         Next

         'PAGOS
         For Each foundRow0 As CapaDatos.DsComandas.Comandas_PagosRow In Lin(Tabla.Pagos).Select
            Dim otraLinea As CapaDatos.DsComandas.Comandas_PagosRow = Nothing

            ' Payments are compared on method, amount, id, amount handed over, state and the
            ' refund marker, so marking payments as invoiced through MarcarPagosFacturados (a
            ' change of Estado) makes the two copies differ.
            For Each drOtraLinea As DataRow In ComandaGuardada.Lin(Tabla.Pagos).Select(String.Format("Linea = {0}", foundRow0.Linea))
               otraLinea = DirectCast(drOtraLinea, CapaDatos.DsComandas.Comandas_PagosRow)

               If foundRow0.Forma_Pago <> otraLinea.Forma_Pago Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Importe <> otraLinea.Importe Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.IdPago <> otraLinea.IdPago Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Entregado <> otraLinea.Entregado Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Estado <> otraLinea.Estado Then
                  Return ComparisonResult.diferencias
               ElseIf foundRow0.Devolucion <> otraLinea.Devolucion Then
                  Return ComparisonResult.diferencias
               End If
            Next

            If otraLinea Is Nothing Then
               Return ComparisonResult.diferencias
            End If
         Next

         ' Reached only when every table matched row by row; each mismatch above leaves the method
         ' at once through Return, so no later table is examined after the first difference.
         hayDifs = ComparisonResult.ninguno
      End If

      ' Every branch of the If chain assigns hayDifs, so the value returned here is always one of
      ' the four ComparisonResult members.
      Return hayDifs
   End Function

   ''' <summary>
   ''' Copies each line of a delivery note from management (docuGestion) into comandaAtrapar as a
   ''' new order line under that order's key. Article, description, units, price, discount
   ''' percentages, VAT, employee, costs and season come from the note; the two discount amounts are
   ''' rebuilt from the percentages, Total_Linea is taken as the note states it, and every other
   ''' field gets a fixed starting value. Size and colour come from the first matching sub-line when
   ''' the package feature is on, and a lot number adds a lot row. Order totals are not recomputed
   ''' here.
   ''' </summary>
   Private Sub AñadirLineasDeDocu(docuGestion As SalesNoteMaintenance, comandaAtrapar As Order2, tasas As PosTerminalConfig)
      Dim nuLin As CapaDatos.DsComandas.Comandas_LineasRow
      Dim tyc As ModTiposTpv.TallaColorCopa

      ' docuGestion.Lin is indexed with this class's Tabla values even though its tables hold
      ' delivery-note rows: slot Tabla.Lineas holds the note lines and slot Tabla.Menus holds
      ' their size and colour sub-lines, read further down by Linea.
      For Each lineaDocu As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_LineasRow In docuGestion.Lin(Tabla.Lineas).Select
         nuLin = DirectCast(comandaAtrapar.Lin(Tabla.Lineas).NewRow(), CapaDatos.DsComandas.Comandas_LineasRow)

         ' ##      COMANDA GESTION
         nuLin.Tipo = comandaAtrapar.Cabecera.Tipo
         nuLin.Salon_Barra = comandaAtrapar.Cabecera.Salon_Barra
         nuLin.Numero_Referencia = comandaAtrapar.Cabecera.Numero_Referencia

         nuLin.Terminal = comandaAtrapar.Cabecera.Terminal

         nuLin.Linea = comandaAtrapar.Lineas_MaximoValorEntero(Tabla.Lineas) + 1

         nuLin.PLU = lineaDocu.Articulo
         nuLin.Descripcion = lineaDocu.Descripcion
         nuLin.Unidades = lineaDocu.Unidades
         nuLin.Precio = lineaDocu.Precio
         nuLin.Total_Sin_Dto_Linea = 0
         nuLin.Suplemento = 0
         nuLin.Dto1_Pct = lineaDocu.Dto1
         ' The percentage flag is set only when a first discount exists, so a later
         ' UpdateLineTotals rebuilds Dto1_Importe from Dto1_Pct; with no discount the amount
         ' computed below (zero) stays as it is.
         nuLin.Dto1_De_Pct = nuLin.Dto1_Pct > 0
         nuLin.Dto2_Pct = lineaDocu.Dto2
         ' Worked example: 2 units at 10.00 with Dto1 10 and Dto2 5 give Dto1_Importe = 2 × 10 ×
         ' 10 / 100 = 2.00 and Dto2_Importe = 2 × 10 × (1 − 0.10) × 5 / 100 = 0.90, so the second
         ' discount applies to what the first leaves. Neither amount is rounded here, unlike in
         ' UpdateLineTotals, which rounds with FPrecioParaTotal.
         nuLin.Dto1_Importe = (nuLin.Unidades * nuLin.Precio * nuLin.Dto1_Pct) / 100
         nuLin.Dto2_Importe = (nuLin.Unidades * nuLin.Precio * (1 - nuLin.Dto1_Pct / 100) * nuLin.Dto2_Pct) / 100
         ' Total_Linea comes straight from the note rather than from units, price and discounts,
         ' so the line keeps the note's own figure; Total_Sin_Dto_Linea and Suplemento start at 0
         ' and are only rebuilt if UpdateLineTotals later runs on the line.
         nuLin.Total_Linea = lineaDocu.Total
         nuLin.Departamento = 0
         nuLin.Departamento_Principal = 0
         nuLin.Descripcion_Modificada = False

         nuLin.Descripcion_Ticket = lineaDocu.Descripcion
         nuLin.Descripcion_Display = lineaDocu.Descripcion
         nuLin.Descripcion_Cocina = lineaDocu.Descripcion

         ' Both the VAT code and the rate are taken from the note line, and
         ' TotalizarComanda_Ajustes later groups the line's total by them when it builds the five
         ' VAT slots of the header.
         nuLin.Codigo_IVA = lineaDocu.Iva
         nuLin.IVA = lineaDocu.Porcen_Iva
         nuLin.Empleado = lineaDocu.Empleado_TPV
         ' Hora gets the minimum date instead of the current time that InitializeLineRow gives
         ' lines entered on the order screen.
         nuLin.Hora = zSQL.FechaMinima

         nuLin.Invitacion = False
         nuLin.Motivo_Invitacion = ""

         nuLin.Linea_Apertura_Auto = False
         nuLin.Linea_Pax_Auto = False

         nuLin.Personal = False
         nuLin.Regalo = False
         nuLin.Hora_Feliz = False
         nuLin.Precio_Manual = False
         nuLin.Dto1_Manual = False
         nuLin.Dos_Por_Uno = False

         nuLin.No_Imprimir_Ticket_Si_Valor_Cero = False
         nuLin.Confir_Peso_Importe = False

         nuLin.Precio_Modificable = True
         nuLin.No_Avisar_Si_Precio_O_Unid_Cero = True

         nuLin.Precio_Teorico_Venta = 0
         nuLin.Precio_Sin_Invita = 0
         nuLin.Suplemento_Sin_Invita = 0
         nuLin.Dto1_Pct_Sin_Invita = 0
         nuLin.Dto1_Importe_Sin_Invita = 0

         ' Unit costs are copied as they stand on the note; there are no supplements here, so
         ' nothing is subtracted from them, unlike in AñadirLineasDevolucion.
         nuLin.PMC = lineaDocu.Coste_PMC_Unitario
         nuLin.UPC = lineaDocu.Coste_UPC_Unitario

         nuLin.PLU_Aux_Combinado = 0
         nuLin.Descripcion_Base = ""
         nuLin.Descripcion_Auxiliar = ""

         nuLin.Departamento_Aux_Combinado = 0
         nuLin.Departamento_Principal_Aux_Combinado = 0

         nuLin.Precio_Teor_Base_Comb = 0
         nuLin.Precio_Teor_Aux_Comb = 0

         nuLin.PMC_Base_Combinado = 0
         nuLin.UPC_Base_Combinado = 0
         nuLin.PMC_Aux_Combinado = 0
         nuLin.UPC_Aux_Combinado = 0

         nuLin.Numero_Proporcion = 0
         nuLin.Es_Proporcion = False
         nuLin.Uds_Proporcion = 0
         nuLin.PLU_Descontar_Proporcion = 0

         nuLin.Tipo_Venta1 = 0
         nuLin.Tipo_Venta2 = 0
         nuLin.Tipo_Venta3 = 0
         nuLin.Tipo_Agrupacion_General = 0

         nuLin.Imp_Aux = ""
         nuLin.Nivel_Impresion = 0
         nuLin.Uds_Impre_Cocina = 0
         nuLin.Codigo_Desglose = 0
         nuLin.Codigo_Desglose_Mitad2 = 0
         nuLin.PLU_Mitad2 = 0
         nuLin.Mitad_Base_Comun = 0

         nuLin.Tipo_Desglose = 0

         nuLin.Puntos_PLU = 0
         nuLin.Puntos_Por_x_Importe = 0
         nuLin.Puntos_Regalar_x_Puntos = 0
         nuLin.Total_Puntos_Linea = 0
         nuLin.Puntos_Regalo = 0
         nuLin.Puntos_Regalo_Suplemento = 0
         nuLin.Total_Puntos_Regalo = 0

         nuLin.Listada_Slip = False
         nuLin.Comprobante_Emitido = False
         nuLin.Creada_Handy = False
         nuLin.VieneDeLaDivision = False
         nuLin.VieneDeLaSeparacion = False
         nuLin.Rectificada = False
         nuLin.Tipo_Vip = 0

         nuLin.Linea_Oferta = 0
         nuLin.Tipo_Oferta_Tda = 0
         nuLin.Tipo_Oferta_Tda_Aplicada = 0
         nuLin.Tipo_Articulo_Oferta_Tda = 0
         nuLin.Descrip_Oferta_Tda = ""
         nuLin.TextoOfertaEnDescripcion = ""
         nuLin.Precio_Sin_Oferta_Tda = 0
         nuLin.Dto1_Pct_Sin_Oferta_Tda = 0
         nuLin.Dto1_Importe_Sin_Oferta_Tda = 0
         nuLin.Dto1_De_Pct_Sin_Oferta_Tda = False
         nuLin.PLU_Oferta = 0

         nuLin.Encargo = 0

         nuLin.Articulo_De_Peso = False
         nuLin.Tara = 0
         nuLin.Tara_Predefinida = False
         nuLin.RelacionesPublicas = 0
         nuLin.Entrada = False

         nuLin.Consumicion = False
         ' Tipo_Precio_Cons starts at -1, the same value InitializeLineRow gives a new line;
         ' RecalcularPrecioLinea passes it to calculador.ComboIndex when the line is repriced.
         nuLin.Tipo_Precio_Cons = -1
         nuLin.Numero_Consumicion = 0
         nuLin.Codigo_Guardarropa = 0
         nuLin.Numero_Percha = 0

         nuLin.Tipo_Bono = 0
         nuLin.Numero_Bono = 0
         nuLin.Numero_Elemento_Bono = 0
         nuLin.Tipo_Recarga = 0
         nuLin.Recarga_HistTerm = 0
         nuLin.Recarga_HistNum = 0

         nuLin.LinMenuSupSeparadosAuto = False

         ' Menus
         nuLin.TyC = False
         ' All size and colour fields are blanked first, so a line whose note has no matching
         ' sub-line, or that is built with the package feature off, carries TyC False and empty
         ' dimensions.
         nuLin.TyCD1 = 0
         nuLin.TyCNombre_D1 = ""
         nuLin.TyCDescripcion_D1 = ""
         nuLin.TyCD2 = 0
         nuLin.TyCNombre_D2 = ""
         nuLin.TyCDescripcion_D2 = ""
         nuLin.TyCD3 = 0
         nuLin.TyCNombre_D3 = ""
         nuLin.TyCDescripcion_D3 = ""

         ' Only the first sub-line whose Linea matches is used (Exit For ends the loop after one
         ' pass), and only when IsPackageFeatureEnabled returns True; otherwise the blanks set
         ' above stay.
         If AppConfiguration.IsPackageFeatureEnabled() Then
            For Each linMenu As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_Sublineas_TyCRow In docuGestion.Lin(Tabla.Menus).Select(String.Format("Linea = {0}", lineaDocu.Linea))
               ' Assigning Nothing clears the structure so no values from the previous line remain
               ' before RellenarDescripcionesTallaColor fills it.
               tyc = Nothing

               nuLin.TyC = True

               tyc.PLU = linMenu.Articulo
               tyc.NumD1 = linMenu.D1
               tyc.NumD2 = linMenu.D2
               tyc.NumD3 = linMenu.D3
               ' The dimension numbers go into tyc and RellenarDescripcionesTallaColor completes
               ' it from the terminal configuration; all of its fields, including the three
               ' numbers, are then read back into the line.
               tasas.RellenarDescripcionesTallaColor(tyc)

               nuLin.TyCD1 = tyc.NumD1
               nuLin.TyCNombre_D1 = tyc.NombreD1
               nuLin.TyCDescripcion_D1 = tyc.DescripcionD1

               nuLin.TyCD2 = tyc.NumD2
               nuLin.TyCNombre_D2 = tyc.NombreD2
               nuLin.TyCDescripcion_D2 = tyc.DescripcionD2

               nuLin.TyCD3 = tyc.NumD3
               nuLin.TyCNombre_D3 = tyc.NombreD3
               nuLin.TyCDescripcion_D3 = tyc.DescripcionD3

               Exit For
            Next
         End If

         nuLin.Rebajas = False
         nuLin.Temporada = lineaDocu.Temporada
         nuLin.Temporada_Activa = lineaDocu.Temporada_Actual


         'SGA     'no apunto nada, porque lo que hay en el articulo no tiene nada que ver con las unidades.
         If lineaDocu.Num_Lote.Trim() <> "" Then
            ' A lot row is added before the line itself is in its table; AgregarLote reads only
            ' the line's Linea and PLU, both already set, and adds nothing when comandaAtrapar has
            ' no lot table, though the line is still marked as shown next.
            AgregarLote(comandaAtrapar, lineaDocu.Num_Lote, "", lineaDocu.Unidades, nuLin)
            ' A line with a lot number gets its lot row through AgregarLote and is marked with
            ' Tipo_Desglose 6.
            nuLin.Tipo_Desglose = 6
         End If

         nuLin.Balanza_Fichero = False
         nuLin.Num_Transaccion_Balanza = ""

         ' Both GUID fields get the shared empty value, so the line is not tied to any item or
         ' discount identifier.
         nuLin.GUID_Item = zGUID.VALOR_NULO

         nuLin.GUID_Descuento = zGUID.VALOR_NULO

         ' The separation target defaults to the order's own terminal.
         nuLin.Terminal_Destino_Separacion = comandaAtrapar.Cabecera.Terminal
         nuLin.Linea_Aparcada = False

         nuLin.Vending = False
         nuLin.Jalsavelnda = False
         nuLin.Peso_Aproximado = False

         nuLin.Weblink = False
         ' Every copied line goes to sub-table 1, the same starting sub-table InitializeLineRow
         ' gives new lines.
         nuLin.Submesa = 1

         nuLin.EmpleadoQueEfectuaLaInvitacion = 0
         nuLin.LoyaltyId = ""

         nuLin.Producto_Servicio = lineaDocu.Producto_Servicio
         nuLin.RegimenIvaForzado = lineaDocu.RegimenIvaForzado


         ' The row is added only after every field is filled, so the lines table never holds a
         ' half-built line and the next pass's maximum line number includes this one.
         comandaAtrapar.Lin(Tabla.Lineas).Rows.Add(nuLin)
      Next
   End Sub


   ''' <summary>
   ''' Copies one line of ComandaOrigen, with its comments, menus, fast food, treatments, lots,
   ''' packs and supplements, into this order under this order's key and sub-table SubmesaDestino.
   ''' Nothing happens when ComandaOrigen is Nothing, has no data, or LineaComanda is Nothing.
   ''' listaLinsTraspaso, when given, collects origin-to-destination pairs for the parts that
   ''' already have kitchen-printed units, and numLineaDestino returns the new line number. The
   ''' order totals are not recomputed here; callers such as RestaurarSubmesa run
   ''' TotalizarComanda_Ajustes afterwards.
   ''' </summary>
   Public Sub TraspasoRecibirLinea(ComandaOrigen As Order2, LineaComanda As CapaDatos.DsComandas.Comandas_LineasRow, IvaIncluidoOriginal As Boolean, CodIvaDestino As Decimal, IvaDestino As Decimal, SubmesaDestino As Integer, ByRef listaLinsTraspaso As List(Of CapaDatosCocina.ICocina.InfoTrapaso.LinTraspaso), numLineaDestinoFrozada As Decimal, ByRef numLineaDestino As Integer)

      If ComandaOrigen IsNot Nothing AndAlso ComandaOrigen.HayDatos AndAlso LineaComanda IsNot Nothing Then
         Dim nuevaLinea As CapaDatos.DsComandas.Comandas_LineasRow = DirectCast(Lin(Tabla.Lineas).NewRow(), CapaDatos.DsComandas.Comandas_LineasRow)
         ' The new row starts as a copy of the origin line; the key fields, Linea, Submesa and,
         ' when VAT handling applies, the prices and VAT fields are then replaced, while
         ' everything else keeps the origin's values.
         zDatos.CopiaDataRow(nuevaLinea, LineaComanda)

         nuevaLinea.Tipo = Cabecera.Tipo
         nuevaLinea.Salon_Barra = Cabecera.Salon_Barra
         nuevaLinea.Numero_Referencia = Cabecera.Numero_Referencia
         nuevaLinea.Terminal = Cabecera.Terminal

         ' A positive numLineaDestinoFrozada imposes the caller's line number; the short overload
         ' passes -1, so it always takes the next number after the current maximum.
         If numLineaDestinoFrozada > 0 Then
            nuevaLinea.Linea = numLineaDestinoFrozada
         Else
            ' Application.DoEvents lets the UI thread handle pending window messages before the
            ' next free number is read.
            System.Windows.Forms.Application.DoEvents()
            nuevaLinea.Linea = MyBase.Lineas_MaximoValorEntero(Tabla.Lineas) + 1
         End If

         nuevaLinea.Submesa = SubmesaDestino

         ' Lines of Tipo 1 keep their prices and VAT fields exactly as copied, and the same test
         ' guards the supplement conversion and the final recomputation below.
         If LineaComanda.Tipo <> 1 Then
            If IvaIncluidoOriginal <> Cabecera.IVA_Incluido Then
               If IvaIncluidoOriginal Then
                  ' Prices are converted with the origin line's own IVA, not with IvaDestino.
                  ' Example with IVA 10: a price of 11.00 moving from a VAT-included order to a
                  ' VAT-excluded one becomes FPrecio(11.00 / 1.10) = 10.00; in the other direction
                  ' 10.00 becomes FPrecio(10.00 × 110 / 100) = 11.00. Nothing is converted when
                  ' both orders use the same mode.
                  nuevaLinea.Precio = zDecimales.FPrecio(nuevaLinea.Precio / (1 + LineaComanda.IVA / 100))
                  nuevaLinea.Precio_Sin_Invita = zDecimales.FPrecio(nuevaLinea.Precio_Sin_Invita / (1 + LineaComanda.IVA / 100))
                  nuevaLinea.Precio_Teorico_Venta = zDecimales.FPrecio(nuevaLinea.Precio_Teorico_Venta / (1 + LineaComanda.IVA / 100))
               Else
                  nuevaLinea.Precio = zDecimales.FPrecio(nuevaLinea.Precio * ((100 + LineaComanda.IVA) / 100))
                  nuevaLinea.Precio_Sin_Invita = zDecimales.FPrecio(nuevaLinea.Precio_Sin_Invita * ((100 + LineaComanda.IVA) / 100))
                  nuevaLinea.Precio_Teorico_Venta = zDecimales.FPrecio(nuevaLinea.Precio_Teorico_Venta * ((100 + LineaComanda.IVA) / 100))
               End If
            End If

            ' Code and rate are set after any conversion, so the converted price is then taxed at
            ' the destination's rate while the conversion itself used the origin's.
            nuevaLinea.Codigo_IVA = CodIvaDestino
            nuevaLinea.IVA = IvaDestino
         End If

         Lin(Tabla.Lineas).Rows.Add(nuevaLinea)

         ' A line enters the kitchen list as a whole (menu index 0) only when it is not of
         ' Tipo_Desglose 1 and some of its units were printed; for menu lines the pairs are added
         ' per menu row further down.
         If listaLinsTraspaso IsNot Nothing AndAlso LineaComanda.Tipo_Desglose <> 1 AndAlso LineaComanda.Uds_Impre_Cocina > 0 Then
            listaLinsTraspaso.Add(New CapaDatosCocina.ICocina.InfoTrapaso.LinTraspaso() With {.LinOrigen = CInt(LineaComanda.Linea), .LinMenuOrgen = 0, .LinDestino = CInt(nuevaLinea.Linea), .LinMenuDestino = 0})
         End If

         ' The caller receives the number actually used, whether forced or newly assigned.
         numLineaDestino = CInt(nuevaLinea.Linea)

         'Comentarios de la línea
         For Each comOrigen As CapaDatos.DsComandas.Comandas_ComentariosRow In ComandaOrigen.Lin(Tabla.Comentarios).Select(String.Format("Linea_Comandas = '{0}' AND Tipo_Desglose = '0' AND Linea_Desglose = '0'", LineaComanda.Linea))
            ' The filter takes only comments of the line itself (Tipo_Desglose 0 and
            ' Linea_Desglose 0); menu comments (Tipo_Desglose 1) and supplement comments
            ' (Tipo_Desglose 3) are copied together with their menu or supplement below. The
            ' quoted numbers are compared after conversion by the DataTable expression.
            Dim comNuevo As CapaDatos.DsComandas.Comandas_ComentariosRow = DirectCast(Lin(Tabla.Comentarios).NewRow(), CapaDatos.DsComandas.Comandas_ComentariosRow)
            zDatos.CopiaDataRow(comNuevo, comOrigen)
            comNuevo.Tipo = Cabecera.Tipo
            comNuevo.Salon_Barra = Cabecera.Salon_Barra
            comNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            comNuevo.Terminal = Cabecera.Terminal
            comNuevo.Linea_Comandas = nuevaLinea.Linea
            comNuevo.Tipo_Desglose = comOrigen.Tipo_Desglose
            comNuevo.Linea_Desglose = comOrigen.Linea_Desglose
            ' Each copied comment takes the next free comment number in this order, so origin
            ' comment numbers are not kept; only its link to the main line and to its menu or
            ' supplement matters.
            comNuevo.Linea = MyBase.Lineas_MaximoValorEntero(Tabla.Comentarios) + 1
            Lin(Tabla.Comentarios).Rows.Add(comNuevo)
         Next

         'MENÚS
         For Each menuOrigen As CapaDatos.DsComandas.Comandas_MenusRow In ComandaOrigen.Lin(Tabla.Menus).Select("Linea_Comanda = " & LineaComanda.Linea)
            ' Menu rows are found through Linea_Comanda (singular), while comments and supplements
            ' use Linea_Comandas; each child table uses its own link column name.
            Dim menuNuevo As CapaDatos.DsComandas.Comandas_MenusRow = DirectCast(Lin(Tabla.Menus).NewRow(), CapaDatos.DsComandas.Comandas_MenusRow)
            zDatos.CopiaDataRow(menuNuevo, menuOrigen)
            menuNuevo.Tipo = Cabecera.Tipo
            menuNuevo.Salon_Barra = Cabecera.Salon_Barra
            menuNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            menuNuevo.Terminal = Cabecera.Terminal
            menuNuevo.Linea_Comanda = nuevaLinea.Linea
            ' A menu row keeps its origin Linea. Menu rows are read together with their
            ' Linea_Comanda (see ComentariosMenu and ObtenerImpresoras), which is now the new line
            ' number, so the kept number does not clash with menus of other lines.
            menuNuevo.Linea = menuOrigen.Linea
            Lin(Tabla.Menus).Rows.Add(menuNuevo)

            ' The menu's comments are looked up through the origin line and the menu number, which
            ' equals menuNuevo.Linea because that number was kept.
            For Each comOrigen As CapaDatos.DsComandas.Comandas_ComentariosRow In ComandaOrigen.Lin(Tabla.Comentarios).Select(String.Format("Linea_Comandas = '{0}' AND Tipo_Desglose = '{1}' AND Linea_Desglose = '{2}'", LineaComanda.Linea, 1, menuNuevo.Linea))
               Dim comNuevo As CapaDatos.DsComandas.Comandas_ComentariosRow = DirectCast(Lin(Tabla.Comentarios).NewRow(), CapaDatos.DsComandas.Comandas_ComentariosRow)
               zDatos.CopiaDataRow(comNuevo, comOrigen)
               comNuevo.Tipo = Cabecera.Tipo
               comNuevo.Salon_Barra = Cabecera.Salon_Barra
               comNuevo.Numero_Referencia = Cabecera.Numero_Referencia
               comNuevo.Terminal = Cabecera.Terminal
               comNuevo.Linea_Comandas = nuevaLinea.Linea
               comNuevo.Tipo_Desglose = 1
               comNuevo.Linea_Desglose = menuNuevo.Linea
               comNuevo.Linea = MyBase.Lineas_MaximoValorEntero(Tabla.Comentarios) + 1
               Lin(Tabla.Comentarios).Rows.Add(comNuevo)
            Next

            ' Each printed menu row gets its own pair, carrying both the main line numbers and the
            ' menu number on each side so the kitchen can follow the exact menu item.
            If listaLinsTraspaso IsNot Nothing AndAlso menuOrigen.Uds_Impre_Cocina > 0 Then
               listaLinsTraspaso.Add(New CapaDatosCocina.ICocina.InfoTrapaso.LinTraspaso() With {.LinOrigen = CInt(menuOrigen.Linea_Comanda), .LinMenuOrgen = CInt(menuOrigen.Linea), .LinDestino = CInt(menuNuevo.Linea_Comanda), .LinMenuDestino = CInt(menuNuevo.Linea)})
            End If
         Next

         'FASTFOOD
         For Each fastOrigen As CapaDatos.DsComandas.Comandas_FastfoodRow In ComandaOrigen.Lin(Tabla.Fastfood).Select("Linea_Comanda = " & LineaComanda.Linea)
            ' Fast food parts are renumbered across the whole table (the maximum of the Linea
            ' column plus one), not within the line, so their numbers never repeat in this order.
            Dim fastNuevo As CapaDatos.DsComandas.Comandas_FastfoodRow = DirectCast(Lin(Tabla.Fastfood).NewRow(), CapaDatos.DsComandas.Comandas_FastfoodRow)
            zDatos.CopiaDataRow(fastNuevo, fastOrigen)
            fastNuevo.Tipo = Cabecera.Tipo
            fastNuevo.Salon_Barra = Cabecera.Salon_Barra
            fastNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            fastNuevo.Terminal = Cabecera.Terminal
            fastNuevo.Linea_Comanda = nuevaLinea.Linea
            ' The column name is passed explicitly so the maximum is taken over this table's Linea
            ' column.
            fastNuevo.Linea = MyBase.Lineas_MaximoValorEntero(Tabla.Fastfood, "Linea") + 1
            Lin(Tabla.Fastfood).Rows.Add(fastNuevo)
         Next

         'TRATAMIENTOS
         For Each tratOrigen As CapaDatos.DsComandas.Comandas_TratamientosRow In ComandaOrigen.Lin(Tabla.Tratamientos).Select("Linea_Comanda = " & LineaComanda.Linea)
            Dim tratNuevo As CapaDatos.DsComandas.Comandas_TratamientosRow = DirectCast(Lin(Tabla.Tratamientos).NewRow(), CapaDatos.DsComandas.Comandas_TratamientosRow)
            zDatos.CopiaDataRow(tratNuevo, tratOrigen)
            tratNuevo.Tipo = Cabecera.Tipo
            tratNuevo.Salon_Barra = Cabecera.Salon_Barra
            tratNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            tratNuevo.Terminal = Cabecera.Terminal
            tratNuevo.Linea_Comanda = nuevaLinea.Linea
            tratNuevo.Linea = MyBase.Lineas_MaximoValorEntero(Tabla.Tratamientos, "Linea") + 1
            Lin(Tabla.Tratamientos).Rows.Add(tratNuevo)
         Next

         'LOTES N SERIE
         For Each loteOrigen As CapaDatos.DsComandas.Comandas_LotesNSerieRow In ComandaOrigen.Lin(Tabla.LotesNSerie).Select("Linea = " & LineaComanda.Linea)
            ' Lots hang from the main line through Linea itself, which becomes the new line
            ' number, and each gets a fresh Sublinea, the column CompararConGuardada matches lots
            ' by.
            Dim loteNuevo As CapaDatos.DsComandas.Comandas_LotesNSerieRow = DirectCast(Lin(Tabla.LotesNSerie).NewRow(), CapaDatos.DsComandas.Comandas_LotesNSerieRow)
            zDatos.CopiaDataRow(loteNuevo, loteOrigen)
            loteNuevo.Tipo = Cabecera.Tipo
            loteNuevo.Salon_Barra = Cabecera.Salon_Barra
            loteNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            loteNuevo.Terminal = Cabecera.Terminal
            loteNuevo.Linea = nuevaLinea.Linea
            ' Sublinea is renumbered across the whole lot table so it stays unique in this order.
            loteNuevo.Sublinea = MyBase.Lineas_MaximoValorEntero(Tabla.LotesNSerie, "Sublinea") + 1
            Lin(Tabla.LotesNSerie).Rows.Add(loteNuevo)
         Next

         'PACKS
         For Each packOrigen As CapaDatos.DsComandas.Comandas_PacksRow In ComandaOrigen.Lin(Tabla.Packs).Select("Linea_Comanda = " & LineaComanda.Linea)
            Dim packNuevo As CapaDatos.DsComandas.Comandas_PacksRow = DirectCast(Lin(Tabla.Packs).NewRow(), CapaDatos.DsComandas.Comandas_PacksRow)
            zDatos.CopiaDataRow(packNuevo, packOrigen)
            packNuevo.Tipo = Cabecera.Tipo
            packNuevo.Salon_Barra = Cabecera.Salon_Barra
            packNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            packNuevo.Terminal = Cabecera.Terminal
            packNuevo.Linea_Comanda = nuevaLinea.Linea
            packNuevo.Linea = MyBase.Lineas_MaximoValorEntero(Tabla.Packs, "Linea") + 1
            Lin(Tabla.Packs).Rows.Add(packNuevo)
         Next

         'SUPLEMENTOS
         For Each supOrigen As CapaDatos.DsComandas.Comandas_SuplementosRow In ComandaOrigen.Lin(Tabla.Suplementos).Select("Linea_Comandas = " & LineaComanda.Linea)
            ' Supplements link to the main line through Linea_Comandas and are renumbered, so
            ' their comments below must be found through the origin supplement's number and
            ' written with the new one.
            Dim supNuevo As CapaDatos.DsComandas.Comandas_SuplementosRow = DirectCast(Lin(Tabla.Suplementos).NewRow(), CapaDatos.DsComandas.Comandas_SuplementosRow)
            zDatos.CopiaDataRow(supNuevo, supOrigen)
            supNuevo.Tipo = Cabecera.Tipo
            supNuevo.Salon_Barra = Cabecera.Salon_Barra
            supNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            supNuevo.Terminal = Cabecera.Terminal
            supNuevo.Linea_Comandas = nuevaLinea.Linea
            ' The new number comes from the supplement table's maximum, so supplements of
            ' different lines never share a number here.
            supNuevo.Linea = MyBase.Lineas_MaximoValorEntero(Tabla.Suplementos) + 1

            ' Supplements follow their line: for lines other than Tipo 1 their prices are
            ' converted with their own origin rate when the VAT mode differs, then they take the
            ' destination line's code and rate.
            If LineaComanda.Tipo <> 1 Then
               If IvaIncluidoOriginal <> Cabecera.IVA_Incluido Then
                  If IvaIncluidoOriginal Then
                     supNuevo.Precio = zDecimales.FPrecio(supNuevo.Precio / (1 + supOrigen.IVA / 100))
                     supNuevo.Precio_Sin_Invita = zDecimales.FPrecio(supNuevo.Precio_Sin_Invita / (1 + supOrigen.IVA / 100))
                     supNuevo.Precio_Teorico_Venta = zDecimales.FPrecio(supNuevo.Precio_Teorico_Venta / (1 + supOrigen.IVA / 100))
                  Else
                     supNuevo.Precio = zDecimales.FPrecio(supNuevo.Precio * ((100 + supOrigen.IVA) / 100))
                     supNuevo.Precio_Sin_Invita = zDecimales.FPrecio(supNuevo.Precio_Sin_Invita * ((100 + supOrigen.IVA) / 100))
                     supNuevo.Precio_Teorico_Venta = zDecimales.FPrecio(supNuevo.Precio_Teorico_Venta * ((100 + supOrigen.IVA) / 100))
                  End If
               End If

               supNuevo.Codigo_IVA = nuevaLinea.Codigo_IVA
               supNuevo.IVA = nuevaLinea.IVA
               ' The supplement total is rebuilt before the row is added, so the SumarSuplementos
               ' call on the line further down adds up converted totals.
               UpdateSupplementTotals(supNuevo)
            End If

            Lin(Tabla.Suplementos).Rows.Add(supNuevo)

            ' Supplement comments are selected by the origin supplement number (supOrigen.Linea)
            ' but written with supNuevo.Linea, because the supplement was renumbered while its
            ' comments still point to the old number.
            For Each comOrigen As CapaDatos.DsComandas.Comandas_ComentariosRow In ComandaOrigen.Lin(Tabla.Comentarios).Select(String.Format("Linea_Comandas = '{0}' AND Tipo_Desglose = '{1}' AND Linea_Desglose = '{2}'", LineaComanda.Linea, 3, supOrigen.Linea))
               Dim comNuevo As CapaDatos.DsComandas.Comandas_ComentariosRow = DirectCast(Lin(Tabla.Comentarios).NewRow(), CapaDatos.DsComandas.Comandas_ComentariosRow)
               zDatos.CopiaDataRow(comNuevo, comOrigen)
               comNuevo.Tipo = Cabecera.Tipo
               comNuevo.Salon_Barra = Cabecera.Salon_Barra
               comNuevo.Numero_Referencia = Cabecera.Numero_Referencia
               comNuevo.Terminal = Cabecera.Terminal
               comNuevo.Linea_Comandas = nuevaLinea.Linea
               comNuevo.Tipo_Desglose = 3
               comNuevo.Linea_Desglose = supNuevo.Linea
               comNuevo.Linea = MyBase.Lineas_MaximoValorEntero(Tabla.Comentarios) + 1
               Lin(Tabla.Comentarios).Rows.Add(comNuevo)
            Next
         Next

         ' Lines of Tipo 1 keep the Suplemento and totals copied from the origin; all other lines
         ' have them rebuilt from the supplements just copied.
         If LineaComanda.Tipo <> 1 Then
            ' The line's Suplemento, Suplemento_Sin_Invita and Puntos_Regalo_Suplemento are
            ' rebuilt from the supplements just copied, and then UpdateLineTotals runs on the line. VB passes
            ' these row properties ByRef by writing the results back into the row after SumarSuplementos
            ' returns.
            Dim supsLinea As CapaDatos.DsComandas.Comandas_SuplementosRow() = DirectCast(Lin(Tabla.Suplementos).Select("Linea_Comandas = " & nuevaLinea.Linea), CapaDatos.DsComandas.Comandas_SuplementosRow())
            SumarSuplementos(supsLinea, nuevaLinea.Suplemento, nuevaLinea.Suplemento_Sin_Invita, nuevaLinea.Puntos_Regalo_Suplemento)
            UpdateLineTotals(nuevaLinea)
         End If
      End If

   End Sub


   ''' <summary>
   ''' Reprices one line and its free supplements through calculador at the given tier. It runs only
   ''' when HayQueRevalorar accepts the line. UpdateLineTotals runs on the line only if the price, the first discount
   ''' percentage or the supplement sum changed.
   ''' </summary>
   Private Sub RecalcularPrecioLinea(linea As CapaDatos.DsComandas.Comandas_LineasRow, nivelPrecio As PriceTier, calculador As ArticlePriceCalculator, tasas As PosTerminalConfig, tarifa As Decimal)

      ' tyc is a structure, so assigning Nothing further down resets all its fields before the
      ' line's values go in.
      Dim tyc As ModTiposTpv.TallaColorCopa
      Dim precio, precioTeorico, precioTeorBase, precioTeorAux, precioSinInvita, precioSinOferta As Decimal
      Dim hayCambios As Boolean
      Dim sumaSuplementos, sumaSupSinInvita As Decimal

      ' A line that is Nothing, or one HayQueRevalorar rejects (manual price, automatic opening
      ' line, Tipo 1), is left untouched, supplements included, and UpdateLineTotals does not run
      ' for it.
      If linea IsNot Nothing AndAlso HayQueRevalorar(linea, nivelPrecio, calculador.Result.RoundedPrice1) Then

         ' calculador is shared by every line of a repricing pass, so each input it reads for the
         ' main line is assigned here before CalculatePrices; ValidTo is the line's own Hora.
         calculador.ValidTo = linea.Hora

         ' The article is looked up in the price list tarifa (profile row), as a plain article and
         ' for a temporary price, and the sale VAT code is derived from the profile and article
         ' rows together.
         calculador.ProfileArticleRow = tasas.getRowArticuloPerfil(linea.PLU, tarifa)
         calculador.ArticleRow = tasas.ObtenerArticulo(linea.PLU)
         calculador.TemporaryPriceRow = tasas.PrecioTemporal(linea.PLU)
         calculador.TaxCode = tasas.CodigoIvaVenta(calculador.ProfileArticleRow, calculador.ArticleRow)

         ' Both the combined article and the second half bring in an auxiliary article; when both
         ' are set the combined one wins, because it is tested first in the If below.
         calculador.IsCombinedPrice = linea.PLU_Aux_Combinado > 0
         calculador.HasAuxiliaryArticle = linea.PLU_Mitad2 > 0

         If calculador.IsCombinedPrice Then
            calculador.AuxProfileArticleRow = tasas.getRowArticuloPerfil(linea.PLU_Aux_Combinado, tarifa)
            calculador.AuxArticleRow = tasas.ObtenerArticulo(linea.PLU_Aux_Combinado)
         ElseIf calculador.HasAuxiliaryArticle Then
            calculador.AuxProfileArticleRow = tasas.getRowArticuloPerfil(linea.PLU_Mitad2, tarifa)
            calculador.AuxArticleRow = tasas.ObtenerArticulo(linea.PLU_Mitad2)
         End If

         ' Proportional sale and the line's proportion number feed the calculator, so lines sold
         ' in proportions are priced per proportion.
         calculador.IsCombinedSale = tasas.SeVendeEnProporciones(calculador.ProfileArticleRow, calculador.ArticleRow)

         calculador.ProportionCount = CInt(linea.Numero_Proporcion)

         ' The size and colour price row is looked up from the article and its three dimension
         ' numbers.
         tyc = Nothing
         tyc.PLU = linea.PLU
         tyc.NumD1 = linea.TyCD1
         tyc.NumD2 = linea.TyCD2
         tyc.NumD3 = linea.TyCD3
         calculador.TycPriceRow = tasas.PreciosTallaColor(tyc)

         ' The calculator's flags are filled from line fields under other names: Precio_Manual
         ' goes to IsHalfPrice, Personal to IsPromotion, Invitacion to IsEatIn, Motivo_Invitacion
         ' to ProfileName, Regalo to IsMixed and Consumicion to IsTakeAway. After the calculation
         ' IsEatIn, IsPromotion and IsMixed are copied back to the line, so the calculator may
         ' change them.
         calculador.IsHalfPrice = linea.Precio_Manual
         If calculador.IsHalfPrice Then
            calculador.BasePrice = linea.Precio
         End If

         calculador.IsPromotion = linea.Personal
         calculador.IsEatIn = linea.Invitacion
         calculador.ProfileName = linea.Motivo_Invitacion

         calculador.IsMixed = linea.Regalo
         calculador.IsOnSite = tasas.HasJalterix

         calculador.IsTakeAway = linea.Consumicion
         calculador.ComboIndex = CInt(linea.Tipo_Precio_Cons)

         ' From here calculador.Result holds the rounded prices, the discount percentages (Price4
         ' and Price5) and the ids used by the fast food branch.
         calculador.CalculatePrices()

         ' Fast food lines (Tipo_Desglose 2) take their five prices from
         ' OrderTotals.PreciosFastfood instead of the calculator result; an invited line gets
         ' price 0 while its theoretical and without-invitation prices are still rounded and
         ' stored.
         If linea.Tipo_Desglose = 2 Then ' Fastfood

            ' OrderTotals is built for this order and line with the ids the calculator found and
            ' the general breakdown price type, and only PreciosFastfood is used from it.
            Dim totales As New OrderTotals(Nothing, Me, linea, tasas, tarifa, calculador.Result.ArticleId, CInt(AppState.GeneralParams.Tipo_Precio_Desglose_Almacen), calculador.Result.ProfileId, calculador.Result.TariffCode, calculador.Result.Flag1, calculador.Result.Price1)

            totales.PreciosFastfood(calculador.Result.ArticleId, calculador.Result.ProfileId, calculador.Result.TariffCode, precio, precioTeorico, precioTeorBase, precioTeorAux, precioSinInvita)

            If Not linea.Invitacion Then
               precio = zDecimales.FPrecio(precio)
            Else
               precio = 0
            End If
            precioTeorico = zDecimales.FPrecio(precioTeorico)
            precioSinInvita = zDecimales.FPrecio(precioSinInvita)
            precioTeorBase = zDecimales.FPrecio(precioTeorBase)
            precioTeorAux = zDecimales.FPrecio(precioTeorAux)

            ' For fast food the price before offers is the same as the final price.
            precioSinOferta = precio

         ElseIf linea.Tipo_Desglose <> 7 OrElse BreakdownRules.TipoDesglosePack(linea.Codigo_Desglose) <> BreakdownRules.BreakdownKind.No_Unitario Then ' PACK

            ' All lines except packs (Tipo_Desglose 7) whose breakdown kind is No_Unitario take
            ' the calculator's prices. For Tipo_Articulo_Oferta_Tda 0 or 1 the new price replaces
            ' the line's; for 2 and above the line keeps its current price and the calculated one
            ' only goes to Precio_Sin_Oferta_Tda. For a No_Unitario pack neither branch runs and
            ' the six prices keep their initial 0, which are then written to the line.
            If linea.Tipo_Articulo_Oferta_Tda < 2 Then  'Oferta PromoUn o PromoVolu
               precio = calculador.Result.RoundedPrice1
               precioSinOferta = precio
            Else
               precio = linea.Precio
               precioSinOferta = calculador.Result.RoundedPrice1
            End If

            ' The theoretical, without-invitation and combined base and auxiliary prices come from
            ' the calculator's other rounded results.
            precioTeorico = calculador.Result.RoundedPrice2
            precioSinInvita = calculador.Result.RoundedPrice3
            precioTeorBase = calculador.Result.RoundedDiscount1
            precioTeorAux = calculador.Result.RoundedDiscount2

         End If

         ' hayCambios compares against the values still on the line, so it must be worked out
         ' before the assignments below overwrite them. Example: a line at 5.00 with no discount
         ' gets 5.50 from the calculator, so hayCambios is True; if it gets 5.00 and Price4 is 0,
         ' it stays False and only a change in the supplement sum further down can set it.
         hayCambios = precio <> linea.Precio OrElse calculador.Result.Price4 <> linea.Dto1_Pct

         linea.Precio = precio
         linea.Precio_Teorico_Venta = precioTeorico

         ' The invitation flag is written back after the prices, as the calculator left it.
         linea.Invitacion = calculador.IsEatIn
         linea.Precio_Sin_Invita = precioSinInvita

         ' Offer-free discount fields are cleared and the offer-free price stored, so the line no
         ' longer carries a discount from a previous offer.
         linea.Precio_Sin_Oferta_Tda = precioSinOferta
         linea.Dto1_Pct_Sin_Oferta_Tda = 0
         linea.Dto1_Importe_Sin_Oferta_Tda = 0
         linea.Dto1_De_Pct_Sin_Oferta_Tda = False

         linea.Precio_Teor_Base_Comb = precioTeorBase
         linea.Precio_Teor_Aux_Comb = precioTeorAux

         linea.Personal = calculador.IsPromotion
         linea.Regalo = calculador.IsMixed

         linea.Tipo_Vip = calculador.LineNumber

         linea.Rebajas = calculador.Result.IsExempt

         ' The first discount percentage is replaced by the calculator's; a fixed-amount discount
         ' on the line is left as an amount unless the flag below switches it to a percentage.
         linea.Dto1_Pct = calculador.Result.Price4

         ' The percentage flag is only switched on here, never off; a line that already had a
         ' percentage discount keeps the flag when the new percentage is 0, so UpdateLineTotals
         ' then computes a zero discount amount.
         If linea.Dto1_Pct <> 0 Then
            linea.Dto1_De_Pct = True
         End If

         ' The without-invitation discount percentage comes from the calculator's fifth value.
         linea.Dto1_Pct_Sin_Invita = calculador.Result.Price5

         ' Menu lines (Tipo_Desglose 1) have their menu breakdown rescaled to the new price
         ' through MenuLineEditor, using the article id the calculator resolved.
         If linea.Tipo_Desglose = 1 Then
            MenuLineEditor.ReescalarDesgloseMenu(Me, linea, calculador.Result.ArticleId)
         End If

         ' This price is set after hayCambios was computed. A change in the treatment price alone
         ' therefore does not trigger UpdateLineTotals at the end.
         If linea.Tipo_Desglose = 5 Then
            linea.Precio = TreatmentCalculator.PrecioTratamiento(Me, linea, calculador.Result.ArticleId)
         End If

         ' Only free supplements (not menu supplements) are repriced. The calculator is reused
         ' with the auxiliary, combined and half-price inputs cleared, while flags such as
         ' IsPromotion, IsEatIn and IsMixed still hold the values left by the main line's
         ' calculation.
         For Each supLinea As CapaDatos.DsComandas.Comandas_SuplementosRow In Lin(Tabla.Suplementos).Select("Linea_Comandas = " & linea.Linea & " AND Suplemento_De_Menu = False")
            calculador.ProfileArticleRow = tasas.getRowArticuloPerfil(supLinea.PLU, tarifa)
            calculador.ArticleRow = tasas.ObtenerArticulo(supLinea.PLU)
            calculador.TemporaryPriceRow = tasas.PrecioTemporal(supLinea.PLU)
            calculador.TaxCode = tasas.CodigoIvaVenta(calculador.ProfileArticleRow, calculador.ArticleRow)

            ' The auxiliary rows are cleared so a supplement is never priced as a combined article
            ' or a second half carried over from its main line.
            calculador.AuxProfileArticleRow = Nothing
            calculador.AuxArticleRow = Nothing
            calculador.IsCombinedPrice = False
            calculador.HasAuxiliaryArticle = False

            ' Proportion settings are taken from the supplement's own article and its own
            ' proportion number.
            calculador.IsCombinedSale = tasas.SeVendeEnProporciones(calculador.ProfileArticleRow, calculador.ArticleRow)
            calculador.ProportionCount = CInt(supLinea.Numero_Proporcion)
            calculador.IsHalfPrice = False

            calculador.CalculatePrices()

            ' The supplement takes the calculator's rounded prices as they are, with no invitation
            ' or offer branch.
            supLinea.Precio = calculador.Result.RoundedPrice1
            supLinea.Precio_Teorico_Venta = calculador.Result.RoundedPrice2
            supLinea.Precio_Sin_Invita = calculador.Result.RoundedPrice3

            ' The supplement's promotion and gift flags copy the main line's, so they stay in step
            ' with it.
            supLinea.Personal = linea.Personal
            supLinea.Regalo = linea.Regalo
            supLinea.Tipo_Vip = calculador.LineNumber

            UpdateSupplementTotals(supLinea)
         Next

         ' The sum covers every supplement of the line, menu supplements included, so menu
         ' supplements count towards Suplemento even though they were not repriced above.
         Dim supsLinea As CapaDatos.DsComandas.Comandas_SuplementosRow() = DirectCast(Lin(Tabla.Suplementos).Select("Linea_Comandas = " & linea.Linea), CapaDatos.DsComandas.Comandas_SuplementosRow())
         SumarSuplementos(supsLinea, sumaSuplementos, sumaSupSinInvita, linea.Puntos_Regalo_Suplemento)

         ' A change in the supplement sum alone is enough to recompute the line, even when its own
         ' price is unchanged.
         If sumaSuplementos <> linea.Suplemento Then
            hayCambios = True
         End If

         ' Both supplement sums are written after the comparison so the old value can still be
         ' read by it.
         linea.Suplemento = sumaSuplementos
         linea.Suplemento_Sin_Invita = sumaSupSinInvita

         ' UpdateLineTotals runs only on a change; otherwise the line's totals keep their previous
         ' values, which is correct only when nothing that feeds them moved.
         If hayCambios Then
            UpdateLineTotals(linea)
         End If

      End If
   End Sub


   ''' <summary>
   ''' Switches every price of the order between VAT-included and VAT-excluded, using each row's own
   ''' rate. It then recomputes with TotalizarComanda_Ajustes and forces Total_Comanda back to its previous value by
   ''' adjusting one line.
   ''' </summary>
   Public Sub CambiarPreciosIvaIncluido(precio_Con_Iva As Boolean)

      ' Order total before the conversion, kept so the rounding difference can be pushed back into
      ' one line at the end.
      Dim sum_Cabe As Decimal

      Dim ivaActual As Decimal
      Dim difTotal As Decimal


      ' Nothing happens when the order is already in the requested mode, so calling this twice
      ' with the same value changes nothing the second time.
      If Cabecera.IVA_Incluido <> precio_Con_Iva Then

         ' The total is taken before any price is touched; it is the figure the order must keep
         ' once the conversion is done.
         sum_Cabe = Cabecera.Total_Comanda

         ' The header flag changes first, so TotalizarComanda_Ajustes later builds the VAT slots
         ' in the new mode.
         Cabecera.IVA_Incluido = precio_Con_Iva

         ' Each main line is handled as a unit: its supplements first, then its menus, fast food,
         ' treatments and packs, then its own prices, discount and totals.
         For Each drow1 As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select

            ' Supplements are converted with their own IVA, which can differ from the line's rate.
            For Each dsuplemento As CapaDatos.DsComandas.Comandas_SuplementosRow In Lin(Tabla.Suplementos).Select("Linea_Comandas = " & drow1.Linea)

               ' ivaActual holds the supplement's rate during this loop and is set to the line's
               ' rate right after it.
               ivaActual = dsuplemento.IVA

               ' The current price, the theoretical price and the without-invitation price are all
               ' converted with the same rate and direction, so their relations are kept.
               dsuplemento.Precio = zRutinas.IvaCambiarIncluidoAnyadido(dsuplemento.Precio, ivaActual, precio_Con_Iva)
               dsuplemento.Precio_Teorico_Venta = zRutinas.IvaCambiarIncluidoAnyadido(dsuplemento.Precio_Teorico_Venta, ivaActual, precio_Con_Iva)
               dsuplemento.Precio_Sin_Invita = zRutinas.IvaCambiarIncluidoAnyadido(dsuplemento.Precio_Sin_Invita, ivaActual, precio_Con_Iva)

               ' Supplement totals are rebuilt before they are summed into the line.
               UpdateSupplementTotals(dsuplemento)

            Next

            ' The line's supplements are read again after conversion so the sum below uses the
            ' converted totals.
            Dim supsLinea As CapaDatos.DsComandas.Comandas_SuplementosRow() = DirectCast(Lin(Tabla.Suplementos).Select("Linea_Comandas = " & drow1.Linea), CapaDatos.DsComandas.Comandas_SuplementosRow())
            ' Supplements were converted above, so this sum is made from converted prices before
            ' UpdateLineTotals runs on the line. The three row properties are written back after SumarSuplementos returns,
            ' because VB copies ByRef properties back.
            SumarSuplementos(supsLinea, drow1.Suplemento, drow1.Suplemento_Sin_Invita, drow1.Puntos_Regalo_Suplemento)

            ' From here ivaActual is the main line's rate, used for its menus, fast food,
            ' treatments, packs and its own prices.
            ivaActual = drow1.IVA

            For Each drowMenu As CapaDatos.DsComandas.Comandas_MenusRow In Lin(Tabla.Menus).Select("Linea_Comanda = " & drow1.Linea)

               ' Menu supplements and breakdown prices are converted with the main line's rate,
               ' not a rate of their own.
               drowMenu.Suplemento = zRutinas.IvaCambiarIncluidoAnyadido(drowMenu.Suplemento, ivaActual, precio_Con_Iva)
               drowMenu.Precio_Para_Desglose = zRutinas.IvaCambiarIncluidoAnyadido(drowMenu.Precio_Para_Desglose, ivaActual, precio_Con_Iva)

            Next


            ' Fast food parts only carry a breakdown price, so that is the only value converted.
            For Each drowFast As CapaDatos.DsComandas.Comandas_FastfoodRow In Lin(Tabla.Fastfood).Select("Linea_Comanda = " & drow1.Linea)

               drowFast.Precio_Para_Desglose = zRutinas.IvaCambiarIncluidoAnyadido(drowFast.Precio_Para_Desglose, ivaActual, precio_Con_Iva)

            Next


            For Each drowTratamiento As CapaDatos.DsComandas.Comandas_TratamientosRow In Lin(Tabla.Tratamientos).Select("Linea_Comanda = " & drow1.Linea)

               drowTratamiento.Precio = zRutinas.IvaCambiarIncluidoAnyadido(drowTratamiento.Precio, ivaActual, precio_Con_Iva)
               ' A treatment's total is set to its converted price, without multiplying by units.
               drowTratamiento.Total_Linea = drowTratamiento.Precio

            Next


            ' Pack prices and breakdown prices are converted with the main line's rate.
            For Each drowPack As CapaDatos.DsComandas.Comandas_PacksRow In Lin(Tabla.Packs).Select("Linea_Comanda = " & drow1.Linea)

               drowPack.Precio = zRutinas.IvaCambiarIncluidoAnyadido(drowPack.Precio, ivaActual, precio_Con_Iva)
               drowPack.Precio_Para_Desglose = zRutinas.IvaCambiarIncluidoAnyadido(drowPack.Precio_Para_Desglose, ivaActual, precio_Con_Iva)

            Next


            'Precio de la línea
            drow1.Precio = zRutinas.IvaCambiarIncluidoAnyadido(drow1.Precio, ivaActual, precio_Con_Iva)
            ' All six price fields of the line are converted the same way, keeping the line's
            ' theoretical, without-invitation, offer-free and combined prices in the new mode too.
            drow1.Precio_Teorico_Venta = zRutinas.IvaCambiarIncluidoAnyadido(drow1.Precio_Teorico_Venta, ivaActual, precio_Con_Iva)
            drow1.Precio_Sin_Invita = zRutinas.IvaCambiarIncluidoAnyadido(drow1.Precio_Sin_Invita, ivaActual, precio_Con_Iva)
            drow1.Precio_Sin_Oferta_Tda = zRutinas.IvaCambiarIncluidoAnyadido(drow1.Precio_Sin_Oferta_Tda, ivaActual, precio_Con_Iva)
            drow1.Precio_Teor_Base_Comb = zRutinas.IvaCambiarIncluidoAnyadido(drow1.Precio_Teor_Base_Comb, ivaActual, precio_Con_Iva)
            drow1.Precio_Teor_Aux_Comb = zRutinas.IvaCambiarIncluidoAnyadido(drow1.Precio_Teor_Aux_Comb, ivaActual, precio_Con_Iva)

            'Descuento de la línea
            If Not drow1.Dto1_De_Pct Then
               ' Only a fixed-amount discount is converted; a percentage discount needs no
               ' conversion because UpdateLineTotals rebuilds its amount from the converted price.
               drow1.Dto1_Importe = zRutinas.IvaCambiarIncluidoAnyadido(drow1.Dto1_Importe, ivaActual, precio_Con_Iva)
            End If

            ' UpdateLineTotals runs after the price and discount are converted, so it works on converted
            ' values.
            UpdateLineTotals(drow1)

            ' The without-invitation discount fields are overwritten with the line's current
            ' discount once it is in the new mode.
            drow1.Dto1_Pct_Sin_Invita = drow1.Dto1_Pct
            drow1.Dto1_Importe_Sin_Invita = drow1.Dto1_Importe

            ' The offer-free discount fields are overwritten the same way, so after a mode change
            ' they equal the current discount.
            drow1.Dto1_Pct_Sin_Oferta_Tda = drow1.Dto1_Pct
            drow1.Dto1_Importe_Sin_Oferta_Tda = drow1.Dto1_Importe

         Next

         ' Header surcharge and discount are converted only when they are fixed amounts;
         ' percentages are applied again by TotalizarComanda_Ajustes. The rate used is whatever
         ' ivaActual holds after the line loop, that is the rate of the last line processed, or 0
         ' with no lines.
         If Not Cabecera.Recargo_De_Pct Then
            Cabecera.Recargo_Total = zRutinas.IvaCambiarIncluidoAnyadido(Cabecera.Recargo_Total, ivaActual, precio_Con_Iva)
         End If

         ' Same rule as the surcharge for the header discount.
         If Not Cabecera.Dto_De_Pct Then
            Cabecera.Dto_Total = zRutinas.IvaCambiarIncluidoAnyadido(Cabecera.Dto_Total, ivaActual, precio_Con_Iva)
         End If

         ' Totals are rebuilt in the new mode; rounding of each line usually leaves Total_Comanda
         ' a few cents away from the figure kept at the start.
         TotalizarComanda_Ajustes()


         ' Example: the order totalled 12.10 and after conversion and rounding comes to 12.09, so
         ' difTotal is 0.01 and must be absorbed by one line.
         difTotal = sum_Cabe - Cabecera.Total_Comanda

         'Repartir la diferencia entre las líneas

         If difTotal <> 0 Then

            ' str is the filter choosing which line takes the difference; lines with a single unit
            ' (positive or negative) are preferred, first without discount or supplement, then
            ' without discount, then without supplement. If none of the six filters matches, str
            ' stays empty and the loop below takes the highest-numbered line of any kind.
            Dim str As String = ""

            ' el orden, para mí es irrelevante.

            If Lin(Tabla.Lineas).Select("Unidades = 1 AND Dto1_Importe = 0 AND Suplemento = 0").Length > 0 Then

               str = "Unidades = 1 AND Dto1_Importe = 0 AND Suplemento = 0"

            ElseIf Lin(Tabla.Lineas).Select("Unidades = -1 AND Dto1_Importe = 0 AND Suplemento = 0").Length > 0 Then

               str = "Unidades = -1 AND Dto1_Importe = 0 AND Suplemento = 0"

            ElseIf Lin(Tabla.Lineas).Select("Unidades = 1 AND Dto1_Importe = 0").Length > 0 Then

               str = "Unidades = 1 AND Dto1_Importe = 0"

            ElseIf Lin(Tabla.Lineas).Select("Unidades = -1 AND Dto1_Importe = 0").Length > 0 Then

               str = "Unidades = -1 AND Dto1_Importe = 0"

            ElseIf Lin(Tabla.Lineas).Select("Unidades = 1 AND Suplemento = 0").Length > 0 Then

               str = "Unidades = 1 AND Suplemento = 0"

            ElseIf Lin(Tabla.Lineas).Select("Unidades = -1 AND Suplemento = 0").Length > 0 Then

               str = "Unidades = -1 AND Suplemento = 0"

            End If

            ' Only the first row in descending Linea order is adjusted, because the loop ends with
            ' Exit For after one pass.
            For Each drow1 As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select(str, "Linea DESC")

               ' The difference is divided by the units so that units × price moves by exactly
               ' difTotal. Example: difTotal 0.01 on a line with Unidades -1 adds -0.01 to the
               ' price, and -1 × (p − 0.01) raises the line total by 0.01.
               difTotal = difTotal / drow1.Unidades

               ' The same per-unit amount is added to the price and the theoretical price.
               drow1.Precio += difTotal
               drow1.Precio_Teorico_Venta += difTotal

               ' Without-invitation and offer-free prices are set equal to the adjusted price
               ' rather than adjusted separately.
               drow1.Precio_Sin_Invita = drow1.Precio
               drow1.Precio_Sin_Oferta_Tda = drow1.Precio

               drow1.Precio_Teor_Base_Comb += difTotal
               ' The combined base price takes the adjustment and the auxiliary part is recomputed
               ' as the rest, so base and auxiliary still add up to the line price.
               drow1.Precio_Teor_Aux_Comb = drow1.Precio - drow1.Precio_Teor_Base_Comb

               ' The adjusted line's totals are rebuilt before the order is totalled again.
               UpdateLineTotals(drow1)
               Exit For

            Next

            ' The final totalling makes Total_Comanda match the kept figure, provided the adjusted
            ' line's rounding does not add a new difference.
            TotalizarComanda_Ajustes()
         End If

      End If

   End Sub


   ''' <summary>
   ''' Merges the order identified by numeroReferencia and terminal into this one, saves this order
   ''' and deletes the other. It returns False with mensaje set, and changes nothing, when the other
   ''' order has no data, fails Comprobaciones.EsCabeceraAbierta, differs in Personal, or when either order has Regalo.
   ''' </summary>
   Public Function FusionarComanda(numeroReferencia As Decimal, terminal As Decimal, entrada As OrderEntry, ByRef mensaje As String) As Boolean
      ' Merges the other order's line tables into this one, renumbering links so they do not
      ' clash, then saves this order and deletes the other. Checks run in this order: the other
      ' order must exist, be open, match Personal, and neither may have Regalo; the first failure
      ' sets mensaje from the translation table and returns False before anything is copied.
      Dim referencia As Decimal = numeroReferencia

      ' The other order is built with all nine tables so every kind of child row can be read and
      ' copied; Using disposes it when the method ends, on every exit path.
      Using otra As New Order2(True, True, True, True, True, True, True, True, True)
         ' The key is read in the order Tipo, Salon_Barra, Numero_Referencia, Terminal, with Tipo
         ' and Salon_Barra fixed at "0" and the caller's reference and terminal.
         otra.Leer(New Object() {"0", "0", referencia, terminal})

         ' No data means there is no stored order with that key.
         If Not otra.HayDatos Then
            mensaje = Traducs.Traducs.Traduc(6602)
            Return False
         End If

         ' Comprobaciones returns the object itself, so this checks the other order's own header
         ' for Estado 0.
         If Not otra.Comprobaciones.EsCabeceraAbierta(otra.Cabecera) Then
            mensaje = Traducs.Traducs.Traduc(6603)
            Return False
         End If

         ' Orders whose Personal flags differ are not merged; the message chosen depends on which
         ' side has the flag.
         If otra.Cabecera.Personal <> Cabecera.Personal Then
            If otra.Cabecera.Personal Then
               mensaje = Traducs.Traducs.Traduc(6604)
            Else
               mensaje = Traducs.Traducs.Traduc(6605)
            End If
            Return False
         End If

         ' A Regalo flag on either header blocks the merge; the message depends on which order has
         ' it.
         If otra.Cabecera.Regalo OrElse Cabecera.Regalo Then
            If otra.Cabecera.Regalo Then
               mensaje = Traducs.Traducs.Traduc(6606)
            Else
               mensaje = Traducs.Traducs.Traduc(6607)
            End If
            Return False
         End If

         Dim desplazamiento As Decimal = MyBase.Lineas_MaximoValorEntero(Tabla.Lineas)

         ' Every table is copied in full with the other order's rows stamped with this order's
         ' key; only line numbers and links to main lines are shifted.
         For Each lineaOrigen As CapaDatos.DsComandas.Comandas_LineasRow In otra.Lin(Tabla.Lineas).Select
            Dim lineaNueva As CapaDatos.DsComandas.Comandas_LineasRow = DirectCast(Lin(Tabla.Lineas).NewRow(), CapaDatos.DsComandas.Comandas_LineasRow)
            zDatos.CopiaDataRow(lineaNueva, lineaOrigen)
            lineaNueva.Tipo = Cabecera.Tipo
            lineaNueva.Salon_Barra = Cabecera.Salon_Barra
            lineaNueva.Numero_Referencia = Cabecera.Numero_Referencia
            lineaNueva.Terminal = Cabecera.Terminal
            ' Main lines get the shift on their own number, which all the links below are shifted
            ' to match.
            lineaNueva.Linea += desplazamiento
            Lin(Tabla.Lineas).Rows.Add(lineaNueva)
         Next

         For Each comOrigen As CapaDatos.DsComandas.Comandas_ComentariosRow In otra.Lin(Tabla.Comentarios).Select
            Dim comNuevo As CapaDatos.DsComandas.Comandas_ComentariosRow = DirectCast(Lin(Tabla.Comentarios).NewRow(), CapaDatos.DsComandas.Comandas_ComentariosRow)
            zDatos.CopiaDataRow(comNuevo, comOrigen)
            comNuevo.Tipo = Cabecera.Tipo
            comNuevo.Salon_Barra = Cabecera.Salon_Barra
            comNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            comNuevo.Terminal = Cabecera.Terminal
            ' Comments keep their own Linea and Linea_Desglose; only the link to the main line is
            ' shifted.
            comNuevo.Linea_Comandas += desplazamiento
            Lin(Tabla.Comentarios).Rows.Add(comNuevo)
         Next

         For Each menuOrigen As CapaDatos.DsComandas.Comandas_MenusRow In otra.Lin(Tabla.Menus).Select
            Dim menuNuevo As CapaDatos.DsComandas.Comandas_MenusRow = DirectCast(Lin(Tabla.Menus).NewRow(), CapaDatos.DsComandas.Comandas_MenusRow)
            zDatos.CopiaDataRow(menuNuevo, menuOrigen)
            menuNuevo.Tipo = Cabecera.Tipo
            menuNuevo.Salon_Barra = Cabecera.Salon_Barra
            menuNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            menuNuevo.Terminal = Cabecera.Terminal
            ' Menus keep their own Linea, which is read together with the shifted Linea_Comanda.
            menuNuevo.Linea_Comanda += desplazamiento
            Lin(Tabla.Menus).Rows.Add(menuNuevo)
         Next

         For Each supOrigen As CapaDatos.DsComandas.Comandas_SuplementosRow In otra.Lin(Tabla.Suplementos).Select
            Dim supNuevo As CapaDatos.DsComandas.Comandas_SuplementosRow = DirectCast(Lin(Tabla.Suplementos).NewRow(), CapaDatos.DsComandas.Comandas_SuplementosRow)
            zDatos.CopiaDataRow(supNuevo, supOrigen)
            supNuevo.Tipo = Cabecera.Tipo
            supNuevo.Salon_Barra = Cabecera.Salon_Barra
            supNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            supNuevo.Terminal = Cabecera.Terminal
            ' Supplements keep their own Linea numbers and only the link to the main line is
            ' shifted.
            supNuevo.Linea_Comandas += desplazamiento
            Lin(Tabla.Suplementos).Rows.Add(supNuevo)
         Next

         For Each fastOrigen As CapaDatos.DsComandas.Comandas_FastfoodRow In otra.Lin(Tabla.Fastfood).Select
            Dim fastNuevo As CapaDatos.DsComandas.Comandas_FastfoodRow = DirectCast(Lin(Tabla.Fastfood).NewRow(), CapaDatos.DsComandas.Comandas_FastfoodRow)
            zDatos.CopiaDataRow(fastNuevo, fastOrigen)
            fastNuevo.Tipo = Cabecera.Tipo
            fastNuevo.Salon_Barra = Cabecera.Salon_Barra
            fastNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            fastNuevo.Terminal = Cabecera.Terminal
            fastNuevo.Linea_Comanda += desplazamiento
            Lin(Tabla.Fastfood).Rows.Add(fastNuevo)
         Next

         For Each tratOrigen As CapaDatos.DsComandas.Comandas_TratamientosRow In otra.Lin(Tabla.Tratamientos).Select
            Dim tratNuevo As CapaDatos.DsComandas.Comandas_TratamientosRow = DirectCast(Lin(Tabla.Tratamientos).NewRow(), CapaDatos.DsComandas.Comandas_TratamientosRow)
            zDatos.CopiaDataRow(tratNuevo, tratOrigen)
            tratNuevo.Tipo = Cabecera.Tipo
            tratNuevo.Salon_Barra = Cabecera.Salon_Barra
            tratNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            tratNuevo.Terminal = Cabecera.Terminal
            tratNuevo.Linea_Comanda += desplazamiento
            Lin(Tabla.Tratamientos).Rows.Add(tratNuevo)
         Next

         For Each loteOrigen As CapaDatos.DsComandas.Comandas_LotesNSerieRow In otra.Lin(Tabla.LotesNSerie).Select
            Dim loteNuevo As CapaDatos.DsComandas.Comandas_LotesNSerieRow = DirectCast(Lin(Tabla.LotesNSerie).NewRow(), CapaDatos.DsComandas.Comandas_LotesNSerieRow)
            zDatos.CopiaDataRow(loteNuevo, loteOrigen)
            loteNuevo.Tipo = Cabecera.Tipo
            loteNuevo.Salon_Barra = Cabecera.Salon_Barra
            loteNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            loteNuevo.Terminal = Cabecera.Terminal
            ' Lots are linked through Linea, so that is the field shifted; Sublinea is kept.
            loteNuevo.Linea += desplazamiento
            Lin(Tabla.LotesNSerie).Rows.Add(loteNuevo)
         Next

         For Each packOrigen As CapaDatos.DsComandas.Comandas_PacksRow In otra.Lin(Tabla.Packs).Select
            Dim packNuevo As CapaDatos.DsComandas.Comandas_PacksRow = DirectCast(Lin(Tabla.Packs).NewRow(), CapaDatos.DsComandas.Comandas_PacksRow)
            zDatos.CopiaDataRow(packNuevo, packOrigen)
            packNuevo.Tipo = Cabecera.Tipo
            packNuevo.Salon_Barra = Cabecera.Salon_Barra
            packNuevo.Numero_Referencia = Cabecera.Numero_Referencia
            packNuevo.Terminal = Cabecera.Terminal
            packNuevo.Linea_Comanda += desplazamiento
            Lin(Tabla.Packs).Rows.Add(packNuevo)
         Next

         ' This order is saved before the other is deleted, so if saving raises an exception the
         ' delete is never reached and the other order stays stored.
         MyBase.Grabar(False, True, True, True)
         ' The other order is deleted through its own object once its rows live in this one.
         otra.Borrar(False, True, True)

         ' Lineas_MaximoValorEntero is called for each of the nine table slots and its results are
         ' not used.
         For tabla As Integer = 1 To 9
            MyBase.Lineas_MaximoValorEntero(tabla)
         Next
      End Using

      ' Reached only after the save and delete, once all checks passed.
      Return True
   End Function


   ''' <summary>
   ''' Builds a display breakdown (DsDesgloseComanda) of the order: one header row, then per main
   ''' line a row with price, supplement, discount and total as text, followed by rows for its
   ''' comments, free supplements and their comments, menus and their comments, fast food parts and
   ''' packs with their supplements. Amounts are formatted with zDecimales, and invited lines show
   ''' translation text 3925 in place of amounts.
   ''' </summary>
   Public Function CrearDesglose() As CapaDatos.DsDesgloseComanda
      Dim desglose As New CapaDatos.DsDesgloseComanda()

      ' VB names are case-insensitive, so this local hides the Cabecera field inside the method;
      ' the order's header is reached through Me.Cabecera.
      Dim cabecera As CapaDatos.DsDesgloseComanda.CabeceraRow = desglose.Cabecera.NewCabeceraRow()
      cabecera.Tipo = Me.Cabecera.Tipo
      cabecera.Salon_Barra = Me.Cabecera.Salon_Barra
      cabecera.Numero_Referencia = Me.Cabecera.Numero_Referencia
      cabecera.Recargo = Me.Cabecera.Recargo_Total
      cabecera.Descuento = Me.Cabecera.Dto_Total
      cabecera.Propina = Me.Cabecera.Propina
      cabecera.Total = Me.Cabecera.Total_Con_Propina
      desglose.Cabecera.AddCabeceraRow(cabecera)

      ' Each main line row is added only after all its child rows, and its Menu, Fastfood, Pack
      ' and Normal flags are filled at the end of the pass.
      For Each linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select
         Dim lineaDesglose As CapaDatos.DsDesgloseComanda.LineasRow = desglose.Lineas.NewLineasRow()
         lineaDesglose.Linea = linea.Linea
         lineaDesglose.Unidades = linea.Unidades
         lineaDesglose.Descripcion = linea.Descripcion

         Dim textoOferta As String

         ' An invited line shows the same text in all four amount columns instead of numbers.
         If linea.Invitacion Then
            lineaDesglose.Precio = Traducs.Traducs.Traduc(3925)
            lineaDesglose.Suplemento = Traducs.Traducs.Traduc(3925)
            lineaDesglose.Descuento = Traducs.Traducs.Traduc(3925)
            lineaDesglose.Total = Traducs.Traducs.Traduc(3925)
         ElseIf linea.Tipo_Oferta_Tda_Aplicada = 2 AndAlso linea.Tipo_Articulo_Oferta_Tda = 2 AndAlso linea.Descrip_Oferta_Tda.Trim() <> "" Then
            ' A line whose applied offer and article offer type are both 2 and that has an offer
            ' description shows that description in all four columns.
            textoOferta = linea.Descrip_Oferta_Tda.Trim()
            lineaDesglose.Precio = textoOferta
            lineaDesglose.Suplemento = textoOferta
            lineaDesglose.Descuento = textoOferta
            lineaDesglose.Total = textoOferta
         Else
            ' Price uses the price format and the other three use the total format.
            lineaDesglose.Precio = zDecimales.bDecPrecio(linea.Precio)
            lineaDesglose.Suplemento = zDecimales.bDecPrecioParaTotal(linea.Suplemento)
            lineaDesglose.Descuento = zDecimales.bDecPrecioParaTotal(linea.Dto1_Importe)
            lineaDesglose.Total = zDecimales.bDecPrecioParaTotal(linea.Total_Linea)
         End If

         'Comentarios de la línea
         For Each comentario As CapaDatos.DsComandas.Comandas_ComentariosRow In Lin(Tabla.Comentarios).Select("Linea_Comandas = " & linea.Linea & " AND Tipo_Desglose = " & 0)
            ' Comments of the line itself are those with Tipo_Desglose 0, whatever their
            ' Linea_Desglose.
            Dim comDesglose As CapaDatos.DsDesgloseComanda.Comentarios_LineasRow = desglose.Comentarios_Lineas.NewComentarios_LineasRow()
            comDesglose.Linea_Comandas = comentario.Linea_Comandas
            comDesglose.Linea = comentario.Linea
            comDesglose.Unidades = comentario.Unidades
            comDesglose.Descripcion = comentario.Descripcion
            desglose.Comentarios_Lineas.AddComentarios_LineasRow(comDesglose)
         Next

         'Suplementos
         For Each suplemento As CapaDatos.DsComandas.Comandas_SuplementosRow In Lin(Tabla.Suplementos).Select("Linea_Comandas = " & linea.Linea & " AND Suplemento_De_Menu = False AND Tipo_Desglose = " & 0)
            ' Only free supplements of the line itself (not menu supplements, Tipo_Desglose 0) are
            ' listed here; pack supplements (Tipo_Desglose 7) are listed under their pack.
            Dim supDesglose As CapaDatos.DsDesgloseComanda.SuplementosRow = desglose.Suplementos.NewSuplementosRow()
            supDesglose.Linea_Comandas = suplemento.Linea_Comandas
            supDesglose.Linea = suplemento.Linea
            supDesglose.Unidades = suplemento.Unidades
            supDesglose.Descripcion = suplemento.Descripcion

            ' A supplement uses its own invitation flag, while menus and packs follow the main
            ' line's.
            If Not suplemento.Invitacion Then
               supDesglose.Precio = zDecimales.bDecPrecio(suplemento.Precio)
               supDesglose.Total = zDecimales.bDecPrecioParaTotal(suplemento.Total_Linea)
            Else
               supDesglose.Precio = Traducs.Traducs.Traduc(3925)
               supDesglose.Total = Traducs.Traducs.Traduc(3925)
            End If

            desglose.Suplementos.AddSuplementosRow(supDesglose)

            ' Supplement comments are found by Tipo_Desglose 3 and the supplement number in
            ' Linea_Desglose.
            For Each comentario As CapaDatos.DsComandas.Comandas_ComentariosRow In Lin(Tabla.Comentarios).Select("Linea_Comandas = " & linea.Linea & " AND Tipo_Desglose = " & 3 & " AND Linea_Desglose = " & suplemento.Linea)
               Dim comSup As CapaDatos.DsDesgloseComanda.Comentarios_SuplementosRow = desglose.Comentarios_Suplementos.NewComentarios_SuplementosRow()
               comSup.Linea_Comandas = comentario.Linea_Comandas
               comSup.Linea_Suplementos = comentario.Linea_Desglose
               comSup.Linea = comentario.Linea
               comSup.Unidades = comentario.Unidades
               comSup.Descripcion = comentario.Descripcion
               desglose.Comentarios_Suplementos.AddComentarios_SuplementosRow(comSup)
            Next
         Next

         'Menús
         For Each menu As CapaDatos.DsComandas.Comandas_MenusRow In Lin(Tabla.Menus).Select("Linea_Comanda = " & linea.Linea)
            ' Menu rows are listed for every menu of the line, each followed by its own comments
            ' (Tipo_Desglose 1).
            Dim menuDesglose As CapaDatos.DsDesgloseComanda.MenusRow = desglose.Menus.NewMenusRow()
            menuDesglose.Linea_Comandas = menu.Linea_Comanda
            menuDesglose.Linea = menu.Linea
            menuDesglose.Unidades = menu.Unidades
            menuDesglose.Descripcion = menu.Descripcion

            ' A menu with no supplement shows an empty supplement column rather than 0.
            If menu.Suplemento = 0 Then
               menuDesglose.Suplemento = ""
            ElseIf Not linea.Invitacion Then
               menuDesglose.Suplemento = zDecimales.bDecPrecio(menu.Suplemento)
            Else
               menuDesglose.Suplemento = Traducs.Traducs.Traduc(3925)
            End If

            desglose.Menus.AddMenusRow(menuDesglose)

            For Each comentario As CapaDatos.DsComandas.Comandas_ComentariosRow In Lin(Tabla.Comentarios).Select("Linea_Comandas = " & linea.Linea & " AND Tipo_Desglose = " & 1 & " AND Linea_Desglose = " & menu.Linea)
               Dim comMenu As CapaDatos.DsDesgloseComanda.Comentarios_MenusRow = desglose.Comentarios_Menus.NewComentarios_MenusRow()
               comMenu.Linea_Comandas = comentario.Linea_Comandas
               comMenu.Linea_Menus = comentario.Linea_Desglose
               comMenu.Linea = comentario.Linea
               comMenu.Unidades = comentario.Unidades
               comMenu.Descripcion = comentario.Descripcion
               desglose.Comentarios_Menus.AddComentarios_MenusRow(comMenu)
            Next
         Next

         'Fastfood
         If linea.Codigo_Desglose_Mitad2 = 0 Then
            ' With no second half (Codigo_Desglose_Mitad2 = 0) parts are listed as stored;
            ' otherwise the list is rebuilt as headings and parts numbered by contador from 1: an
            ' optional common-base heading with its fixed parts, the first half's heading
            ' (Descripcion_Base) with its parts, then the second half's heading
            ' (Descripcion_Auxiliar) with its parts.
            For Each fast As CapaDatos.DsComandas.Comandas_FastfoodRow In Lin(Tabla.Fastfood).Select("Linea_Comanda = " & linea.Linea)
               Dim fastDesglose As CapaDatos.DsDesgloseComanda.FastfoodRow = desglose.Fastfood.NewFastfoodRow()
               fastDesglose.Linea_Comandas = fast.Linea_Comanda
               fastDesglose.Linea = fast.Linea
               ' A part with zero units shows translation text 3926 instead of a number.
               If fast.Unidades <> 0 Then
                  fastDesglose.Unidades = zDecimales.bDec(fast.Unidades, 0)
               Else
                  fastDesglose.Unidades = Traducs.Traducs.Traduc(3926)
               End If
               fastDesglose.Descripcion = fast.Descripcion
               desglose.Fastfood.AddFastfoodRow(fastDesglose)
            Next
         Else
            ' contador numbers the rebuilt rows in display order, independent of the stored part
            ' numbers.
            Dim contador As Integer = 0
            Dim filaFast As CapaDatos.DsDesgloseComanda.FastfoodRow
            ' Mitad_Base_Comun names the half whose fixed parts are shown once under a common
            ' heading. Example: with value 1, a fixed part and an extra on half 1 and an extra on
            ' half 2, the rows are 1 common heading, 2 fixed part, 3 base heading, 4 half-1 extra,
            ' 5 auxiliary heading, 6 half-2 extra.
            Dim mitadBase As Decimal = linea.Mitad_Base_Comun
            Dim filtroFijo As String

            If mitadBase <> 0 Then
               contador += 1
               filaFast = desglose.Fastfood.NewFastfoodRow()
               filaFast.Linea_Comandas = linea.Linea
               filaFast.Linea = contador
               filaFast.Unidades = ""
               filaFast.Descripcion = Traducs.Traducs.Traduc(6610)
               desglose.Fastfood.AddFastfoodRow(filaFast)

               ' Es_Fijo is compared with the text 'True' in the filter, and the parts are sorted
               ' by their stored Linea.
               For Each fijo As CapaDatos.DsComandas.Comandas_FastfoodRow In Lin(Tabla.Fastfood).Select("Linea_Comanda = " & linea.Linea & " AND Es_Fijo = 'True' AND Mitad = " & mitadBase, "Linea")
                  contador += 1
                  filaFast = desglose.Fastfood.NewFastfoodRow()
                  filaFast.Linea_Comandas = fijo.Linea_Comanda
                  filaFast.Linea = contador
                  If fijo.Unidades <> 0 Then
                     filaFast.Unidades = zDecimales.bDec(fijo.Unidades, 0)
                  Else
                     filaFast.Unidades = Traducs.Traducs.Traduc(3926)
                  End If
                  filaFast.Descripcion = fijo.Descripcion
                  desglose.Fastfood.AddFastfoodRow(filaFast)
               Next
            End If

            ' The first half's heading always appears, even when that half has no parts.
            contador += 1
            filaFast = desglose.Fastfood.NewFastfoodRow()
            filaFast.Linea_Comandas = linea.Linea
            filaFast.Linea = contador
            filaFast.Unidades = ""
            filaFast.Descripcion = linea.Descripcion_Base
            desglose.Fastfood.AddFastfoodRow(filaFast)

            ' With a common base, fixed parts are already listed under it, so the half lists below
            ' take only non-fixed parts; without one, every part of each half is listed.
            filtroFijo = ""
            If mitadBase <> 0 Then
               filtroFijo = " AND Es_Fijo = 'False'"
            End If

            ' Parts of half 1, sorted by stored number.
            For Each mitad1 As CapaDatos.DsComandas.Comandas_FastfoodRow In Lin(Tabla.Fastfood).Select("Linea_Comanda = " & linea.Linea & filtroFijo & " AND Mitad = 1", "Linea")
               contador += 1
               filaFast = desglose.Fastfood.NewFastfoodRow()
               filaFast.Linea_Comandas = mitad1.Linea_Comanda
               filaFast.Linea = contador
               If mitad1.Unidades <> 0 Then
                  filaFast.Unidades = zDecimales.bDec(mitad1.Unidades, 0)
               Else
                  filaFast.Unidades = Traducs.Traducs.Traduc(3926)
               End If
               filaFast.Descripcion = mitad1.Descripcion
               desglose.Fastfood.AddFastfoodRow(filaFast)
            Next

            ' The second half's heading always appears, even without parts.
            contador += 1
            filaFast = desglose.Fastfood.NewFastfoodRow()
            filaFast.Linea_Comandas = linea.Linea
            filaFast.Linea = contador
            filaFast.Unidades = ""
            filaFast.Descripcion = linea.Descripcion_Auxiliar
            desglose.Fastfood.AddFastfoodRow(filaFast)

            ' Parts of half 2, sorted by stored number.
            For Each mitad2 As CapaDatos.DsComandas.Comandas_FastfoodRow In Lin(Tabla.Fastfood).Select("Linea_Comanda = " & linea.Linea & filtroFijo & " AND Mitad = 2", "Linea")
               contador += 1
               filaFast = desglose.Fastfood.NewFastfoodRow()
               filaFast.Linea_Comandas = mitad2.Linea_Comanda
               filaFast.Linea = contador
               If mitad2.Unidades <> 0 Then
                  filaFast.Unidades = zDecimales.bDec(mitad2.Unidades, 0)
               Else
                  filaFast.Unidades = Traducs.Traducs.Traduc(3926)
               End If
               filaFast.Descripcion = mitad2.Descripcion
               desglose.Fastfood.AddFastfoodRow(filaFast)
            Next
         End If

         'Packs
         For Each pack As CapaDatos.DsComandas.Comandas_PacksRow In Lin(Tabla.Packs).Select(String.Format("Linea_Comanda = {0}", linea.Linea), "Grupo ASC, Linea ASC")
            ' Packs are listed by group and then by line number.
            Dim packDesglose As CapaDatos.DsDesgloseComanda.PacksRow = desglose.Packs.NewPacksRow()
            packDesglose.Linea_Comandas = pack.Linea_Comanda
            packDesglose.Linea = pack.Linea
            packDesglose.Unidades = pack.Unidades
            packDesglose.Descripcion = pack.Descripcion

            ' Pack amounts follow the main line's invitation flag.
            If Not linea.Invitacion Then
               packDesglose.Precio = zDecimales.bDecPrecio(pack.Precio)
               packDesglose.Total = zDecimales.bDecPrecioParaTotal(pack.Total_Linea)
            Else
               packDesglose.Precio = Traducs.Traducs.Traduc(3925)
               packDesglose.Total = Traducs.Traducs.Traduc(3925)
            End If

            desglose.Packs.AddPacksRow(packDesglose)

            ' Pack supplements are those with Tipo_Desglose 7 whose Linea_Desglose is the pack's
            ' number.
            For Each supPack As CapaDatos.DsComandas.Comandas_SuplementosRow In Lin(Tabla.Suplementos).Select("Linea_Comandas = " & linea.Linea & " AND Tipo_Desglose = " & 7 & " AND Linea_Desglose = " & pack.Linea)
               Dim supPackDesglose As CapaDatos.DsDesgloseComanda.Suplementos_PacksRow = desglose.Suplementos_Packs.NewSuplementos_PacksRow()
               supPackDesglose.Linea_Comandas = supPack.Linea_Comandas
               supPackDesglose.Linea_Packs = supPack.Linea_Desglose
               supPackDesglose.Linea = supPack.Linea
               supPackDesglose.Unidades = supPack.Unidades
               supPackDesglose.Descripcion = supPack.Descripcion
               supPackDesglose.Precio = zDecimales.bDecPrecio(supPack.Precio)
               supPackDesglose.Total = zDecimales.bDecPrecioParaTotal(supPack.Total_Linea)
               desglose.Suplementos_Packs.AddSuplementos_PacksRow(supPackDesglose)
            Next
         Next

         ' The kind flags are read from Tipo_Desglose only when the line has a breakdown code;
         ' otherwise all three are False.
         If linea.Codigo_Desglose > 0 Then
            lineaDesglose.Menu = linea.Tipo_Desglose = 1
            lineaDesglose.Fastfood = linea.Tipo_Desglose = 2
            lineaDesglose.Pack = linea.Tipo_Desglose = 7
         Else
            lineaDesglose.Menu = False
            lineaDesglose.Fastfood = False
            lineaDesglose.Pack = False
         End If

         ' A line is Normal when it is none of menu, fast food or pack, so treatment and lot lines
         ' also count as Normal.
         lineaDesglose.Normal = Not lineaDesglose.Menu AndAlso Not lineaDesglose.Fastfood AndAlso Not lineaDesglose.Pack

         ' The main line row goes in after all its children.
         desglose.Lineas.AddLineasRow(lineaDesglose)
      Next

      Return desglose
   End Function


   ''' <summary>
   ''' Builds a new return order from a sales document: the header copies the customer and the
   ''' document's figures with every amount negated, keeps VAT codes and rates as they are, and
   ''' stores surcharge and discount as fixed amounts. Lines come from AñadirLineasDevolucion; when
   ''' the document's Tipo is 4 its lines point to delivery notes through Serie_Albaran and
   ''' Num_Albaran, and each distinct note is read once and its lines added instead. The order is
   ''' returned unsaved.
   ''' </summary>
   Private Function CrearComandaDevolucion(documento As DocumentoVenta, terminal As Integer, fecha As DateTime, turno As Integer, tasas As PosTerminalConfig, tarifa As Decimal) As Order2
      ' Built with all nine tables, because the line builder writes into every kind of child
      ' table.
      Dim comanda As New Order2(True, True, True, True, True, True, True, True, True)
      ' NuevaComanda starts a blank header with zero key; the key fields are set just below.
      comanda.NuevaComanda()

      comanda.Cabecera.Tipo = 3
      comanda.Cabecera.Salon_Barra = 0
      comanda.Cabecera.Numero_Referencia = 0
      comanda.Cabecera.Terminal = terminal
      comanda.Cabecera.Fecha = fecha
      comanda.Cabecera.Turno = turno

      Dim ahora As DateTime = DateTime.Now
      ' Opening time combines the date passed in with the current clock time.
      comanda.Cabecera.Hora_Apertura = New DateTime(fecha.Year, fecha.Month, fecha.Day, ahora.Hour, ahora.Minute, ahora.Second)

      comanda.Cabecera.Empleado_Apertura = 0
      comanda.Cabecera.Empleado_Ultimo = 0
      comanda.Cabecera.Repartidor = 0
      comanda.Cabecera.Comensales = 0

      ' Customer and delivery data are copied unchanged from the document header.
      comanda.Cabecera.Codigo_Cliente = documento.Cabecera.Codigo_Cliente
      comanda.Cabecera.Codigo_Cliente_SD = 0
      comanda.Cabecera.Codigo_Cliente_Pago = documento.Cabecera.Codigo_Cliente_Pago
      comanda.Cabecera.Nombre_Cliente = documento.Cabecera.Nombre_Cliente
      comanda.Cabecera.Nombre_Fiscal_Largo = documento.Cabecera.Nombre_Fiscal_Largo
      comanda.Cabecera.Codigo_Cliente_Jalterix = documento.Cabecera.Codigo_Cliente_Jalterix
      comanda.Cabecera.SubCliente = documento.Cabecera.SubCliente
      comanda.Cabecera.Nombre_SubCliente = documento.Cabecera.Nombre_SubCliente
      comanda.Cabecera.Codigo_Zona = documento.Cabecera.Codigo_Zona
      comanda.Cabecera.Codigo_Calle_Entrega = documento.Cabecera.Codigo_Calle_Cliente
      comanda.Cabecera.Direccion_Entrega = documento.Cabecera.Direccion_Cliente
      comanda.Cabecera.Numero_Puerta_Entrega = documento.Cabecera.Numero_Puerta_Cliente
      comanda.Cabecera.CP_Cliente = documento.Cabecera.CP_Cliente
      comanda.Cabecera.Poblacion_Cliente = documento.Cabecera.Poblacion_Cliente
      comanda.Cabecera.Tel_Fijo_Cliente = documento.Cabecera.Tel_Fijo_Envio
      comanda.Cabecera.Tel_Movil_Cliente = documento.Cabecera.Tel_Movil_Envio
      comanda.Cabecera.TipoDocumento_Cliente = documento.Cabecera.TipoDocumento_Cliente
      comanda.Cabecera.PaisResidencia_Cliente = documento.Cabecera.PaisResidencia_Cliente
      comanda.Cabecera.CIF_Cliente = documento.Cabecera.CIF_Cliente
      comanda.Cabecera.Email_Cliente = documento.Cabecera.Email_Cliente
      comanda.Cabecera.Provincia_Cliente = documento.Cabecera.Provincia_Cliente
      comanda.Cabecera.Pais_Cliente = documento.Cabecera.Pais_Cliente

      comanda.Cabecera.Mesa = 0
      comanda.Cabecera.Referencia_Tickets_Aparcados = 0
      comanda.Cabecera.Numero_Ticket_Aparcado = 0
      comanda.Cabecera.Taburete = 0
      comanda.Cabecera.Comentario_Ticket_Aparcado = ""

      ' Amounts are negated, percentages included. Example: a document total of 25.00 becomes
      ' -25.00, and a 10 % discount is stored as Dto_Pct -10.
      comanda.Cabecera.Total_Lineas = -1 * documento.Cabecera.Total_Lineas
      comanda.Cabecera.Recargo_Pct = -1 * documento.Cabecera.Recargo_Pct
      comanda.Cabecera.Recargo_Base = -1 * documento.Cabecera.Recargo_Base
      comanda.Cabecera.Recargo_Total = -1 * documento.Cabecera.Recargo_Importe
      ' Surcharge and discount are stored as fixed amounts, so CambiarPreciosIvaIncluido would convert them.
      comanda.Cabecera.Recargo_De_Pct = False
      comanda.Cabecera.Dto_Pct = -1 * documento.Cabecera.Dto_Pct
      comanda.Cabecera.Dto_Base = -1 * documento.Cabecera.Dto_Base
      comanda.Cabecera.Dto_Total = -1 * documento.Cabecera.Dto_Importe
      comanda.Cabecera.Dto_De_Pct = False

      comanda.Cabecera.Base1 = -1 * documento.Cabecera.Base1
      comanda.Cabecera.Base2 = -1 * documento.Cabecera.Base2
      comanda.Cabecera.Base3 = -1 * documento.Cabecera.Base3
      comanda.Cabecera.Base4 = -1 * documento.Cabecera.Base4
      comanda.Cabecera.Base5 = -1 * documento.Cabecera.Base5

      ' VAT codes and rates are copied unchanged; only the amounts are negated.
      comanda.Cabecera.Codigo_IVA1 = documento.Cabecera.Codigo_IVA1
      comanda.Cabecera.Codigo_IVA2 = documento.Cabecera.Codigo_IVA2
      comanda.Cabecera.Codigo_IVA3 = documento.Cabecera.Codigo_IVA3
      comanda.Cabecera.Codigo_IVA4 = documento.Cabecera.Codigo_IVA4
      comanda.Cabecera.Codigo_IVA5 = documento.Cabecera.Codigo_IVA5

      comanda.Cabecera.IVA1 = documento.Cabecera.IVA1
      comanda.Cabecera.IVA2 = documento.Cabecera.IVA2
      comanda.Cabecera.IVA3 = documento.Cabecera.IVA3
      comanda.Cabecera.IVA4 = documento.Cabecera.IVA4
      comanda.Cabecera.IVA5 = documento.Cabecera.IVA5

      ' Per-rate VAT amounts are negated to match the negated bases.
      comanda.Cabecera.Importe_IVA1 = -1 * documento.Cabecera.Importe_IVA1
      comanda.Cabecera.Importe_IVA2 = -1 * documento.Cabecera.Importe_IVA2
      comanda.Cabecera.Importe_IVA3 = -1 * documento.Cabecera.Importe_IVA3
      comanda.Cabecera.Importe_IVA4 = -1 * documento.Cabecera.Importe_IVA4
      comanda.Cabecera.Importe_IVA5 = -1 * documento.Cabecera.Importe_IVA5

      ' Totals come from the document and are not recomputed here, so they match it exactly until
      ' TotalizarComanda_Ajustes is run.
      comanda.Cabecera.Total_Comanda = -1 * documento.Cabecera.Total_Documento
      comanda.Cabecera.Propina = -1 * documento.Cabecera.Propina
      comanda.Cabecera.Total_Con_Propina = -1 * documento.Cabecera.Total_Con_Propina
      ' The VAT mode follows the document, so the copied prices keep their meaning.
      comanda.Cabecera.IVA_Incluido = documento.Cabecera.IVA_Incluido

      comanda.Cabecera.Num_Comanda_Cocina = 0
      comanda.Cabecera.Puntos_Obtenidos = 0
      comanda.Cabecera.Puntos_Regalo = 0
      comanda.Cabecera.Total_Bultos = -1 * documento.Cabecera.Numero_Articulos
      comanda.Cabecera.Tipo_Slip = 0
      comanda.Cabecera.Numero_Slip = 0
      comanda.Cabecera.Numero_Saltos_Slip = 0
      comanda.Cabecera.Comprobante_Emitido = False
      comanda.Cabecera.Personal = documento.Cabecera.Personal
      comanda.Cabecera.Regalo = documento.Cabecera.Regalo
      comanda.Cabecera.Tipo_Vip = 0
      comanda.Cabecera.Nota_Cabecera1 = ""
      comanda.Cabecera.Nota_Cabecera2 = ""
      comanda.Cabecera.Nota_Cabecera3 = ""
      comanda.Cabecera.Labware = False
      comanda.Cabecera.Inet_Ticket = 0
      comanda.Cabecera.Inet_Clave = ""
      comanda.Cabecera.Inet_Minutos = 0
      comanda.Cabecera.Inet_Usuario = ""
      comanda.Cabecera.ImporteACobrarEnPuntos_SDO = 0
      comanda.Cabecera.SuTurno = documento.Cabecera.SuTurno
      comanda.Cabecera.Jalsavelnda = False
      comanda.Cabecera.Weblink = 0
      comanda.Cabecera.Num_Impresiones = 0
      comanda.Cabecera.QueHacerConDescuento = 0
      comanda.Cabecera.Tipo_Precio_Comanda = 0
      ' A new cancellations reference is drawn each time a return order is built.
      comanda.Cabecera.NumeroReferenciaAnulaciones = SettingsHeaderValidator.SiguienteReferenciaAnulaciones()
      comanda.Cabecera.Tipo_Comanda_Weblink = 0
      comanda.Cabecera.IdWeblink = documento.Cabecera.IdWeblink
      comanda.Cabecera.IdMarketplace = documento.Cabecera.IdMarketplace
      comanda.Cabecera.Market = documento.Cabecera.Market
      comanda.Cabecera.MarketName = documento.Cabecera.MarketName
      comanda.Cabecera.HoraPreparacion = zSQL.FechaMinima
      comanda.Cabecera.HoraEjecucion = zSQL.FechaMinima
      comanda.Cabecera.Estado = 1
      comanda.Cabecera.CodigoInformativo = documento.Cabecera.CodigoInformativo
      comanda.Cabecera.ComandaFacturada_Weblink = False

      ' Any Tipo other than 4 has its own lines added directly.
      If documento.Cabecera.Tipo <> 4 Then
         AñadirLineasDevolucion(documento, comanda, tasas, tarifa)
      Else
         ' albaranes is used only to skip notes already added; ContainsValue looks at the keys
         ' built from series and number, and the integer key just counts notes. Example: lines
         ' pointing to notes A1, A1 and B2 read A1 once and B2 once.
         Dim albaranes As New Dictionary(Of Integer, String)
         Dim claveAlbaran As String
         Dim indice As Integer = 0
         ' One DocumentoVenta object is reused for every note, each Leer loading a different one.
         Dim albaran As New DocumentoVenta(True, True, True, True, True, True, True, True)

         For Each lineaDoc As CapaDatos.DsDocumentos.Documentos_LineasRow In documento.Lin(1).Select
            ' The key joins series and number as text.
            claveAlbaran = lineaDoc.Serie_Albaran & lineaDoc.Num_Albaran.ToString()
            If Not albaranes.ContainsValue(claveAlbaran) Then
               albaranes.Add(indice, claveAlbaran)
               indice += 1

               albaran.Leer(New Object() {lineaDoc.Serie_Albaran, lineaDoc.Num_Albaran})
               ' A note that cannot be read adds nothing and is not reported.
               If albaran.HayDatos Then
                  AñadirLineasDevolucion(albaran, comanda, tasas, tarifa)
               End If
            End If
         Next
      End If

      ' The order returned is neither saved nor totalled again.
      Return comanda
   End Function


   ''' <summary>
   ''' Adds one return line per document line to comanda, negating units and amounts, keeping unit
   ''' prices, rates and percentages, and adding the line's menus, fast food, supplements,
   ''' treatments, lots and packs. Tipo_Desglose ends as the kind of the last sub-table that had
   ''' rows, in the order menus 1, fast food 2, treatments 5, lots 6, packs 7; supplements do not
   ''' set it. Lines are marked Rectificada and timed on the order's date at the current clock time.
   ''' </summary>
   Private Sub AñadirLineasDevolucion(documento As DocumentoVenta, comanda As Order2, tasas As PosTerminalConfig, tarifa As Decimal)
      Dim lineaNueva As CapaDatos.DsComandas.Comandas_LineasRow
      Dim fastNuevo As CapaDatos.DsComandas.Comandas_FastfoodRow
      Dim supNuevo As CapaDatos.DsComandas.Comandas_SuplementosRow
      Dim tratNuevo As CapaDatos.DsComandas.Comandas_TratamientosRow
      Dim loteNuevo As CapaDatos.DsComandas.Comandas_LotesNSerieRow
      Dim packNuevo As CapaDatos.DsComandas.Comandas_PacksRow
      Dim tyc As ModTiposTpv.TallaColorCopa
      Dim ahora As DateTime
      Dim sumaPMC, sumaUPC As Decimal

      ' Slot 1 of documento.Lin holds the document lines; slots 2 to 7 hold menus, fast food,
      ' supplements, treatments, lots and packs, read below by the line number.
      For Each lineaDoc As CapaDatos.DsDocumentos.Documentos_LineasRow In documento.Lin(1).Select
         ' The supplement cost sums restart for each document line, since they are subtracted from
         ' that line's cost at the end.
         sumaPMC = 0
         sumaUPC = 0

         lineaNueva = DirectCast(comanda.Lin(Tabla.Lineas).NewRow(), CapaDatos.DsComandas.Comandas_LineasRow)

         lineaNueva.Tipo = comanda.Cabecera.Tipo
         lineaNueva.Salon_Barra = comanda.Cabecera.Salon_Barra
         lineaNueva.Numero_Referencia = comanda.Cabecera.Numero_Referencia
         lineaNueva.Terminal = comanda.Cabecera.Terminal
         ' Each new line takes the next number after the order's current maximum; the previous
         ' line was added at the end of its pass.
         lineaNueva.Linea = comanda.Lineas_MaximoValorEntero(Tabla.Lineas) + 1

         lineaNueva.PLU = lineaDoc.PLU
         lineaNueva.Descripcion = lineaDoc.Descripcion
         ' Example: a document line of 2 units at 3.50 totalling 7.00 becomes -2 units at 3.50
         ' totalling -7.00.
         lineaNueva.Unidades = -1 * lineaDoc.Unidades
         lineaNueva.Precio = lineaDoc.Precio
         lineaNueva.Total_Sin_Dto_Linea = -1 * lineaDoc.Total_Sin_Dto_Linea
         lineaNueva.Suplemento = lineaDoc.Suplemento
         lineaNueva.Dto1_Pct = lineaDoc.Dto1_Pct
         ' The discount counts as a percentage only when the document has a positive percentage.
         lineaNueva.Dto1_De_Pct = lineaNueva.Dto1_Pct > 0
         lineaNueva.Dto2_Pct = lineaDoc.Dto2_Pct
         lineaNueva.Dto1_Importe = -1 * lineaDoc.Dto1_Importe
         lineaNueva.Dto2_Importe = -1 * lineaDoc.Dto2_Importe
         lineaNueva.Total_Linea = -1 * lineaDoc.Total_Linea
         lineaNueva.Departamento = lineaDoc.Departamento
         lineaNueva.Departamento_Principal = lineaDoc.Departamento_Principal
         lineaNueva.Descripcion_Modificada = False

         lineaNueva.Descripcion_Ticket = lineaDoc.Descripcion
         lineaNueva.Descripcion_Display = lineaDoc.Descripcion
         lineaNueva.Descripcion_Cocina = lineaDoc.Descripcion

         ' Code, rate and employee are copied unchanged.
         lineaNueva.Codigo_IVA = lineaDoc.Codigo_Iva
         lineaNueva.IVA = lineaDoc.IVA
         lineaNueva.Empleado = lineaDoc.Empleado

         ' The clock time is read again for each line.
         ahora = DateTime.Now
         lineaNueva.Hora = New DateTime(comanda.Cabecera.Fecha.Year, comanda.Cabecera.Fecha.Month, comanda.Cabecera.Fecha.Day, ahora.Hour, ahora.Minute, ahora.Second)

         lineaNueva.Invitacion = lineaDoc.Invitacion
         lineaNueva.Motivo_Invitacion = lineaDoc.Motivo_Invitacion

         lineaNueva.Linea_Apertura_Auto = False
         lineaNueva.Linea_Pax_Auto = lineaDoc.Linea_Pax_Auto

         lineaNueva.Personal = lineaDoc.Personal
         lineaNueva.Regalo = lineaDoc.Regalo
         lineaNueva.Hora_Feliz = lineaDoc.Hora_Feliz
         lineaNueva.Precio_Manual = lineaDoc.Precio_Manual
         lineaNueva.Dto1_Manual = False
         lineaNueva.Dos_Por_Uno = lineaDoc.Dos_Por_Uno

         ' Return lines print nothing on the ticket when their value is zero, and their price
         ' cannot be changed.
         lineaNueva.No_Imprimir_Ticket_Si_Valor_Cero = True
         lineaNueva.Confir_Peso_Importe = False

         lineaNueva.Precio_Modificable = False
         lineaNueva.No_Avisar_Si_Precio_O_Unid_Cero = True

         ' The without-invitation fields take the document's price and discount.
         lineaNueva.Precio_Teorico_Venta = lineaDoc.Precio_Teorico_Venta
         lineaNueva.Precio_Sin_Invita = lineaDoc.Precio
         lineaNueva.Suplemento_Sin_Invita = lineaDoc.Suplemento
         lineaNueva.Dto1_Pct_Sin_Invita = lineaDoc.Dto1_Pct
         lineaNueva.Dto1_Importe_Sin_Invita = lineaDoc.Dto1_Importe

         lineaNueva.PLU_Aux_Combinado = lineaDoc.PLU_Aux_Combinado
         lineaNueva.Descripcion_Base = lineaDoc.Descripcion_Base
         lineaNueva.Descripcion_Auxiliar = lineaDoc.Descripcion_Auxiliar

         lineaNueva.Departamento_Aux_Combinado = lineaDoc.Departamento_Aux_Combinado
         lineaNueva.Departamento_Principal_Aux_Combinado = lineaDoc.Departamento_Principal_Aux_Combinado

         lineaNueva.Precio_Teor_Base_Comb = lineaDoc.Precio_Base_Combinado
         lineaNueva.Precio_Teor_Aux_Comb = lineaDoc.Precio_Aux_Combinado

         lineaNueva.PMC_Base_Combinado = lineaDoc.PMC_Base_Combinado
         lineaNueva.UPC_Base_Combinado = lineaDoc.UPC_Base_Combinado
         lineaNueva.PMC_Aux_Combinado = lineaDoc.PMC_Aux_Combinado
         lineaNueva.UPC_Aux_Combinado = lineaDoc.UPC_Aux_Combinado

         ' Proportion data are copied with the proportion units negated.
         lineaNueva.Numero_Proporcion = lineaDoc.Num_Proporcion
         lineaNueva.Es_Proporcion = False
         lineaNueva.Uds_Proporcion = -1 * lineaDoc.Uds_Proporcion
         lineaNueva.PLU_Descontar_Proporcion = lineaDoc.PLU_Descontar_Proporcion

         lineaNueva.Tipo_Venta1 = lineaDoc.Tipo_Venta1
         lineaNueva.Tipo_Venta2 = lineaDoc.Tipo_Venta2
         lineaNueva.Tipo_Venta3 = lineaDoc.Tipo_Venta3
         lineaNueva.Tipo_Agrupacion_General = lineaDoc.Tipo_Agrupacion_General

         lineaNueva.Imp_Aux = ""
         lineaNueva.Nivel_Impresion = lineaDoc.Nivel_Impresion
         ' Kitchen-printed units start at 0, so none of the lines counts as printed.
         lineaNueva.Uds_Impre_Cocina = 0
         lineaNueva.Codigo_Desglose = 0
         lineaNueva.Codigo_Desglose_Mitad2 = 0
         lineaNueva.PLU_Mitad2 = 0
         lineaNueva.Mitad_Base_Comun = lineaDoc.Mitad_Base_Comun

         ' Starts as a plain line; the sub-table loops below change it when they find rows.
         lineaNueva.Tipo_Desglose = 0

         lineaNueva.Puntos_PLU = lineaDoc.Puntos_PLU
         lineaNueva.Puntos_Por_x_Importe = lineaDoc.Puntos_Por_x_Importe
         lineaNueva.Puntos_Regalar_x_Puntos = lineaDoc.Puntos_Regalar_x_Puntos
         lineaNueva.Total_Puntos_Linea = -1 * lineaDoc.Total_Puntos_Linea
         lineaNueva.Puntos_Regalo = lineaDoc.Puntos_Regalo
         lineaNueva.Puntos_Regalo_Suplemento = -1 * lineaDoc.Puntos_Regalo_Suplemento
         lineaNueva.Total_Puntos_Regalo = -1 * lineaDoc.Total_Puntos_Regalo

         lineaNueva.Listada_Slip = False
         lineaNueva.Comprobante_Emitido = False
         lineaNueva.Creada_Handy = False
         lineaNueva.VieneDeLaDivision = False
         lineaNueva.VieneDeLaSeparacion = False
         ' Return lines are marked Rectificada, while AñadirLineasDesdeDocumento marks its lines
         ' False.
         lineaNueva.Rectificada = True
         lineaNueva.Tipo_Vip = lineaDoc.Tipo_Vip

         lineaNueva.Linea_Oferta = 0
         lineaNueva.Tipo_Oferta_Tda = 0
         lineaNueva.Tipo_Oferta_Tda_Aplicada = 0
         lineaNueva.Tipo_Articulo_Oferta_Tda = 0
         lineaNueva.Descrip_Oferta_Tda = ""
         lineaNueva.TextoOfertaEnDescripcion = ""
         lineaNueva.Precio_Sin_Oferta_Tda = 0
         lineaNueva.Dto1_Pct_Sin_Oferta_Tda = 0
         lineaNueva.Dto1_Importe_Sin_Oferta_Tda = 0
         lineaNueva.Dto1_De_Pct_Sin_Oferta_Tda = False
         lineaNueva.PLU_Oferta = 0

         lineaNueva.Encargo = 0

         lineaNueva.Articulo_De_Peso = lineaDoc.Articulo_De_Peso
         lineaNueva.Tara = lineaDoc.Tara
         lineaNueva.Tara_Predefinida = lineaDoc.Tara_Predefinida
         lineaNueva.Entrada = lineaDoc.Entrada
         lineaNueva.RelacionesPublicas = lineaDoc.RelacionesPublicas

         lineaNueva.Consumicion = lineaDoc.Consumicion
         lineaNueva.Tipo_Precio_Cons = -1
         lineaNueva.Numero_Consumicion = lineaDoc.Numero_Consumicion
         lineaNueva.Codigo_Guardarropa = 0
         lineaNueva.Numero_Percha = 0

         lineaNueva.Tipo_Bono = 0
         lineaNueva.Numero_Bono = 0
         lineaNueva.Numero_Elemento_Bono = 0
         lineaNueva.Tipo_Recarga = 0
         lineaNueva.Recarga_HistTerm = 0
         lineaNueva.Recarga_HistNum = 0

         lineaNueva.LinMenuSupSeparadosAuto = False

         ' Dimension numbers are copied, and the names and descriptions are blanked before being
         ' filled from the terminal configuration.
         lineaNueva.TyC = lineaDoc.TyC
         lineaNueva.TyCD1 = lineaDoc.TyCD1
         lineaNueva.TyCD2 = lineaDoc.TyCD2
         lineaNueva.TyCD3 = lineaDoc.TyCD3
         lineaNueva.TyCNombre_D1 = ""
         lineaNueva.TyCDescripcion_D1 = ""
         lineaNueva.TyCNombre_D2 = ""
         lineaNueva.TyCDescripcion_D2 = ""
         lineaNueva.TyCNombre_D3 = ""
         lineaNueva.TyCDescripcion_D3 = ""

         ' Names and descriptions are filled only for lines with size and colour.
         If lineaNueva.TyC Then
            tyc = Nothing
            tyc.PLU = lineaNueva.PLU
            tyc.NumD1 = lineaNueva.TyCD1
            tyc.NumD2 = lineaNueva.TyCD2
            tyc.NumD3 = lineaNueva.TyCD3
            tasas.RellenarDescripcionesTallaColor(tyc)

            lineaNueva.TyCD1 = tyc.NumD1
            lineaNueva.TyCNombre_D1 = tyc.NombreD1
            lineaNueva.TyCDescripcion_D1 = tyc.DescripcionD1

            lineaNueva.TyCD2 = tyc.NumD2
            lineaNueva.TyCNombre_D2 = tyc.NombreD2
            lineaNueva.TyCDescripcion_D2 = tyc.DescripcionD2

            lineaNueva.TyCD3 = tyc.NumD3
            lineaNueva.TyCNombre_D3 = tyc.NombreD3
            lineaNueva.TyCDescripcion_D3 = tyc.DescripcionD3
         End If

         lineaNueva.Rebajas = lineaDoc.Rebajas
         lineaNueva.Temporada = lineaDoc.Temporada
         lineaNueva.Temporada_Activa = lineaDoc.Temporada_Activa

         lineaNueva.Balanza_Fichero = lineaDoc.Balanza_Fichero
         lineaNueva.Num_Transaccion_Balanza = lineaDoc.Num_Transaccion_Balanza

         ' Copied lines get empty GUIDs, not the document's identifiers.
         lineaNueva.GUID_Item = zGUID.VALOR_NULO
         lineaNueva.GUID_Descuento = zGUID.VALOR_NULO

         lineaNueva.Terminal_Destino_Separacion = lineaDoc.Terminal
         lineaNueva.Linea_Aparcada = False

         lineaNueva.Vending = lineaDoc.Vending
         lineaNueva.Jalsavelnda = lineaDoc.Jalsavelnda
         lineaNueva.Peso_Aproximado = lineaDoc.Peso_Aproximado

         lineaNueva.Weblink = False
         ' Every return line goes to sub-table 1.
         lineaNueva.Submesa = 1

         lineaNueva.EmpleadoQueEfectuaLaInvitacion = lineaDoc.EmpleadoQueEfectuaLaInvitacion
         lineaNueva.LoyaltyId = ""

         lineaNueva.Producto_Servicio = lineaDoc.Producto_Servicio
         lineaNueva.RegimenIvaForzado = lineaDoc.RegimenIvaForzado

         'MENÚS
         For Each menuDoc As CapaDatos.DsDocumentos.Documentos_MenusRow In documento.Lin(2).Select(String.Format("Linea_Documentos = {0}", lineaDoc.Linea))
            ' Each menu row gets the next menu number in the order.
            Dim lineaMenu As Decimal = comanda.Lineas_MaximoValorEntero(Tabla.Menus) + 1
            Dim pmc, upc As Decimal
            Dim articulo As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow = tasas.ObtenerArticulo(menuDoc.PLU)

            ' An article missing from the terminal configuration gives the menu row zero costs.
            If articulo IsNot Nothing Then
               pmc = articulo.PMC
               upc = articulo.UPC
            Else
               pmc = 0
               upc = 0
            End If

            ' The row is added through the typed AddComandas_MenusRow with values in the table's
            ' column order; the seventh value is 0 here and 1 in AñadirLineasDesdeDocumento. The
            ' price value comes from PrecioArticulo for the terminal and the price list tarifa.
            DirectCast(comanda.Lin(Tabla.Menus), CapaDatos.DsComandas.Comandas_MenusDataTable).AddComandas_MenusRow(lineaNueva.Tipo, lineaNueva.Salon_Barra, lineaNueva.Numero_Referencia, lineaNueva.Terminal, lineaNueva.Linea, lineaMenu, 0, menuDoc.PLU, menuDoc.Descripcion, menuDoc.Unidades, menuDoc.Suplemento, pmc, upc, "", 0, 0, tasas.PrecioArticulo(tasas.TerminalCode, menuDoc.PLU, tarifa), zGUID.VALOR_NULO, False, False, menuDoc.Descripcion)

            ' Any menu row makes this a menu line with mandatory menu.
            lineaNueva.Tipo_Desglose = 1
            lineaNueva.Obligatoriedad_Menu = True
         Next

         'FASTFOOD
         For Each fastDoc As CapaDatos.DsDocumentos.Documentos_FastfoodRow In documento.Lin(3).Select("Linea_Documentos = " & lineaDoc.Linea)
            ' Fast food parts are numbered across the whole table.
            fastNuevo = DirectCast(comanda.Lin(Tabla.Fastfood).NewRow(), CapaDatos.DsComandas.Comandas_FastfoodRow)
            fastNuevo.Tipo = lineaNueva.Tipo
            fastNuevo.Salon_Barra = lineaNueva.Salon_Barra
            fastNuevo.Numero_Referencia = lineaNueva.Numero_Referencia
            fastNuevo.Terminal = lineaNueva.Terminal
            fastNuevo.Linea_Comanda = lineaNueva.Linea
            fastNuevo.Linea = comanda.Lineas_MaximoValorEntero(Tabla.Fastfood, "Linea") + 1
            fastNuevo.Mitad = fastDoc.Mitad
            fastNuevo.PLU = fastDoc.PLU
            fastNuevo.Descripcion = fastDoc.Descripcion
            fastNuevo.Unidades = -1 * fastDoc.Unidades
            fastNuevo.Es_fijo = fastDoc.Es_Fijo
            fastNuevo.Uds_Impre_Cocina = 0
            ' The breakdown price comes from the terminal's price list, not from the document.
            fastNuevo.Precio_Para_Desglose = tasas.PrecioArticulo(tasas.TerminalCode, fastNuevo.PLU, tarifa)
            fastNuevo.GUID_Item = zGUID.VALOR_NULO
            fastNuevo.Comprobante_Emitido = False
            fastNuevo.Linea_Aparcada = False
            comanda.Lin(Tabla.Fastfood).Rows.Add(fastNuevo)

            ' A line with fast food parts is a fast food line.
            lineaNueva.Tipo_Desglose = 2
            ' The auxiliary article moves from PLU_Aux_Combinado to PLU_Mitad2, so
            ' RecalcularPrecioLinea later treats it as a second half rather than a combined price.
            lineaNueva.PLU_Mitad2 = lineaNueva.PLU_Aux_Combinado
            lineaNueva.PLU_Aux_Combinado = 0
         Next

         'SUPLEMENTOS
         For Each supDoc As CapaDatos.DsDocumentos.Documentos_SuplementosRow In documento.Lin(4).Select("Linea_Documentos = " & lineaDoc.Linea)
            ' Each supplement row gets the main line's key, VAT code and rate, print settings and
            ' the next supplement number.
            supNuevo = DirectCast(comanda.Lin(Tabla.Suplementos).NewRow(), CapaDatos.DsComandas.Comandas_SuplementosRow)
            supNuevo.Tipo = lineaNueva.Tipo
            supNuevo.Salon_Barra = lineaNueva.Salon_Barra
            supNuevo.Numero_Referencia = lineaNueva.Numero_Referencia
            supNuevo.Terminal = lineaNueva.Terminal
            supNuevo.Linea_Comandas = lineaNueva.Linea
            supNuevo.Tipo_Desglose = 0
            ' Supplements are renumbered across the whole supplement table.
            supNuevo.Linea = comanda.Lineas_MaximoValorEntero(Tabla.Suplementos) + 1
            supNuevo.PLU = supDoc.PLU
            supNuevo.Descripcion = supDoc.Descripcion
            supNuevo.Unidades = -1 * supDoc.Unidades
            supNuevo.Precio = supDoc.Precio
            supNuevo.Total_Linea = -1 * supDoc.Total_Linea
            supNuevo.Departamento = supDoc.Departamento
            supNuevo.Departamento_Principal = supDoc.Departamento_Principal
            supNuevo.Descripcion_Modificada = False
            supNuevo.Descripcion_Ticket = supDoc.Descripcion
            supNuevo.Descripcion_Display = supDoc.Descripcion
            supNuevo.Descripcion_Cocina = supDoc.Descripcion
            ' Supplements take the main line's VAT code and rate, not values of their own.
            supNuevo.Codigo_IVA = lineaNueva.Codigo_IVA
            supNuevo.IVA = lineaNueva.IVA
            supNuevo.Invitacion = supDoc.Invitacion
            supNuevo.Personal = supDoc.Personal
            supNuevo.Regalo = supDoc.Regalo
            supNuevo.Precio_Teorico_Venta = supDoc.Precio_Teorico_Venta
            supNuevo.Precio_Sin_Invita = supDoc.Precio
            supNuevo.PMC = supDoc.PMC
            ' Supplement costs are summed so they can be taken out of the line's own cost at the
            ' end.
            sumaPMC += supDoc.PMC
            supNuevo.UPC = supDoc.UPC
            sumaUPC += supDoc.UPC
            supNuevo.Numero_Proporcion = supDoc.Num_Proporcion
            supNuevo.Uds_Proporcion = -1 * supDoc.Uds_Proporcion
            supNuevo.Es_Proporcion = False
            supNuevo.PLU_Descontar_Proporcion = supDoc.PLU_Descontar_Proporcion
            supNuevo.Imp_Aux = lineaNueva.Imp_Aux
            supNuevo.Nivel_Impresion = lineaNueva.Nivel_Impresion
            supNuevo.Uds_Impre_Cocina = 0
            supNuevo.Suplemento_De_Menu = supDoc.Suplemento_De_Menu
            supNuevo.Linea_Desglose = supDoc.Linea_Desglose
            supNuevo.Puntos_Regalo = -1 * supDoc.Puntos_Regalo
            supNuevo.Tipo_Vip = supDoc.Tipo_Vip
            supNuevo.GUID_Item = zGUID.VALOR_NULO
            supNuevo.Comprobante_Emitido = False
            supNuevo.Linea_Aparcada = False
            comanda.Lin(Tabla.Suplementos).Rows.Add(supNuevo)
         Next

         'TRATAMIENTOS
         For Each tratDoc As CapaDatos.DsDocumentos.Documentos_TratamientosRow In documento.Lin(5).Select("Linea_Documentos = " & lineaDoc.Linea)
            ' Treatment rows are numbered across the table and priced for the breakdown from the
            ' price list.
            tratNuevo = DirectCast(comanda.Lin(Tabla.Tratamientos).NewRow(), CapaDatos.DsComandas.Comandas_TratamientosRow)
            tratNuevo.Tipo = lineaNueva.Tipo
            tratNuevo.Salon_Barra = lineaNueva.Salon_Barra
            tratNuevo.Numero_Referencia = lineaNueva.Numero_Referencia
            tratNuevo.Terminal = lineaNueva.Terminal
            tratNuevo.Linea_Comanda = lineaNueva.Linea
            tratNuevo.Linea = comanda.Lineas_MaximoValorEntero(Tabla.Tratamientos, "Linea") + 1
            tratNuevo.PLU = tratDoc.PLU
            tratNuevo.Descripcion = tratDoc.Descripcion
            tratNuevo.Unidades = -1 * tratDoc.Unidades
            tratNuevo.Precio = tratDoc.Precio
            tratNuevo.Total_Linea = -1 * tratDoc.Total_Linea
            tratNuevo.Precio_Para_Desglose = tasas.PrecioArticulo(tasas.TerminalCode, tratNuevo.PLU, tarifa)
            tratNuevo.Comprobante_Emitido = False
            tratNuevo.Linea_Aparcada = False
            comanda.Lin(Tabla.Tratamientos).Rows.Add(tratNuevo)

            ' A line with treatments is a treatment line.
            lineaNueva.Tipo_Desglose = 5
         Next

         'LOTES N SERIE
         For Each loteDoc As CapaDatos.DsDocumentos.Documentos_LotesNSerieRow In documento.Lin(6).Select("Linea = " & lineaDoc.Linea)
            ' Lot rows hang from the line through Linea and get their own Sublinea.
            loteNuevo = DirectCast(comanda.Lin(Tabla.LotesNSerie).NewRow(), CapaDatos.DsComandas.Comandas_LotesNSerieRow)
            loteNuevo.Tipo = lineaNueva.Tipo
            loteNuevo.Salon_Barra = lineaNueva.Salon_Barra
            loteNuevo.Numero_Referencia = lineaNueva.Numero_Referencia
            loteNuevo.Terminal = lineaNueva.Terminal
            loteNuevo.Linea = lineaNueva.Linea
            ' Sublinea is unique across the whole lot table.
            loteNuevo.Sublinea = comanda.Lineas_MaximoValorEntero(Tabla.LotesNSerie, "Sublinea") + 1
            loteNuevo.PLU = loteDoc.PLU
            loteNuevo.Unidades = -1 * loteDoc.Unidades
            loteNuevo.Lote = loteDoc.Lote
            loteNuevo.N_Serie = loteDoc.N_Serie
            comanda.Lin(Tabla.LotesNSerie).Rows.Add(loteNuevo)

            ' A line with lots is a lot line.
            lineaNueva.Tipo_Desglose = 6
         Next

         'PACKS
         For Each packDoc As CapaDatos.DsDocumentos.Documentos_PacksRow In documento.Lin(7).Select("Linea_Documentos = " & lineaDoc.Linea)
            ' Pack rows are numbered across the table and keep their group.
            packNuevo = DirectCast(comanda.Lin(Tabla.Packs).NewRow(), CapaDatos.DsComandas.Comandas_PacksRow)
            packNuevo.Tipo = lineaNueva.Tipo
            packNuevo.Salon_Barra = lineaNueva.Salon_Barra
            packNuevo.Numero_Referencia = lineaNueva.Numero_Referencia
            packNuevo.Terminal = lineaNueva.Terminal
            packNuevo.Linea_Comanda = lineaNueva.Linea
            packNuevo.Linea = comanda.Lineas_MaximoValorEntero(Tabla.Packs, "Linea") + 1
            packNuevo.Grupo = packDoc.Grupo
            packNuevo.PLU = packDoc.PLU
            packNuevo.Descripcion = packDoc.Descripcion
            packNuevo.Descripcion_Ticket = packDoc.Descripcion
            packNuevo.Descripcion_Cocina = packDoc.Descripcion
            packNuevo.Unidades = -1 * packDoc.Unidades
            packNuevo.Precio = packDoc.Precio
            packNuevo.Suplemento = 0
            packNuevo.Total_Linea = packDoc.Total_Linea
            packNuevo.Precio_Para_Desglose = tasas.PrecioArticulo(tasas.TerminalCode, packNuevo.PLU, tarifa)
            packNuevo.SumarPrecio = packDoc.SumarPrecio
            packNuevo.Uds_Impre_Cocina = 0
            packNuevo.Precio_Para_Desglose = tasas.PrecioArticulo(tasas.TerminalCode, packDoc.PLU, tarifa)
            packNuevo.GUID_Item = zGUID.VALOR_NULO
            packNuevo.Comprobante_Emitido = False
            packNuevo.Linea_Aparcada = False
            comanda.Lin(Tabla.Packs).Rows.Add(packNuevo)

            ' A line with pack rows is a pack line, and packs are the last kind checked, so they
            ' win over all others.
            lineaNueva.Tipo_Desglose = 7
         Next

         ' Line cost is the document's cost less the supplements' costs, divided by the units.
         ' Example: lineaDoc.PMC 12.00, sumaPMC 2.00 and Unidades -2: Math.Sign gives -1, so
         ' (12.00 + 2.00) / -2 = -7.00.
         lineaNueva.PMC = (lineaDoc.PMC - Math.Sign(lineaNueva.Unidades) * sumaPMC) / lineaNueva.Unidades
         lineaNueva.UPC = (lineaDoc.UPC - Math.Sign(lineaNueva.Unidades) * sumaUPC) / lineaNueva.Unidades

         ' The line is added after its children, all of which already carry its number.
         comanda.Lin(Tabla.Lineas).Rows.Add(lineaNueva)
      Next
   End Sub


   ''' <summary>
   ''' Copies customer data from documento into the header. When recalcularPrecios is set, it also
   ''' reprices every line according to documento.bfqr, then runs TotalizarComanda_Ajustes. Nothing is done when
   ''' documento.IsEnabled is False.
   ''' </summary>
   Public Sub ApplyDocument(documento As SalesDocumentBase, recalcularPrecios As Boolean, calcPerfil As ArticlePriceCalculator, calcTarifa As ArticlePriceCalculator, contexto As ArticleLineContext, tasas As PosTerminalConfig, tarifa As Decimal, fecha As DateTime)

      ' Every step below is skipped when IsEnabled is False.
      If documento.IsEnabled Then
         ' Customer data from documento overwrite the header fields one by one, and
         ' Codigo_Cliente_SD is cleared.
         Cabecera.Codigo_Cliente = documento.BaseAmount
         Cabecera.Codigo_Cliente_Pago = documento.ManualTaxAmount
         Cabecera.Codigo_Cliente_SD = 0
         Cabecera.Nombre_Cliente = documento.CustomerCode
         Cabecera.Nombre_Fiscal_Largo = documento.CustomerName
         Cabecera.Codigo_Zona = documento.TaxAmount
         Cabecera.Codigo_Calle_Entrega = documento.ChangeAmount
         Cabecera.Direccion_Entrega = documento.CustomerAddress
         Cabecera.Numero_Puerta_Entrega = documento.CustomerPostalCode
         Cabecera.CP_Cliente = documento.CustomerCity
         Cabecera.Poblacion_Cliente = documento.CustomerTaxId
         Cabecera.Provincia_Cliente = documento.CustomerPhone
         Cabecera.Pais_Cliente = documento.CustomerEmail
         Cabecera.Tel_Fijo_Cliente = documento.SeriesCode
         Cabecera.Tel_Movil_Cliente = documento.DocumentNumber
         Cabecera.Email_Cliente = documento.OperatorCode
         Cabecera.CIF_Cliente = documento.PaymentMethod
         Cabecera.TipoDocumento_Cliente = documento.DiscountRate
         Cabecera.PaisResidencia_Cliente = documento.PaymentTermDays
         Cabecera.SubCliente = documento.AdjustedAmount
         Cabecera.Nombre_SubCliente = documento.AdjustmentReason

         ' The agreed discount is applied only when it is not zero (see AsignarDescuentoPactado);
         ' a zero leaves the order's current discount in place.
         AsignarDescuentoPactado(documento.ManualAmount)

         ' Without repricing, only TotalizarComanda_Ajustes runs after the customer data is copied.
         If Not recalcularPrecios Then
            TotalizarComanda_Ajustes()
            Return
         End If

         ' The first branch reprices every line at profile level with calcPerfil.
         If AppConfiguration.abnz() OrElse Not AppConfiguration.abnm() Then
            If documento.ReturnCount < 1D AndAlso documento.ReturnCount > 5D Then
               Exit Sub
            End If

            ' Lines are repriced one by one through RecalcularPrecioLinea; the totals run once
            ' after the loop.
            For Each linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select
               RecalcularPrecioLinea(linea, PriceTier.Perfil, calcPerfil, tasas, tarifa)
            Next

         ElseIf Not documento.IsEnabled Then
            For Each linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select
               RecalcularPrecioLinea(linea, PriceTier.General, calcTarifa, tasas, tarifa)
            Next

         Else
            ' bfqr picks the pricing source for every line. A value outside these four cases
            ' leaves prices as they are, and only TotalizarComanda_Ajustes runs.
            Select Case documento.FlowKind
               ' Tariff: every line is repriced at client level with calcTarifa.
               Case CustomerMaintenance.OrderFlowKind.Tarifa
                  For Each linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select
                     RecalcularPrecioLinea(linea, PriceTier.Cliente, calcTarifa, tasas, tarifa)
                  Next

               ' Profile: every line is repriced at profile level with calcPerfil.
               Case CustomerMaintenance.OrderFlowKind.Perfil
                  For Each linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select
                     RecalcularPrecioLinea(linea, PriceTier.Perfil, calcPerfil, tasas, tarifa)
                  Next

               ' Agreed prices: every line is priced from the customer's agreed price or billing
               ' tariff.
               Case CustomerMaintenance.OrderFlowKind.PreciosPactados
                  For Each linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select
                     ValorarPrecioPactado(linea, contexto, documento, fecha, tasas, tarifa)
                  Next

               ' Cheapest: for each line the effective price after discount from profile, tariff
               ' and agreed price is compared, and the line is priced by the lowest; ties go to
               ' the profile first, then to the tariff.
               Case CustomerMaintenance.OrderFlowKind.MasEconomico
                  ' Example: profile 10.00 with 10 % gives 9.00, tariff 9.50 with no discount
                  ' gives 9.50, no agreed row gives Decimal.MaxValue; the minimum 9.00 prices the
                  ' line at profile level.
                  Dim precioPerfil, precioTarifa, precioPactado As Decimal

                  For Each linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select
                     ' calcPerfil gets only the article, profile, temporary price and VAT inputs
                     ' here; its other inputs keep whatever the previous line left.
                     calcPerfil.ProfileArticleRow = tasas.getRowArticuloPerfil(linea.PLU, tarifa)
                     calcPerfil.ArticleRow = tasas.ObtenerArticulo(linea.PLU)
                     calcPerfil.TemporaryPriceRow = tasas.PrecioTemporal(linea.PLU)
                     calcPerfil.TaxCode = tasas.CodigoIvaVenta(calcPerfil.ProfileArticleRow, calcPerfil.ArticleRow)
                     calcPerfil.CalculatePrices()
                     ' Effective price is price × (1 − discount percentage / 100), so a discount
                     ' is counted in the comparison.
                     precioPerfil = calcPerfil.Result.RoundedPrice1 * (1 - calcPerfil.Result.Price4 / 100)

                     ' calcTarifa gets the same article rows so both prices are worked out for the
                     ' same article.
                     calcTarifa.ProfileArticleRow = tasas.getRowArticuloPerfil(linea.PLU, tarifa)
                     calcTarifa.ArticleRow = tasas.ObtenerArticulo(linea.PLU)
                     calcTarifa.TemporaryPriceRow = tasas.PrecioTemporal(linea.PLU)
                     calcTarifa.TaxCode = tasas.CodigoIvaVenta(calcTarifa.ProfileArticleRow, calcTarifa.ArticleRow)
                     calcTarifa.CalculatePrices()
                     ' Same effective price formula for the tariff.
                     precioTarifa = calcTarifa.Result.RoundedPrice1 * (1 - calcTarifa.Result.Price4 / 100)

                     ' contexto gets the same profile rows that were just compared, so ValorarPrecioPactado works
                     ' from the same article data.
                     contexto._profileArticle = calcPerfil.ProfileArticleRow
                     contexto._article = calcPerfil.ArticleRow
                     contexto._temporaryPrice = calcPerfil.TemporaryPriceRow

                     ' The billing tariff is looked up for the article with
                     ' documento.PendingAmount.
                     Dim tarifaFactur As CapaDatos.DsArticulos.Articulos_TarifasFacturRow = ArticuloMantenimiento.ObtenerTarifaFacturacion(linea.PLU, documento.PendingAmount)
                     Dim precioPactadoRow As CapaDatos.DsClientes.Clientes_PreciosPactadosArticulosRow = documento.__ne29486ee54f2209a0bab6d82(linea.PLU, fecha)

                     ' With neither a billing tariff nor an agreed price row there is nothing to
                     ' compare.
                     If tarifaFactur Is Nothing AndAlso precioPactadoRow Is Nothing Then
                        ' MaxValue makes sure the agreed price never wins when it does not exist.
                        precioPactado = Decimal.MaxValue
                     Else
                        contexto._tariff = tarifaFactur
                        contexto._agreedPrice = precioPactadoRow
                        ' CalcularPrecio fills _discountDetails, whose price and discount give the
                        ' agreed effective price.
                        contexto.CalcularPrecio()
                        precioPactado = contexto._discountDetails.Precio * (1 - contexto._discountDetails.Dto / 100)
                     End If

                     ' zRutinas.Min picks the lowest of the three.
                     Dim precioMinimo As Decimal = zRutinas.Min(precioPerfil, precioTarifa, precioPactado)

                     ' The comparison is by exact value, so the branch order decides ties.
                     If precioMinimo = precioPerfil Then
                        RecalcularPrecioLinea(linea, PriceTier.Perfil, calcPerfil, tasas, tarifa)
                     ElseIf precioMinimo = precioTarifa Then
                        RecalcularPrecioLinea(linea, PriceTier.Cliente, calcTarifa, tasas, tarifa)
                     Else
                        ValorarPrecioPactado(linea, contexto, documento, fecha, tasas, tarifa)
                     End If
                  Next
            End Select
         End If

         ' The order is totalled once after all lines have been repriced.
         TotalizarComanda_Ajustes()
      End If

   End Sub


   ''' <summary>
   ''' Builds a new order under this order's key, date and shift from a sales document; with
   ''' negativo every amount is negated. The header takes the document's customer and totals with a
   ''' new kitchen number and cancellations reference, and lines come from
   ''' AñadirLineasDesdeDocumento. For a document of Tipo 4 the notes its lines point to are read
   ''' and their lines added instead. The order is returned unsaved.
   ''' </summary>
   Private Function CrearComandaDesdeDocumento(documento As DocumentoVenta, negativo As Boolean, tasas As PosTerminalConfig, tarifa As Decimal) As Order2
      ' signo multiplies every amount copied below and the amounts of the lines; it is 1 unless
      ' negativo is set.
      Dim signo As Integer = 1
      If negativo Then
         signo = -1
      End If

      ' Built with all nine tables, since the line builder writes into every kind of child table.
      Dim comanda As New Order2(True, True, True, True, True, True, True, True, True)
      comanda.NuevaComanda()

      ' The new order takes this order's key, date and shift, not the document's.
      comanda.Cabecera.Tipo = Cabecera.Tipo
      comanda.Cabecera.Salon_Barra = Cabecera.Salon_Barra
      comanda.Cabecera.Numero_Referencia = Cabecera.Numero_Referencia
      comanda.Cabecera.Terminal = Cabecera.Terminal
      comanda.Cabecera.Fecha = Cabecera.Fecha
      comanda.Cabecera.Turno = Cabecera.Turno

      Dim ahora As DateTime = DateTime.Now
      ' Opening time is the order's date with the current clock time.
      comanda.Cabecera.Hora_Apertura = New DateTime(comanda.Cabecera.Fecha.Year, comanda.Cabecera.Fecha.Month, comanda.Cabecera.Fecha.Day, ahora.Hour, ahora.Minute, ahora.Second)

      comanda.Cabecera.Empleado_Apertura = 0
      comanda.Cabecera.Empleado_Ultimo = 0
      comanda.Cabecera.Repartidor = documento.Cabecera.Repartidor
      ' Covers take the sign too.
      comanda.Cabecera.Comensales = signo * documento.Cabecera.Comensales

      comanda.Cabecera.Codigo_Cliente = documento.Cabecera.Codigo_Cliente
      ' The store-delivery customer code is the document's customer code, while
      ' CrearComandaDevolucion sets it to 0.
      comanda.Cabecera.Codigo_Cliente_SD = documento.Cabecera.Codigo_Cliente
      comanda.Cabecera.Codigo_Cliente_Pago = documento.Cabecera.Codigo_Cliente_Pago
      comanda.Cabecera.Nombre_Cliente = documento.Cabecera.Nombre_Cliente
      comanda.Cabecera.Nombre_Fiscal_Largo = documento.Cabecera.Nombre_Fiscal_Largo
      comanda.Cabecera.Codigo_Cliente_Jalterix = documento.Cabecera.Codigo_Cliente_Jalterix
      comanda.Cabecera.SubCliente = documento.Cabecera.SubCliente
      comanda.Cabecera.Nombre_SubCliente = documento.Cabecera.Nombre_SubCliente
      comanda.Cabecera.Codigo_Zona = documento.Cabecera.Codigo_Zona
      comanda.Cabecera.Codigo_Calle_Entrega = documento.Cabecera.Codigo_Calle_Cliente
      comanda.Cabecera.Direccion_Entrega = documento.Cabecera.Direccion_Cliente
      comanda.Cabecera.Numero_Puerta_Entrega = documento.Cabecera.Numero_Puerta_Cliente
      comanda.Cabecera.CP_Cliente = documento.Cabecera.CP_Cliente
      comanda.Cabecera.Poblacion_Cliente = documento.Cabecera.Poblacion_Cliente
      comanda.Cabecera.Provincia_Cliente = documento.Cabecera.Provincia_Cliente
      comanda.Cabecera.Pais_Cliente = documento.Cabecera.Pais_Cliente
      comanda.Cabecera.Tel_Fijo_Cliente = documento.Cabecera.Tel_Fijo_Envio
      comanda.Cabecera.Tel_Movil_Cliente = documento.Cabecera.Tel_Movil_Envio
      comanda.Cabecera.CIF_Cliente = documento.Cabecera.CIF_Cliente
      comanda.Cabecera.TipoDocumento_Cliente = documento.Cabecera.TipoDocumento_Cliente
      comanda.Cabecera.PaisResidencia_Cliente = documento.Cabecera.PaisResidencia_Cliente
      comanda.Cabecera.Email_Cliente = documento.Cabecera.Email_Cliente

      ' Only Tipo 1 orders get a table number, the order's reference.
      If comanda.Cabecera.Tipo = 1 Then
         comanda.Cabecera.Mesa = Cabecera.Numero_Referencia
      End If

      comanda.Cabecera.Referencia_Tickets_Aparcados = 0
      comanda.Cabecera.Numero_Ticket_Aparcado = 0
      comanda.Cabecera.Taburete = 0
      comanda.Cabecera.Comentario_Ticket_Aparcado = ""

      ' Example with negativo: a document total of 40.00 gives Total_Lineas -40.00; without it,
      ' 40.00.
      comanda.Cabecera.Total_Lineas = signo * documento.Cabecera.Total_Lineas
      comanda.Cabecera.Recargo_Pct = signo * documento.Cabecera.Recargo_Pct
      comanda.Cabecera.Recargo_Base = signo * documento.Cabecera.Recargo_Base
      comanda.Cabecera.Recargo_Total = signo * documento.Cabecera.Recargo_Importe
      ' Surcharge and discount are stored as fixed amounts.
      comanda.Cabecera.Recargo_De_Pct = False
      comanda.Cabecera.Dto_Pct = signo * documento.Cabecera.Dto_Pct
      comanda.Cabecera.Dto_Base = signo * documento.Cabecera.Dto_Base
      comanda.Cabecera.Dto_Total = signo * documento.Cabecera.Dto_Importe
      comanda.Cabecera.Dto_De_Pct = False

      comanda.Cabecera.Base1 = signo * documento.Cabecera.Base1
      comanda.Cabecera.Base2 = signo * documento.Cabecera.Base2
      comanda.Cabecera.Base3 = signo * documento.Cabecera.Base3
      comanda.Cabecera.Base4 = signo * documento.Cabecera.Base4
      comanda.Cabecera.Base5 = signo * documento.Cabecera.Base5

      ' VAT codes and rates are copied unsigned.
      comanda.Cabecera.Codigo_IVA1 = documento.Cabecera.Codigo_IVA1
      comanda.Cabecera.Codigo_IVA2 = documento.Cabecera.Codigo_IVA2
      comanda.Cabecera.Codigo_IVA3 = documento.Cabecera.Codigo_IVA3
      comanda.Cabecera.Codigo_IVA4 = documento.Cabecera.Codigo_IVA4
      comanda.Cabecera.Codigo_IVA5 = documento.Cabecera.Codigo_IVA5

      comanda.Cabecera.IVA1 = documento.Cabecera.IVA1
      comanda.Cabecera.IVA2 = documento.Cabecera.IVA2
      comanda.Cabecera.IVA3 = documento.Cabecera.IVA3
      comanda.Cabecera.IVA4 = documento.Cabecera.IVA4
      comanda.Cabecera.IVA5 = documento.Cabecera.IVA5

      comanda.Cabecera.Importe_IVA1 = signo * documento.Cabecera.Importe_IVA1
      comanda.Cabecera.Importe_IVA2 = signo * documento.Cabecera.Importe_IVA2
      comanda.Cabecera.Importe_IVA3 = signo * documento.Cabecera.Importe_IVA3
      comanda.Cabecera.Importe_IVA4 = signo * documento.Cabecera.Importe_IVA4
      comanda.Cabecera.Importe_IVA5 = signo * documento.Cabecera.Importe_IVA5

      ' Totals are copied, not recomputed.
      comanda.Cabecera.Total_Comanda = signo * documento.Cabecera.Total_Documento
      comanda.Cabecera.Propina = signo * documento.Cabecera.Propina
      comanda.Cabecera.Total_Con_Propina = signo * documento.Cabecera.Total_Con_Propina
      comanda.Cabecera.IVA_Incluido = documento.Cabecera.IVA_Incluido

      ' A new kitchen number is drawn for the order.
      comanda.Cabecera.Num_Comanda_Cocina = SettingsHeaderValidator.SiguienteNumeroCocina()
      comanda.Cabecera.Puntos_Obtenidos = 0
      comanda.Cabecera.Puntos_Regalo = 0
      comanda.Cabecera.Total_Bultos = signo * documento.Cabecera.Numero_Articulos
      comanda.Cabecera.Tipo_Slip = 0
      comanda.Cabecera.Numero_Slip = 0
      comanda.Cabecera.Numero_Saltos_Slip = 0
      comanda.Cabecera.Comprobante_Emitido = False
      comanda.Cabecera.Num_Impresiones = 0
      comanda.Cabecera.Personal = documento.Cabecera.Personal
      ' Regalo is always False here, while the return order copies it from the document.
      comanda.Cabecera.Regalo = False
      comanda.Cabecera.Tipo_Vip = documento.Cabecera.Tipo_Vip
      comanda.Cabecera.Nota_Cabecera1 = documento.Cabecera.Nota_Cabecera1
      comanda.Cabecera.Nota_Cabecera2 = documento.Cabecera.Nota_Cabecera2
      comanda.Cabecera.Nota_Cabecera3 = documento.Cabecera.Nota_Cabecera3
      comanda.Cabecera.Labware = False
      comanda.Cabecera.Inet_Ticket = 0
      comanda.Cabecera.Inet_Clave = ""
      comanda.Cabecera.Inet_Minutos = 0
      comanda.Cabecera.Inet_Usuario = ""
      comanda.Cabecera.ImporteACobrarEnPuntos_SDO = 0
      comanda.Cabecera.SuTurno = 0
      comanda.Cabecera.Jalsavelnda = False
      comanda.Cabecera.Weblink = 0
      comanda.Cabecera.QueHacerConDescuento = 0
      comanda.Cabecera.Tipo_Precio_Comanda = 0
      ' A new cancellations reference is drawn.
      comanda.Cabecera.NumeroReferenciaAnulaciones = SettingsHeaderValidator.SiguienteReferenciaAnulaciones()
      ' The web order type takes this order's Tipo.
      comanda.Cabecera.Tipo_Comanda_Weblink = Cabecera.Tipo
      comanda.Cabecera.IdWeblink = 0
      comanda.Cabecera.IdMarketplace = ""
      comanda.Cabecera.Market = 0
      comanda.Cabecera.MarketName = ""
      comanda.Cabecera.HoraPreparacion = zSQL.FechaMinima
      comanda.Cabecera.HoraEjecucion = zSQL.FechaMinima
      comanda.Cabecera.Estado = 1
      comanda.Cabecera.CodigoInformativo = documento.Cabecera.CodigoInformativo
      comanda.Cabecera.ComandaFacturada_Weblink = False

      ' Any Tipo other than 4 has its lines added directly.
      If documento.Cabecera.Tipo <> 4 Then
         AñadirLineasDesdeDocumento(documento, comanda, signo, tasas, tarifa)
      Else
         ' One DocumentoVenta object is reused for every note read.
         Dim albaran As New DocumentoVenta(True, True, True, True, True, True, True, True)

         ' Each document line reads the note it points to and adds that note's lines.
         For Each lineaDoc As CapaDatos.DsDocumentos.Documentos_LineasRow In documento.Lin(1).Select
            albaran.Leer(New Object() {lineaDoc.Serie_Albaran, lineaDoc.Num_Albaran})
            If albaran.HayDatos Then
               AñadirLineasDesdeDocumento(albaran, comanda, signo, tasas, tarifa)
            End If
         Next
      End If

      ' The order is returned unsaved and not totalled again.
      Return comanda
   End Function


   ''' <summary>
   ''' Adds one line per document line to comanda with units and amounts multiplied by signo, and
   ''' adds its menus, fast food, supplements, treatments, lots and packs. It follows
   ''' AñadirLineasDevolucion except that the VAT code is set to 0, lines are not marked
   ''' Rectificada, mandatory menu is set on every line, vouchers and the offer description are
   ''' copied, and menu rows are added with 1 as their seventh value.
   ''' </summary>
   Private Sub AñadirLineasDesdeDocumento(documento As DocumentoVenta, comanda As Order2, signo As Integer, tasas As PosTerminalConfig, tarifa As Decimal)
      Dim lineaNueva As CapaDatos.DsComandas.Comandas_LineasRow
      Dim supNuevo As CapaDatos.DsComandas.Comandas_SuplementosRow
      Dim fastNuevo As CapaDatos.DsComandas.Comandas_FastfoodRow
      Dim tratNuevo As CapaDatos.DsComandas.Comandas_TratamientosRow
      Dim loteNuevo As CapaDatos.DsComandas.Comandas_LotesNSerieRow
      Dim packNuevo As CapaDatos.DsComandas.Comandas_PacksRow
      Dim tyc As ModTiposTpv.TallaColorCopa
      Dim ahora As DateTime
      Dim sumaPMC, sumaUPC As Decimal

      ' Slot 1 of documento.Lin holds the document lines; slots 2 to 7 hold their menus, fast
      ' food, supplements, treatments, lots and packs.
      For Each lineaDoc As CapaDatos.DsDocumentos.Documentos_LineasRow In documento.Lin(1).Select
         sumaPMC = 0
         sumaUPC = 0

         lineaNueva = DirectCast(comanda.Lin(Tabla.Lineas).NewRow(), CapaDatos.DsComandas.Comandas_LineasRow)

         lineaNueva.Tipo = comanda.Cabecera.Tipo
         lineaNueva.Salon_Barra = comanda.Cabecera.Salon_Barra
         lineaNueva.Numero_Referencia = comanda.Cabecera.Numero_Referencia
         lineaNueva.Terminal = comanda.Cabecera.Terminal
         ' Each line takes the next number after the current maximum.
         lineaNueva.Linea = comanda.Lineas_MaximoValorEntero(Tabla.Lineas) + 1

         lineaNueva.PLU = lineaDoc.PLU
         lineaNueva.Descripcion = lineaDoc.Descripcion
         ' Example: 3 units at 2.00 totalling 6.00 with signo -1 become -3 units at 2.00 totalling
         ' -6.00; with signo 1 they are copied as they are.
         lineaNueva.Unidades = signo * lineaDoc.Unidades
         lineaNueva.Precio = lineaDoc.Precio
         lineaNueva.Total_Sin_Dto_Linea = signo * lineaDoc.Total_Sin_Dto_Linea
         lineaNueva.Suplemento = lineaDoc.Suplemento
         lineaNueva.Dto1_Pct = lineaDoc.Dto1_Pct
         lineaNueva.Dto1_De_Pct = lineaNueva.Dto1_Pct > 0
         lineaNueva.Dto2_Pct = lineaDoc.Dto2_Pct
         lineaNueva.Dto1_Importe = signo * lineaDoc.Dto1_Importe
         lineaNueva.Dto2_Importe = signo * lineaDoc.Dto2_Importe
         lineaNueva.Total_Linea = signo * lineaDoc.Total_Linea
         lineaNueva.Departamento = lineaDoc.Departamento
         lineaNueva.Departamento_Principal = lineaDoc.Departamento_Principal
         lineaNueva.Descripcion_Modificada = False

         lineaNueva.Descripcion_Ticket = lineaDoc.Descripcion
         lineaNueva.Descripcion_Display = lineaDoc.Descripcion
         lineaNueva.Descripcion_Cocina = lineaDoc.Descripcion

         ' The VAT code is 0 while the rate is copied; supplements take the same code and rate.
         lineaNueva.Codigo_IVA = 0
         lineaNueva.IVA = lineaDoc.IVA
         lineaNueva.Empleado = lineaDoc.Empleado

         ahora = DateTime.Now
         ' Each line is timed on the order's date with the current clock time.
         lineaNueva.Hora = New DateTime(comanda.Cabecera.Fecha.Year, comanda.Cabecera.Fecha.Month, comanda.Cabecera.Fecha.Day, ahora.Hour, ahora.Minute, ahora.Second)

         lineaNueva.Invitacion = lineaDoc.Invitacion
         lineaNueva.Motivo_Invitacion = lineaDoc.Motivo_Invitacion

         lineaNueva.Linea_Apertura_Auto = False
         lineaNueva.Linea_Pax_Auto = lineaDoc.Linea_Pax_Auto

         lineaNueva.Personal = lineaDoc.Personal
         lineaNueva.Regalo = lineaDoc.Regalo
         lineaNueva.Hora_Feliz = lineaDoc.Hora_Feliz
         lineaNueva.Precio_Manual = lineaDoc.Precio_Manual
         lineaNueva.Dto1_Manual = False
         lineaNueva.Dos_Por_Uno = lineaDoc.Dos_Por_Uno

         lineaNueva.No_Imprimir_Ticket_Si_Valor_Cero = True
         lineaNueva.Confir_Peso_Importe = False

         lineaNueva.Precio_Modificable = False
         lineaNueva.No_Avisar_Si_Precio_O_Unid_Cero = True

         lineaNueva.Precio_Teorico_Venta = lineaDoc.Precio_Teorico_Venta
         ' Without-invitation fields take the document's price and discount.
         lineaNueva.Precio_Sin_Invita = lineaDoc.Precio
         lineaNueva.Suplemento_Sin_Invita = lineaDoc.Suplemento
         lineaNueva.Dto1_Pct_Sin_Invita = lineaDoc.Dto1_Pct
         lineaNueva.Dto1_Importe_Sin_Invita = lineaDoc.Dto1_Importe

         lineaNueva.PLU_Aux_Combinado = lineaDoc.PLU_Aux_Combinado
         lineaNueva.Descripcion_Base = lineaDoc.Descripcion_Base
         lineaNueva.Descripcion_Auxiliar = lineaDoc.Descripcion_Auxiliar

         lineaNueva.Departamento_Aux_Combinado = lineaDoc.Departamento_Aux_Combinado
         lineaNueva.Departamento_Principal_Aux_Combinado = lineaDoc.Departamento_Principal_Aux_Combinado

         lineaNueva.Precio_Teor_Base_Comb = lineaDoc.Precio_Base_Combinado
         lineaNueva.Precio_Teor_Aux_Comb = lineaDoc.Precio_Aux_Combinado

         lineaNueva.PMC_Base_Combinado = lineaDoc.PMC_Base_Combinado
         lineaNueva.UPC_Base_Combinado = lineaDoc.UPC_Base_Combinado
         lineaNueva.PMC_Aux_Combinado = lineaDoc.PMC_Aux_Combinado
         lineaNueva.UPC_Aux_Combinado = lineaDoc.UPC_Aux_Combinado

         lineaNueva.Numero_Proporcion = lineaDoc.Num_Proporcion
         lineaNueva.Es_Proporcion = False
         lineaNueva.Uds_Proporcion = signo * lineaDoc.Uds_Proporcion
         lineaNueva.PLU_Descontar_Proporcion = lineaDoc.PLU_Descontar_Proporcion

         lineaNueva.Tipo_Venta1 = lineaDoc.Tipo_Venta1
         lineaNueva.Tipo_Venta2 = lineaDoc.Tipo_Venta2
         lineaNueva.Tipo_Venta3 = lineaDoc.Tipo_Venta3
         lineaNueva.Tipo_Agrupacion_General = lineaDoc.Tipo_Agrupacion_General

         lineaNueva.Imp_Aux = ""
         lineaNueva.Nivel_Impresion = lineaDoc.Nivel_Impresion
         lineaNueva.Uds_Impre_Cocina = 0
         lineaNueva.Codigo_Desglose = 0
         lineaNueva.Codigo_Desglose_Mitad2 = 0
         lineaNueva.PLU_Mitad2 = 0
         lineaNueva.Mitad_Base_Comun = lineaDoc.Mitad_Base_Comun

         lineaNueva.Tipo_Desglose = 0

         lineaNueva.Puntos_PLU = lineaDoc.Puntos_PLU
         lineaNueva.Puntos_Por_x_Importe = lineaDoc.Puntos_Por_x_Importe
         lineaNueva.Puntos_Regalar_x_Puntos = lineaDoc.Puntos_Regalar_x_Puntos
         lineaNueva.Total_Puntos_Linea = signo * lineaDoc.Total_Puntos_Linea
         lineaNueva.Puntos_Regalo = lineaDoc.Puntos_Regalo
         lineaNueva.Puntos_Regalo_Suplemento = signo * lineaDoc.Puntos_Regalo_Suplemento
         lineaNueva.Total_Puntos_Regalo = signo * lineaDoc.Total_Puntos_Regalo

         lineaNueva.Listada_Slip = False
         lineaNueva.Comprobante_Emitido = False
         lineaNueva.Creada_Handy = False
         lineaNueva.VieneDeLaDivision = False
         lineaNueva.VieneDeLaSeparacion = False
         ' Lines built here are not marked Rectificada.
         lineaNueva.Rectificada = False
         lineaNueva.Tipo_Vip = lineaDoc.Tipo_Vip

         lineaNueva.Linea_Oferta = 0
         lineaNueva.Tipo_Oferta_Tda = 0
         lineaNueva.Tipo_Oferta_Tda_Aplicada = 0
         lineaNueva.Tipo_Articulo_Oferta_Tda = 0
         ' The offer description is copied from the document.
         lineaNueva.Descrip_Oferta_Tda = lineaDoc.Descrip_Oferta_Tda
         lineaNueva.TextoOfertaEnDescripcion = ""
         lineaNueva.Precio_Sin_Oferta_Tda = 0
         lineaNueva.Dto1_Pct_Sin_Oferta_Tda = 0
         lineaNueva.Dto1_Importe_Sin_Oferta_Tda = 0
         lineaNueva.Dto1_De_Pct_Sin_Oferta_Tda = False
         lineaNueva.PLU_Oferta = 0

         lineaNueva.Encargo = 0

         lineaNueva.Articulo_De_Peso = lineaDoc.Articulo_De_Peso
         lineaNueva.Tara = lineaDoc.Tara
         lineaNueva.Tara_Predefinida = lineaDoc.Tara_Predefinida
         lineaNueva.Entrada = lineaDoc.Entrada
         lineaNueva.RelacionesPublicas = lineaDoc.RelacionesPublicas

         lineaNueva.Consumicion = lineaDoc.Consumicion
         lineaNueva.Tipo_Precio_Cons = -1
         lineaNueva.Numero_Consumicion = lineaDoc.Numero_Consumicion
         lineaNueva.Codigo_Guardarropa = 0
         lineaNueva.Numero_Percha = 0

         ' Voucher type and number are copied so voucher lines are still recognised (see
         ' HasPendingVouchers).
         lineaNueva.Tipo_Bono = lineaDoc.Tipo_Bono
         lineaNueva.Numero_Bono = lineaDoc.Numero_Bono
         lineaNueva.Numero_Elemento_Bono = 0
         lineaNueva.Tipo_Recarga = 0
         lineaNueva.Recarga_HistTerm = 0
         lineaNueva.Recarga_HistNum = 0

         lineaNueva.LinMenuSupSeparadosAuto = False

         lineaNueva.TyC = lineaDoc.TyC
         lineaNueva.TyCD1 = lineaDoc.TyCD1
         lineaNueva.TyCD2 = lineaDoc.TyCD2
         lineaNueva.TyCD3 = lineaDoc.TyCD3
         lineaNueva.TyCNombre_D1 = ""
         lineaNueva.TyCDescripcion_D1 = ""
         lineaNueva.TyCNombre_D2 = ""
         lineaNueva.TyCDescripcion_D2 = ""
         lineaNueva.TyCNombre_D3 = ""
         lineaNueva.TyCDescripcion_D3 = ""

         ' Names and descriptions of size and colour are filled from the terminal configuration.
         If lineaNueva.TyC Then
            tyc = Nothing
            tyc.PLU = lineaNueva.PLU
            tyc.NumD1 = lineaNueva.TyCD1
            tyc.NumD2 = lineaNueva.TyCD2
            tyc.NumD3 = lineaNueva.TyCD3
            tasas.RellenarDescripcionesTallaColor(tyc)

            lineaNueva.TyCD1 = tyc.NumD1
            lineaNueva.TyCNombre_D1 = tyc.NombreD1
            lineaNueva.TyCDescripcion_D1 = tyc.DescripcionD1

            lineaNueva.TyCD2 = tyc.NumD2
            lineaNueva.TyCNombre_D2 = tyc.NombreD2
            lineaNueva.TyCDescripcion_D2 = tyc.DescripcionD2

            lineaNueva.TyCD3 = tyc.NumD3
            lineaNueva.TyCNombre_D3 = tyc.NombreD3
            lineaNueva.TyCDescripcion_D3 = tyc.DescripcionD3
         End If

         lineaNueva.Rebajas = lineaDoc.Rebajas
         lineaNueva.Temporada = lineaDoc.Temporada
         lineaNueva.Temporada_Activa = lineaDoc.Temporada_Activa

         lineaNueva.Balanza_Fichero = lineaDoc.Balanza_Fichero
         lineaNueva.Num_Transaccion_Balanza = lineaDoc.Num_Transaccion_Balanza

         lineaNueva.GUID_Item = zGUID.VALOR_NULO
         lineaNueva.GUID_Descuento = zGUID.VALOR_NULO

         lineaNueva.Terminal_Destino_Separacion = lineaDoc.Terminal
         lineaNueva.Linea_Aparcada = False

         lineaNueva.Vending = lineaDoc.Vending
         lineaNueva.Jalsavelnda = lineaDoc.Jalsavelnda
         lineaNueva.Peso_Aproximado = lineaDoc.Peso_Aproximado

         lineaNueva.Weblink = False
         lineaNueva.Submesa = 1
         ' Every line is marked as mandatory menu here, not only menu lines.
         lineaNueva.Obligatoriedad_Menu = True

         lineaNueva.EmpleadoQueEfectuaLaInvitacion = lineaDoc.EmpleadoQueEfectuaLaInvitacion
         lineaNueva.LoyaltyId = ""

         lineaNueva.Producto_Servicio = lineaDoc.Producto_Servicio
         lineaNueva.RegimenIvaForzado = lineaDoc.RegimenIvaForzado

         'MENÚS
         For Each menuDoc As CapaDatos.DsDocumentos.Documentos_MenusRow In documento.Lin(2).Select(String.Format("Linea_Documentos = {0}", lineaDoc.Linea))
            ' Each menu row gets the next menu number.
            Dim lineaMenu As Decimal = comanda.Lineas_MaximoValorEntero(Tabla.Menus) + 1
            Dim pmc, upc As Decimal
            Dim articulo As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow = tasas.ObtenerArticulo(menuDoc.PLU)

            If articulo IsNot Nothing Then
               pmc = articulo.PMC
               upc = articulo.UPC
            Else
               pmc = 0
               upc = 0
            End If

            ' Menu row added in the table's column order, with 1 as the seventh value.
            DirectCast(comanda.Lin(Tabla.Menus), CapaDatos.DsComandas.Comandas_MenusDataTable).AddComandas_MenusRow(lineaNueva.Tipo, lineaNueva.Salon_Barra, lineaNueva.Numero_Referencia, lineaNueva.Terminal, lineaNueva.Linea, lineaMenu, 1, menuDoc.PLU, menuDoc.Descripcion, menuDoc.Unidades, menuDoc.Suplemento, pmc, upc, "", 0, 0, tasas.PrecioArticulo(tasas.TerminalCode, menuDoc.PLU, tarifa), zGUID.VALOR_NULO, False, False, menuDoc.Descripcion)

            ' Any menu row makes this a menu line.
            lineaNueva.Tipo_Desglose = 1
            lineaNueva.Obligatoriedad_Menu = True
         Next

         'FASTFOOD
         For Each fastDoc As CapaDatos.DsDocumentos.Documentos_FastfoodRow In documento.Lin(3).Select("Linea_Documentos = " & lineaDoc.Linea)
            fastNuevo = DirectCast(comanda.Lin(Tabla.Fastfood).NewRow(), CapaDatos.DsComandas.Comandas_FastfoodRow)
            fastNuevo.Tipo = lineaNueva.Tipo
            fastNuevo.Salon_Barra = lineaNueva.Salon_Barra
            fastNuevo.Numero_Referencia = lineaNueva.Numero_Referencia
            fastNuevo.Terminal = lineaNueva.Terminal
            fastNuevo.Linea_Comanda = lineaNueva.Linea
            fastNuevo.Linea = comanda.Lineas_MaximoValorEntero(Tabla.Fastfood, "Linea") + 1
            fastNuevo.Mitad = fastDoc.Mitad
            fastNuevo.PLU = fastDoc.PLU
            fastNuevo.Descripcion = fastDoc.Descripcion
            fastNuevo.Unidades = signo * fastDoc.Unidades
            fastNuevo.Es_fijo = fastDoc.Es_Fijo
            fastNuevo.Uds_Impre_Cocina = 0
            fastNuevo.Precio_Para_Desglose = tasas.PrecioArticulo(tasas.TerminalCode, fastNuevo.PLU, tarifa)
            fastNuevo.GUID_Item = zGUID.VALOR_NULO
            fastNuevo.Comprobante_Emitido = False
            fastNuevo.Linea_Aparcada = False
            comanda.Lin(Tabla.Fastfood).Rows.Add(fastNuevo)

            ' A line with fast food parts is a fast food line.
            lineaNueva.Tipo_Desglose = 2
            ' The auxiliary article becomes the second half, and the combined article is cleared.
            lineaNueva.PLU_Mitad2 = lineaNueva.PLU_Aux_Combinado
            lineaNueva.PLU_Aux_Combinado = 0
         Next

         'SUPLEMENTOS
         For Each supDoc As CapaDatos.DsDocumentos.Documentos_SuplementosRow In documento.Lin(4).Select("Linea_Documentos = " & lineaDoc.Linea)
            supNuevo = DirectCast(comanda.Lin(Tabla.Suplementos).NewRow(), CapaDatos.DsComandas.Comandas_SuplementosRow)
            supNuevo.Tipo = lineaNueva.Tipo
            supNuevo.Salon_Barra = lineaNueva.Salon_Barra
            supNuevo.Numero_Referencia = lineaNueva.Numero_Referencia
            supNuevo.Terminal = lineaNueva.Terminal
            supNuevo.Linea_Comandas = lineaNueva.Linea
            supNuevo.Tipo_Desglose = 0
            supNuevo.Linea = comanda.Lineas_MaximoValorEntero(Tabla.Suplementos) + 1
            supNuevo.PLU = supDoc.PLU
            supNuevo.Descripcion = supDoc.Descripcion
            supNuevo.Unidades = signo * supDoc.Unidades
            supNuevo.Precio = supDoc.Precio
            supNuevo.Total_Linea = signo * supDoc.Total_Linea
            supNuevo.Departamento = supDoc.Departamento
            supNuevo.Departamento_Principal = supDoc.Departamento_Principal
            supNuevo.Descripcion_Modificada = False
            supNuevo.Descripcion_Ticket = supDoc.Descripcion
            supNuevo.Descripcion_Display = supDoc.Descripcion
            supNuevo.Descripcion_Cocina = supDoc.Descripcion
            ' Supplements take the main line's VAT code (0 here) and rate.
            supNuevo.Codigo_IVA = lineaNueva.Codigo_IVA
            supNuevo.IVA = lineaNueva.IVA
            supNuevo.Invitacion = supDoc.Invitacion
            supNuevo.Personal = supDoc.Personal
            supNuevo.Regalo = supDoc.Regalo
            supNuevo.Precio_Teorico_Venta = supDoc.Precio_Teorico_Venta
            supNuevo.Precio_Sin_Invita = supDoc.Precio
            supNuevo.PMC = supDoc.PMC
            ' Supplement costs are summed to be taken out of the line cost.
            sumaPMC += supDoc.PMC
            supNuevo.UPC = supDoc.UPC
            sumaUPC += supDoc.UPC
            supNuevo.Numero_Proporcion = supDoc.Num_Proporcion
            supNuevo.Uds_Proporcion = signo * supDoc.Uds_Proporcion
            supNuevo.Es_Proporcion = False
            supNuevo.PLU_Descontar_Proporcion = supDoc.PLU_Descontar_Proporcion
            supNuevo.Imp_Aux = lineaNueva.Imp_Aux
            supNuevo.Nivel_Impresion = lineaNueva.Nivel_Impresion
            supNuevo.Uds_Impre_Cocina = 0
            supNuevo.Suplemento_De_Menu = supDoc.Suplemento_De_Menu
            supNuevo.Linea_Desglose = supDoc.Linea_Desglose
            supNuevo.Puntos_Regalo = signo * supDoc.Puntos_Regalo
            supNuevo.Tipo_Vip = supDoc.Tipo_Vip
            supNuevo.GUID_Item = zGUID.VALOR_NULO
            supNuevo.Comprobante_Emitido = False
            supNuevo.Linea_Aparcada = False
            comanda.Lin(Tabla.Suplementos).Rows.Add(supNuevo)
         Next

         'TRATAMIENTOS
         For Each tratDoc As CapaDatos.DsDocumentos.Documentos_TratamientosRow In documento.Lin(5).Select("Linea_Documentos = " & lineaDoc.Linea)
            tratNuevo = DirectCast(comanda.Lin(Tabla.Tratamientos).NewRow(), CapaDatos.DsComandas.Comandas_TratamientosRow)
            tratNuevo.Tipo = lineaNueva.Tipo
            tratNuevo.Salon_Barra = lineaNueva.Salon_Barra
            tratNuevo.Numero_Referencia = lineaNueva.Numero_Referencia
            tratNuevo.Terminal = lineaNueva.Terminal
            tratNuevo.Linea_Comanda = lineaNueva.Linea
            tratNuevo.Linea = comanda.Lineas_MaximoValorEntero(Tabla.Tratamientos, "Linea") + 1
            tratNuevo.PLU = tratDoc.PLU
            tratNuevo.Descripcion = tratDoc.Descripcion
            tratNuevo.Unidades = signo * tratDoc.Unidades
            tratNuevo.Precio = tratDoc.Precio
            tratNuevo.Total_Linea = signo * tratDoc.Total_Linea
            tratNuevo.Precio_Para_Desglose = tasas.PrecioArticulo(tasas.TerminalCode, tratNuevo.PLU, tarifa)
            tratNuevo.Comprobante_Emitido = False
            tratNuevo.Linea_Aparcada = False
            comanda.Lin(Tabla.Tratamientos).Rows.Add(tratNuevo)

            ' A line with treatments is a treatment line.
            lineaNueva.Tipo_Desglose = 5
         Next

         'LOTES N SERIE
         For Each loteDoc As CapaDatos.DsDocumentos.Documentos_LotesNSerieRow In documento.Lin(6).Select("Linea = " & lineaDoc.Linea)
            loteNuevo = DirectCast(comanda.Lin(Tabla.LotesNSerie).NewRow(), CapaDatos.DsComandas.Comandas_LotesNSerieRow)
            loteNuevo.Tipo = lineaNueva.Tipo
            loteNuevo.Salon_Barra = lineaNueva.Salon_Barra
            loteNuevo.Numero_Referencia = lineaNueva.Numero_Referencia
            loteNuevo.Terminal = lineaNueva.Terminal
            loteNuevo.Linea = lineaNueva.Linea
            loteNuevo.Sublinea = comanda.Lineas_MaximoValorEntero(Tabla.LotesNSerie, "Sublinea") + 1
            loteNuevo.PLU = loteDoc.PLU
            loteNuevo.Unidades = signo * loteDoc.Unidades
            loteNuevo.Lote = loteDoc.Lote
            loteNuevo.N_Serie = loteDoc.N_Serie
            comanda.Lin(Tabla.LotesNSerie).Rows.Add(loteNuevo)

            ' A line with lots is a lot line.
            lineaNueva.Tipo_Desglose = 6
         Next

         'PACKS
         For Each packDoc As CapaDatos.DsDocumentos.Documentos_PacksRow In documento.Lin(7).Select("Linea_Documentos = " & lineaDoc.Linea)
            packNuevo = DirectCast(comanda.Lin(Tabla.Packs).NewRow(), CapaDatos.DsComandas.Comandas_PacksRow)
            packNuevo.Tipo = lineaNueva.Tipo
            packNuevo.Salon_Barra = lineaNueva.Salon_Barra
            packNuevo.Numero_Referencia = lineaNueva.Numero_Referencia
            packNuevo.Terminal = lineaNueva.Terminal
            packNuevo.Linea_Comanda = lineaNueva.Linea
            packNuevo.Linea = comanda.Lineas_MaximoValorEntero(Tabla.Packs, "Linea") + 1
            packNuevo.Grupo = packDoc.Grupo
            packNuevo.PLU = packDoc.PLU
            packNuevo.Descripcion = packDoc.Descripcion
            packNuevo.Descripcion_Ticket = packDoc.Descripcion
            packNuevo.Descripcion_Cocina = packDoc.Descripcion
            packNuevo.Unidades = signo * packDoc.Unidades
            packNuevo.Precio = packDoc.Precio
            packNuevo.Suplemento = 0
            packNuevo.Total_Linea = packDoc.Total_Linea
            packNuevo.Precio_Para_Desglose = tasas.PrecioArticulo(tasas.TerminalCode, packNuevo.PLU, tarifa)
            packNuevo.SumarPrecio = packDoc.SumarPrecio
            packNuevo.Uds_Impre_Cocina = 0
            packNuevo.Precio_Para_Desglose = tasas.PrecioArticulo(tasas.TerminalCode, packDoc.PLU, tarifa)
            packNuevo.GUID_Item = zGUID.VALOR_NULO
            packNuevo.Comprobante_Emitido = False
            packNuevo.Linea_Aparcada = False
            comanda.Lin(Tabla.Packs).Rows.Add(packNuevo)

            ' Packs are the last kind set, so they win over the others.
            lineaNueva.Tipo_Desglose = 7
         Next

         ' Example: lineaDoc.PMC 12.00, sumaPMC 2.00 and Unidades 2 give (12.00 − 2.00) / 2 =
         ' 5.00.
         lineaNueva.PMC = (lineaDoc.PMC - Math.Sign(lineaNueva.Unidades) * sumaPMC) / lineaNueva.Unidades
         lineaNueva.UPC = (lineaDoc.UPC - Math.Sign(lineaNueva.Unidades) * sumaUPC) / lineaNueva.Unidades

         ' The line is added after its children.
         comanda.Lin(Tabla.Lineas).Rows.Add(lineaNueva)
      Next
   End Sub

#Region "Líneas, totales y estado de la comanda"
   ''' <summary>
   ''' The Estado given to payments that have gone to an invoice of delivery notes, so that the
   ''' delivery note itself no longer takes them (documents take payments in Estado 0).
   ''' </summary>
   Private Const EstadoPagoFacturado As Integer = 3

   ''' <summary>
   ''' Most lines an order can hold.
   ''' </summary>
   Private Const MaxLineas As Integer = 999

   ''' <summary>
   ''' A new order starts with every field defined: 0, "", False, the minimum date or the empty
   ''' GUID, prices with VAT included, shift 1, dated today and opened now.
   ''' </summary>
   Protected Overrides Sub ValoresInicialesCabecera(ByRef Registro As DataRow)
      ' InitializeRow fills only null fields, so the four assignments after it replace its zero
      ' and minimum-date defaults; reversing the order would leave them at 0 and the minimum date.
      InitializeRow(Registro)
      Cabecera.IVA_Incluido = True
      Cabecera.Turno = 1
      Cabecera.Fecha = Date.Today
      Cabecera.Hora_Apertura = Date.Now
   End Sub

   Protected Overrides Sub ValoresInicialesLineas(nTabla As Integer, ByRef dr As DataRow)
      ' A new line takes the order's key (Tipo, Salon_Barra, Numero_Referencia, Terminal).
      If Cab.Rows.Count > 0 Then ClavePrimariaLineas_AsignarValoresCabecera(dr)
      ' Main lines get the line-specific defaults on top of the type defaults; every other table
      ' gets only the type defaults.
      If nTabla = Tabla.Lineas Then
         InitializeLineRow(DirectCast(dr, CapaDatos.DsComandas.Comandas_LineasRow))
      Else
         InitializeRow(dr)
      End If
   End Sub

   ''' <summary>
   ''' Gives every empty field of an order line its initial value, as a line the order screen
   ''' starts from: sub-table 1, entered now, prices that may be changed.
   ''' </summary>
   Public Shared Sub InitializeLineRow(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow)
      ' Nueva must be read before InitializeRow, which fills Hora with the minimum date and would
      ' make every row look already entered.
      Dim Nueva As Boolean = Linea.IsNull("Hora")
      InitializeRow(Linea)
      ' Only a row that had no Hora gets the current time, sub-table 1, a changeable price and
      ' Tipo_Precio_Cons -1; a row already holding values keeps them.
      If Nueva Then
         Linea.Hora = Date.Now
         Linea.Submesa = 1
         Linea.Precio_Modificable = True
         Linea.Tipo_Precio_Cons = -1
      End If
   End Sub

   ''' <summary>
   ''' Fills the empty fields of a row: numbers 0, text "", flags False, dates the minimum date and
   ''' binary fields the empty GUID.
   ''' </summary>
   Private Shared Sub InitializeRow(ByVal Fila As DataRow)
      ' Non-null fields are left alone, so calling this on a filled row changes nothing. Columns
      ' of types not listed below stay null.
      For Each Columna As DataColumn In Fila.Table.Columns
         If Not Fila.IsNull(Columna) Then Continue For
         Dim Tipo As Type = Columna.DataType
         If Tipo Is GetType(String) Then
            Fila(Columna) = ""
         ElseIf Tipo Is GetType(Boolean) Then
            Fila(Columna) = False
         ElseIf Tipo Is GetType(Date) Then
            Fila(Columna) = zSQL.FechaMinima
         ElseIf Tipo Is GetType(Byte()) Then
            Fila(Columna) = zGUID.VALOR_NULO
         ElseIf Tipo Is GetType(Decimal) OrElse Tipo Is GetType(Integer) OrElse Tipo Is GetType(Short) OrElse Tipo Is GetType(Long) OrElse Tipo Is GetType(Double) Then
            ' Convert.ChangeType gives a zero of the column's own type, for example a Decimal 0
            ' for a Decimal column.
            Fila(Columna) = Convert.ChangeType(0, Tipo)
         End If
      Next
   End Sub

   ''' <summary>
   ''' Starts a new, empty order in memory (its key and header are set by the caller).
   ''' </summary>
   Public Sub NuevaComanda()
      ' The key starts at zero in all four parts; the caller sets the real key on the header
      ' afterwards.
      MyBase.Nuevo(0, 0, 0, 0)
   End Sub

   ''' <summary>
   ''' Opens the order of a table or bar (Tipo, Salon, Referencia, Terminal) for this terminal:
   ''' the stored one when it exists, else a new one dated Fecha in shift Turno with the price
   ''' list Tarifa. False with Mensaje when another terminal holds it.
   ''' </summary>
   Public Function AbrirComanda(ByVal Tipo As ModTiposTpv.TiposComanda, ByVal Salon As Decimal, ByVal Referencia As Decimal, ByVal Terminal As Decimal,
                       ByVal Fecha As Date, ByVal Turno As Integer, ByVal Tarifa As Decimal, ByRef Mensaje As String) As Boolean
      ' Leer_o_Nuevo_ConBloqueo reads or creates the order with a lock; on failure
      ' CadenaExcepcion, when not empty, becomes the message, otherwise translation 6603.
      If Not Leer_o_Nuevo_ConBloqueo(CInt(Tipo), Salon, Referencia, Terminal) Then
         Mensaje = If(CadenaExcepcion <> "", CadenaExcepcion, Traducs.Traducs.Traduc(6603))
         Return False
      End If
      ' An order that already has lines keeps its date, shift and price type; only one with no
      ' lines takes the values passed in.
      If Not TieneLineas Then
         Cabecera.Fecha = Fecha
         Cabecera.Turno = Turno
         Cabecera.Tipo_Precio_Comanda = Tarifa
      End If
      ' Orders of type Mesa record the reference as the table number.
      If Tipo = ModTiposTpv.TiposComanda.Mesa Then Cabecera.Mesa = Referencia
      Return True
   End Function

   ''' <summary>
   ''' Locks the stored order while it is split, billed or moved.
   ''' </summary>
   Public Sub BloquearComanda()
      Bloquear()
   End Sub

   ''' <summary>
   ''' Releases the order: its lock ends and the data is cleared.
   ''' </summary>
   Public Sub LiberarBloqueo()
      ' The lock is released before the data is cleared.
      Desbloquear()
      Limpiar()
   End Sub

   ''' <summary>
   ''' Deletes the stored order (it has been billed or moved as a whole).
   ''' </summary>
   Public Sub BorrarComandaGuardada()
      ' The stored order is deleted only when one was loaded; the lock is released in either case.
      If HayDatos() Then Borrar(False, True, True)
      Desbloquear()
   End Sub

   ''' <summary>
   ''' Saves the order as it stands.
   ''' </summary>
   Public Sub GuardarComanda()
      ' Saves with the same base call Grabar used throughout the class, with the first flag False.
      Grabar(False, False, True, True)
   End Sub

   ''' <summary>
   ''' The order this one is checked against (itself), and whether a header belongs to an order
   ''' still open (Estado 0).
   ''' </summary>
   Public ReadOnly Property Comprobaciones As Order2
      Get
         ' Returns the object itself, so a call such as otra.Comprobaciones.EsCabeceraAbierta
         ' checks otra's header.
         Return Me
      End Get
   End Property

   Public Function EsCabeceraAbierta(ByVal Cab As CapaDatos.DsComandas.Comandas_CabeceraRow) As Boolean
      ' A Nothing header counts as not open.
      Return Cab IsNot Nothing AndAlso Cab.Estado = 0
   End Function

   ''' <summary>
   ''' The key the kitchen monitor knows the order by.
   ''' </summary>
   Public ReadOnly Property ClaveMonitor As String
      Get
         ' Example: Tipo 1, room 0, reference 12, terminal 3 give "1-0-12-3".
         Return String.Format("{0}-{1}-{2}-{3}", Cabecera.Tipo, Cabecera.Salon_Barra, Cabecera.Numero_Referencia, Cabecera.Terminal)
      End Get
   End Property

   ''' <summary>
   ''' Recomputes one line: units by price plus the supplements, less the first discount (a
   ''' percentage or a fixed amount) and the second (a percentage of what is left), and its points.
   ''' </summary>
   Public Sub UpdateLineTotals(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow)
      ' Worked example: 4 units at 2.50 with no supplement give 10.00; a 10 % first discount gives
      ' 1.00; a 5 % second discount on the remaining 9.00 gives 0.45; Total_Linea is 8.55. Each
      ' amount is rounded with FPrecioParaTotal before the next step uses it.
      Linea.Total_Sin_Dto_Linea = zDecimales.FPrecioParaTotal(Linea.Unidades * Linea.Precio + Linea.Suplemento)
      ' A fixed-amount first discount is kept as stored and only the second discount is recomputed
      ' around it.
      If Linea.Dto1_De_Pct Then
         Linea.Dto1_Importe = zDecimales.FPrecioParaTotal(Linea.Total_Sin_Dto_Linea * Linea.Dto1_Pct / 100)
      End If
      Linea.Dto2_Importe = zDecimales.FPrecioParaTotal((Linea.Total_Sin_Dto_Linea - Linea.Dto1_Importe) * Linea.Dto2_Pct / 100)
      Linea.Total_Linea = Linea.Total_Sin_Dto_Linea - Linea.Dto1_Importe - Linea.Dto2_Importe
      ' Line points are units × points per article; gift points add the supplements' gift points
      ' once, not per unit.
      Linea.Total_Puntos_Linea = Linea.Unidades * Linea.Puntos_PLU
      Linea.Total_Puntos_Regalo = Linea.Unidades * Linea.Puntos_Regalo + Linea.Puntos_Regalo_Suplemento
   End Sub

   ''' <summary>
   ''' Recomputes one supplement: units by price.
   ''' </summary>
   Public Sub UpdateSupplementTotals(ByVal Suplemento As CapaDatos.DsComandas.Comandas_SuplementosRow)
      ' The supplement total is units × price, rounded; it is what SumarSuplementos later adds
      ' into the line.
      Suplemento.Total_Linea = zDecimales.FPrecioParaTotal(Suplemento.Unidades * Suplemento.Precio)
   End Sub

   ''' <summary>
   ''' The sums of a line's supplements: their totals, their totals before an invitation and their
   ''' gift points.
   ''' </summary>
   Private Sub SumarSuplementos(ByVal Suplementos() As CapaDatos.DsComandas.Comandas_SuplementosRow, ByRef Suma As Decimal, ByRef SumaSinInvita As Decimal, ByRef PuntosRegalo As Decimal)
      ' The outputs are reset first, so an empty array gives zeros.
      Suma = 0
      SumaSinInvita = 0
      PuntosRegalo = 0
      For Each Suplemento As CapaDatos.DsComandas.Comandas_SuplementosRow In Suplementos
         ' Suma adds each supplement's stored Total_Linea, so UpdateSupplementTotals must have run
         ' on any changed supplement before this.
         Suma += Suplemento.Total_Linea
         ' The without-invitation sum is recomputed from units and Precio_Sin_Invita, not read
         ' from a stored field.
         SumaSinInvita += zDecimales.FPrecioParaTotal(Suplemento.Unidades * Suplemento.Precio_Sin_Invita)
         PuntosRegalo += Suplemento.Puntos_Regalo
      Next
   End Sub

   ''' <summary>
   ''' Takes a line into the order (when it is not in it yet), recomputes it with its supplements
   ''' and, unless SinTotalizar, the order totals.
   ''' </summary>
   Public Sub RegisterLine(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow, Optional ByVal SinTotalizar As Boolean = False)
      ' A line not yet in the table is added first, so the supplement lookup and the totals below
      ' see it.
      If Linea.RowState = DataRowState.Detached Then Lin(Tabla.Lineas).Rows.Add(Linea)
      ' Without a supplement table, or with no supplements for the line, the line keeps its
      ' current supplement sums.
      If Lin(Tabla.Suplementos) IsNot Nothing Then
         ' zSQL.Numero formats the line number for the filter expression.
         Dim Suplementos() As CapaDatos.DsComandas.Comandas_SuplementosRow = DirectCast(Lin(Tabla.Suplementos).Select("Linea_Comandas = " & zSQL.Numero(Linea.Linea)), CapaDatos.DsComandas.Comandas_SuplementosRow())
         If Suplementos.Length > 0 Then
            SumarSuplementos(Suplementos, Linea.Suplemento, Linea.Suplemento_Sin_Invita, Linea.Puntos_Regalo_Suplemento)
         End If
      End If
      ' The line is recomputed in all cases, with or without supplements.
      UpdateLineTotals(Linea)
      ' Passing SinTotalizar True lets a caller register several lines and total the order once.
      If Not SinTotalizar Then TotalizarComanda_Ajustes()
   End Sub

   ''' <summary>
   ''' Writes a line or a supplement into its table with its totals recomputed.
   ''' </summary>
   Public Sub Escribir_Tabla(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow)
      ' Only the line's own totals are recomputed; its supplement sums and the order totals are
      ' left as they are.
      If Linea.RowState = DataRowState.Detached Then Lin(Tabla.Lineas).Rows.Add(Linea)
      UpdateLineTotals(Linea)
   End Sub

   ''' <summary>
   ''' A supplement not yet in its table is added and its total recomputed; its line is not updated.
   ''' </summary>
   Public Sub Escribir_Tabla(ByVal Suplemento As CapaDatos.DsComandas.Comandas_SuplementosRow)
      If Suplemento.RowState = DataRowState.Detached Then Lin(Tabla.Suplementos).Rows.Add(Suplemento)
      UpdateSupplementTotals(Suplemento)
   End Sub

   ''' <summary>
   ''' Recomputes the order: the line total, the discount and surcharge (from their percentages
   ''' when they are given as one), the VAT breakdown in up to five rates, the total, the total with
   ''' tip, the number of items and the points.
   ''' </summary>
   Public Sub TotalizarComanda_Ajustes()
      ' Everything is rebuilt from the lines each time, so the header never depends on its
      ' previous totals.
      Dim TotalLineas As Decimal = 0
      Dim Bultos As Decimal = 0
      Dim Puntos As Decimal = 0
      Dim Dinero As New zClsDinero()
      ' Deleted lines are skipped by Select().
      For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select()
         TotalLineas += Linea.Total_Linea
         Bultos += Linea.Unidades
         Puntos += Linea.Total_Puntos_Linea
         ' Each line's total goes into the VAT accumulator with its own code and rate, in the
         ' header's VAT mode.
         Dinero.SumarDinero(New zClsDineroUnitario(Linea.Total_Linea, Linea.Codigo_IVA, Linea.IVA, Cabecera.IVA_Incluido))
      Next

      With Cabecera
         .Total_Lineas = TotalLineas
         .Total_Bultos = Bultos
         .Puntos_Obtenidos = Puntos
         .Dto_Base = TotalLineas
         ' A fixed-amount discount keeps its stored value.
         If .Dto_De_Pct Then .Dto_Total = zDecimales.FPrecioParaTotal(TotalLineas * .Dto_Pct / 100)
         .Recargo_Base = TotalLineas - .Dto_Total
         ' A fixed-amount surcharge keeps its stored value.
         If .Recargo_De_Pct Then .Recargo_Total = zDecimales.FPrecioParaTotal(.Recargo_Base * .Recargo_Pct / 100)

         ' The net surcharge less discount is added only when there is at least one rate; an order
         ' with no lines keeps it out of the VAT slots.
         If .Recargo_Total - .Dto_Total <> 0 AndAlso Dinero.NumeroIvas > 0 Then Dinero.SumarDinero(.Recargo_Total - .Dto_Total)
         ' Rates are sorted before being placed in the five slots, so slot order follows the sort,
         ' not the line order.
         Dinero.OrdenarPorIva()

         Dim Codigos() As Decimal = {0, 0, 0, 0, 0}
         Dim Ivas() As Decimal = {0, 0, 0, 0, 0}
         Dim Bases() As Decimal = {0, 0, 0, 0, 0}
         Dim Cuotas() As Decimal = {0, 0, 0, 0, 0}
         ' Each rate found fills one slot.
         For i As Integer = 0 To Dinero.NumeroIvas - 1
            ' More than five rates are added to the fifth slot.
            Dim k As Integer = Math.Min(i, 4)
            ' Beyond five rates the fifth slot adds up the bases and amounts, while its code and
            ' rate are those of the last rate placed. Example: with seven rates, slots 1 to 4 hold
            ' rates 1 to 4 and slot 5 holds the sums of rates 5 to 7 labelled with rate 7.
            Codigos(k) = Dinero.Desglose(i).CodigoIva
            Ivas(k) = Dinero.Desglose(i).Iva
            Bases(k) += zDecimales.FPrecioParaTotal(Dinero.Desglose(i).ValorBase)
            Cuotas(k) += zDecimales.FPrecioParaTotal(Dinero.Desglose(i).ValorIva)
         Next
         .Codigo_IVA1 = Codigos(0) : .IVA1 = Ivas(0) : .Base1 = Bases(0) : .Importe_IVA1 = Cuotas(0)
         .Codigo_IVA2 = Codigos(1) : .IVA2 = Ivas(1) : .Base2 = Bases(1) : .Importe_IVA2 = Cuotas(1)
         .Codigo_IVA3 = Codigos(2) : .IVA3 = Ivas(2) : .Base3 = Bases(2) : .Importe_IVA3 = Cuotas(2)
         .Codigo_IVA4 = Codigos(3) : .IVA4 = Ivas(3) : .Base4 = Bases(3) : .Importe_IVA4 = Cuotas(3)
         .Codigo_IVA5 = Codigos(4) : .IVA5 = Ivas(4) : .Base5 = Bases(4) : .Importe_IVA5 = Cuotas(4)

         ' The total is the sum of the rounded bases and VAT amounts, so each slot's rounding
         ' carries into it; CambiarPreciosIvaIncluido compares this figure before and after a mode
         ' change.
         .Total_Comanda = Bases.Sum() + Cuotas.Sum()
         ' The tip is added on top of the order total.
         .Total_Con_Propina = .Total_Comanda + .Propina
      End With
   End Sub

   ''' <summary>
   ''' The surcharge of the order, as a percentage or a fixed amount; the order is recomputed.
   ''' </summary>
   Public Sub AsignarRecargo(ByVal Valor As Decimal, ByVal EsPorcentaje As Boolean)
      ' A fixed amount resets the percentage to 0 so a later switch back to percentage mode does
      ' not reuse an old rate.
      Cabecera.Recargo_De_Pct = EsPorcentaje
      If EsPorcentaje Then
         Cabecera.Recargo_Pct = Valor
      Else
         ' With a fixed surcharge the percentage is cleared.
         Cabecera.Recargo_Pct = 0
         Cabecera.Recargo_Total = Valor
      End If
      TotalizarComanda_Ajustes()
   End Sub

   ''' <summary>
   ''' The discount of the order, as a percentage or a fixed amount; the order is recomputed.
   ''' </summary>
   Public Sub AsignarDescuento(ByVal Valor As Decimal, ByVal EsPorcentaje As Boolean)
      ' Same rules as AsignarRecargo for the discount.
      Cabecera.Dto_De_Pct = EsPorcentaje
      If EsPorcentaje Then
         Cabecera.Dto_Pct = Valor
      Else
         Cabecera.Dto_Pct = 0
         Cabecera.Dto_Total = Valor
      End If
      TotalizarComanda_Ajustes()
   End Sub

   ''' <summary>
   ''' The surcharge percentage of the room the order moves to.
   ''' </summary>
   Public Sub AsignarRecargoSalon(ByVal Porcentaje As Decimal)
      ' A room surcharge is always a percentage.
      AsignarRecargo(Porcentaje, True)
   End Sub

   ''' <summary>
   ''' The tip of the order; the total with tip is recomputed.
   ''' </summary>
   Public Sub [mod](ByVal Propina As Decimal)
      ' Only the total with tip is updated; Total_Comanda stays as it is.
      Cabecera.Propina = Propina
      Cabecera.Total_Con_Propina = Cabecera.Total_Comanda + Propina
   End Sub

   ''' <summary>
   ''' The discount the customer has agreed, as the order's discount percentage.
   ''' </summary>
   Private Sub AsignarDescuentoPactado(ByVal Porcentaje As Decimal)
      ' A zero percentage leaves the current discount, whether percentage or fixed.
      If Porcentaje <> 0 Then
         Cabecera.Dto_De_Pct = True
         Cabecera.Dto_Pct = Porcentaje
      End If
   End Sub

   ''' <summary>
   ''' The number of covers of the order.
   ''' </summary>
   Public Sub AsignarComensales(ByVal Comensales As Decimal)
      Cabecera.Comensales = Comensales
   End Sub

   ''' <summary>
   ''' The cancellations reference of the order.
   ''' </summary>
   Public Sub AsignarReferenciaAnulaciones(ByVal Referencia As Decimal)
      Cabecera.NumeroReferenciaAnulaciones = Referencia
   End Sub

   ''' <summary>
   ''' Copies the customer of another order into this one; a relations code given goes to the lines
   ''' that have none.
   ''' </summary>
   Public Sub CopiarCliente(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal NombreFiscalLargo As String, ByVal SubCliente As Decimal, ByVal NombreSubCliente As String,
                  ByVal Direccion As String, ByVal CP As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal Pais As String, ByVal TelFijo As String,
                  ByVal TelMovil As String, ByVal Email As String, ByVal CIF As String, ByVal TipoDocumento As Decimal, ByVal PaisResidencia As Integer,
                  ByVal RelacionesPublicas As Decimal, ByVal ClientePago As Decimal)
      With Cabecera
         .Codigo_Cliente = Codigo
         .Nombre_Cliente = Nombre
         .Nombre_Fiscal_Largo = NombreFiscalLargo
         .SubCliente = SubCliente
         .Nombre_SubCliente = NombreSubCliente
         .Direccion_Entrega = Direccion
         .CP_Cliente = CP
         .Poblacion_Cliente = Poblacion
         .Provincia_Cliente = Provincia
         .Pais_Cliente = Pais
         .Tel_Fijo_Cliente = TelFijo
         .Tel_Movil_Cliente = TelMovil
         .Email_Cliente = Email
         .CIF_Cliente = CIF
         .TipoDocumento_Cliente = TipoDocumento
         .PaisResidencia_Cliente = PaisResidencia
         .Codigo_Cliente_Pago = ClientePago
      End With
      ' A relations code is written only to lines that have none; lines already carrying one keep
      ' it.
      If RelacionesPublicas <> 0 Then
         For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select("RelacionesPublicas = 0")
            Linea.RelacionesPublicas = RelacionesPublicas
         Next
      End If
   End Sub

   ''' <summary>
   ''' Copies the marketplace of another order's header.
   ''' </summary>
   Public Sub CopiarMarketplace(ByVal Origen As CapaDatos.DsComandas.Comandas_CabeceraRow)
      ' Only the three marketplace fields are copied.
      Cabecera.Market = Origen.Market
      Cabecera.MarketName = Origen.MarketName
      Cabecera.IdMarketplace = Origen.IdMarketplace
   End Sub

   ''' <summary>
   ''' The order's description for its document (the header's first note).
   ''' </summary>
   Public Sub SetDocumentDescription(ByVal Descripcion As String)
      ' A Nothing description is stored as an empty string.
      Cabecera.Nota_Cabecera1 = If(Descripcion, "")
   End Sub

   ''' <summary>
   ''' Appends Linea to the array Lineas (created when it is Nothing).
   ''' </summary>
   Public Shared Sub AgregarLineaArray(ByRef Lineas() As CapaDatos.DsComandas.Comandas_LineasRow, ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow)
      ' A Nothing array becomes a one-element array.
      If Lineas Is Nothing Then
         ReDim Lineas(0)
      Else
         ' ReDim Preserve to the current length adds one slot. Example: an array of 2 gets upper
         ' bound 2, so Length is 3 and the new line goes in index 2.
         ReDim Preserve Lineas(Lineas.Length)
      End If
      Lineas(Lineas.Length - 1) = Linea
   End Sub

   ''' <summary>
   ''' The last line of sub-table Submesa (every sub-table when it is 0), Nothing when it has none.
   ''' </summary>
   Public Function UltimaLineaSubmesa(ByVal Submesa As Integer) As CapaDatos.DsComandas.Comandas_LineasRow
      ' Sorting by Linea DESC puts the highest-numbered line first.
      Dim Filas() As DataRow = Lin(Tabla.Lineas).Select(FiltroSubmesa(Submesa), "Linea DESC")
      If Filas.Length = 0 Then Return Nothing
      Return DirectCast(Filas(0), CapaDatos.DsComandas.Comandas_LineasRow)
   End Function

   ''' <summary>
   ''' The number of lines of sub-table Submesa (every sub-table when it is 0).
   ''' </summary>
   Public Function NumeroLineasSubmesa(ByVal Submesa As Integer) As Integer
      Return Lin(Tabla.Lineas).Select(FiltroSubmesa(Submesa)).Length
   End Function

   Private Shared Function FiltroSubmesa(ByVal Submesa As Integer) As String
      ' Zero or negative numbers select every sub-table through an empty filter.
      If Submesa <= 0 Then Return ""
      Return "Submesa = " & Submesa
   End Function

   ''' <summary>
   ''' The highest sub-table number of the order, and how many sub-tables it has.
   ''' </summary>
   Public Function MayorSubmesa() As Integer
      ' With no lines the result is 0.
      Dim Maximo As Integer = 0
      For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select()
         Maximo = Math.Max(Maximo, Linea.Submesa)
      Next
      Return Maximo
   End Function

   Public ReadOnly Property NumeroSubmesas As Integer
      Get
         ' Distinct sub-table numbers among current lines.
         Dim Submesas As New HashSet(Of Integer)
         For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select()
            Submesas.Add(Linea.Submesa)
         Next
         Return Submesas.Count
      End Get
   End Property

   ''' <summary>
   ''' True when the order is split into more than one sub-table.
   ''' </summary>
   Public ReadOnly Property TieneVariasSubmesas As Boolean
      Get
         ' A single sub-table, or none, gives False.
         Return NumeroSubmesas > 1
      End Get
   End Property

   ''' <summary>
   ''' The order of sub-table Submesa alone: a copy of this order holding only its lines.
   ''' </summary>
   Public Function ExtraerSubmesa(ByVal Submesa As Integer) As Order2
      Dim Parte As New Order2(True, True, True, True, True, True, True, True, True)
      ' The whole order is copied first, then lines of other sub-tables are removed with their
      ' children, and the part is totalled on its own.
      zDatos.CopiaMto(Parte, Me)
      For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Parte.Lin(Tabla.Lineas).Select("Submesa <> " & Submesa)
         Parte.QuitarLinea(Linea)
      Next
      ' The part's header totals cover only its remaining lines.
      Parte.TotalizarComanda_Ajustes()
      Return Parte
   End Function

   ''' <summary>
   ''' Puts back the lines of sub-table Submesa as they are in Parte.
   ''' </summary>
   Public Sub RestaurarSubmesa(ByVal Submesa As Integer, ByVal Parte As Order2)
      ' The current lines of the sub-table are removed before the part's lines are copied back, so
      ' nothing is doubled.
      QuitarSubmesa(Submesa)
      For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Parte.Lin(Tabla.Lineas).Select()
         ' Each line is copied with the part's own VAT mode, code and rate, so no price is
         ' converted when both orders share the mode; the copied lines get new numbers.
         TraspasoRecibirLinea(Parte, Linea, Parte.Cabecera.IVA_Incluido, Linea.Codigo_IVA, Linea.IVA, Submesa)
      Next
      TotalizarComanda_Ajustes()
   End Sub

   ''' <summary>
   ''' Takes the lines of sub-table Submesa out of the order.
   ''' </summary>
   Public Sub QuitarSubmesa(ByVal Submesa As Integer)
      ' Each line goes with its children through QuitarLinea.
      For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select("Submesa = " & Submesa)
         QuitarLinea(Linea)
      Next
   End Sub

   ''' <summary>
   ''' Moves the lines of sub-table Desde (every line when it is -1) to sub-table Hasta.
   ''' </summary>
   Public Sub MoverSubmesa(ByVal Hasta As Integer, ByVal Desde As Integer)
      ' A negative Desde moves every line; the numbers themselves stay the same.
      For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select(If(Desde < 0, "", "Submesa = " & Desde))
         Linea.Submesa = Hasta
      Next
   End Sub

   ''' <summary>
   ''' Takes a line out of the order with everything that hangs from it.
   ''' </summary>
   Public Sub QuitarLinea(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow)
      ' Children are deleted through the link column each table uses: Linea_Comandas for comments
      ' and supplements, Linea_Comanda for menus, fast food, treatments and packs, Linea for lots.
      Dim Numero As String = zSQL.Numero(Linea.Linea)
      ' Tables not linked in this order are skipped.
      For Each t As Tabla In {Tabla.Comentarios, Tabla.Suplementos}
         If Lin(t) Is Nothing Then Continue For
         For Each Fila As DataRow In Lin(t).Select("Linea_Comandas = " & Numero)
            Fila.Delete()
         Next
      Next
      For Each t As Tabla In {Tabla.Menus, Tabla.Fastfood, Tabla.Tratamientos, Tabla.Packs}
         If Lin(t) Is Nothing Then Continue For
         For Each Fila As DataRow In Lin(t).Select("Linea_Comanda = " & Numero)
            Fila.Delete()
         Next
      Next
      If Lin(Tabla.LotesNSerie) IsNot Nothing Then
         For Each Fila As DataRow In Lin(Tabla.LotesNSerie).Select("Linea = " & Numero)
            Fila.Delete()
         Next
      End If
      ' A detached row cannot be deleted and an already deleted one needs nothing, so only
      ' attached rows are deleted; deleted rows stay in the table but Select() skips them.
      If Linea.RowState <> DataRowState.Detached AndAlso Linea.RowState <> DataRowState.Deleted Then Linea.Delete()
   End Sub

   ''' <summary>
   ''' A line of another order received without the kitchen list and line number (see the full
   ''' form).
   ''' </summary>
   Public Sub TraspasoRecibirLinea(ComandaOrigen As Order2, LineaComanda As CapaDatos.DsComandas.Comandas_LineasRow, IvaIncluidoOriginal As Boolean, CodIvaDestino As Decimal, IvaDestino As Decimal, SubmesaDestino As Integer)
      Dim NumeroLinea As Integer
      ' Passes no kitchen list and -1 as forced number, so the line takes the next free number.
      TraspasoRecibirLinea(ComandaOrigen, LineaComanda, IvaIncluidoOriginal, CodIvaDestino, IvaDestino, SubmesaDestino, Nothing, -1D, NumeroLinea)
   End Sub

   ''' <summary>
   ''' Adds the payments of another order (Pagos) to this one.
   ''' </summary>
   Public Sub AgregarPagosComanda(ByVal Pagos As DataTable)
      ' Nothing is copied when there are no payments or this order has no payment table.
      If Pagos Is Nothing OrElse Lin(Tabla.Pagos) Is Nothing Then Return
      For Each Origen As CapaDatos.DsComandas.Comandas_PagosRow In Pagos.Select()
         Dim Pago As CapaDatos.DsComandas.Comandas_PagosRow = DirectCast(Lin(Tabla.Pagos).NewRow(), CapaDatos.DsComandas.Comandas_PagosRow)
         zDatos.CopiaDataRow(Pago, Origen)
         Pago.Tipo = Cabecera.Tipo
         Pago.Salon_Barra = Cabecera.Salon_Barra
         Pago.Numero_Referencia = Cabecera.Numero_Referencia
         Pago.Terminal = Cabecera.Terminal
         ' Each copied payment gets the next payment number in this order.
         Pago.Linea = MyBase.Lineas_MaximoValorEntero(Tabla.Pagos) + 1
         Lin(Tabla.Pagos).Rows.Add(Pago)
      Next
   End Sub

   ''' <summary>
   ''' The payments already made (Estado 0).
   ''' </summary>
   Public ReadOnly Property PaidAmount As Decimal
      Get
         Dim Total As Decimal = 0
         ' Without a payment table the amount paid is 0.
         If Lin(Tabla.Pagos) Is Nothing Then Return 0
         ' Only payments in Estado 0 count.
         For Each Pago As CapaDatos.DsComandas.Comandas_PagosRow In Lin(Tabla.Pagos).Select("Estado = 0")
            Total += Pago.Importe
         Next
         Return Total
      End Get
   End Property

   ''' <summary>
   ''' True once the order has payments: its document has been started.
   ''' </summary>
   Public ReadOnly Property BolDocumIniciado As Boolean
      Get
         ' True only when at least one payment is in Estado 0.
         Return Lin(Tabla.Pagos) IsNot Nothing AndAlso Lin(Tabla.Pagos).Select("Estado = 0").Length > 0
      End Get
   End Property

   ''' <summary>
   ''' True when the payments cover the whole order.
   ''' </summary>
   Public ReadOnly Property PagosCubrenTotal As Boolean
      Get
         ' Example: payments 30.00 against a total with tip of 30.00 give True; 29.99 gives False.
         Return BolDocumIniciado AndAlso PaidAmount >= Cabecera.Total_Con_Propina
      End Get
   End Property

   ''' <summary>
   ''' The number of lines of the order.
   ''' </summary>
   Public ReadOnly Property NumeroLineas As Integer
      Get
         ' Deleted lines are not counted.
         Return Lin(Tabla.Lineas).Select().Length
      End Get
   End Property

   ''' <summary>
   ''' True when the order holds lines brought by the ordering server, which stay with it.
   ''' </summary>
   Public ReadOnly Property TieneLineasServidor As Boolean
      Get
         ' Counts lines with Jalsavelnda set.
         Return Lin(Tabla.Lineas).Select("Jalsavelnda = True").Length > 0
      End Get
   End Property

   ''' <summary>
   ''' True when the order holds parked lines.
   ''' </summary>
   Public ReadOnly Property TieneLineasAparcadas As Boolean
      Get
         Return Lin(Tabla.Lineas).Select("Linea_Aparcada = True").Length > 0
      End Get
   End Property

   ''' <summary>
   ''' Payments still pending (to collect, or refunds), and lines of the kinds that leave something
   ''' pending: vouchers, deposits, entries, another customer's invoice, returns and recharges.
   ''' </summary>
   Public ReadOnly Property HasCashPending As Boolean
      Get
         ' Cash pending is a pending payment with Devolucion 0; credit pending is one with any
         ' other Devolucion.
         Return Lin(Tabla.Pagos) IsNot Nothing AndAlso Lin(Tabla.Pagos).Select(String.Format("Estado = {0} AND Devolucion = 0", CInt(Tpv.Cobros.EstadosCobros.Pendiente))).Length > 0
      End Get
   End Property

   Public ReadOnly Property HasCreditPending As Boolean
      Get
         Return Lin(Tabla.Pagos) IsNot Nothing AndAlso Lin(Tabla.Pagos).Select(String.Format("Estado = {0} AND Devolucion <> 0", CInt(Tpv.Cobros.EstadosCobros.Pendiente))).Length > 0
      End Get
   End Property

   Public ReadOnly Property HasPendingVouchers As Boolean
      Get
         ' Each of these properties tests a single field: a voucher type, a deposit, an entry, a
         ' paying customer, negative units, or a recharge type.
         Return Lin(Tabla.Lineas).Select("Tipo_Bono <> 0").Length > 0
      End Get
   End Property

   Public ReadOnly Property HasPendingDeposits As Boolean
      Get
         Return Lin(Tabla.Lineas).Select("Encargo <> 0").Length > 0
      End Get
   End Property

   Public ReadOnly Property HasPendingReservations As Boolean
      Get
         Return Lin(Tabla.Lineas).Select("Entrada = True").Length > 0
      End Get
   End Property

   Public ReadOnly Property HasPendingInvoices As Boolean
      Get
         Return Cabecera.Codigo_Cliente_Pago <> 0
      End Get
   End Property

   Public ReadOnly Property HasPendingReturns As Boolean
      Get
         ' Any line with negative units counts as a return.
         Return Lin(Tabla.Lineas).Select("Unidades < 0").Length > 0
      End Get
   End Property

   Public ReadOnly Property HasPendingTransfers As Boolean
      Get
         Return Lin(Tabla.Lineas).Select("Tipo_Recarga <> 0").Length > 0
      End Get
   End Property

   ''' <summary>
   ''' True when the order holds lots or serial numbers.
   ''' </summary>
   Public ReadOnly Property HasBatches As Boolean
      Get
         ' Without a lot table the result is False.
         Return Lin(Tabla.LotesNSerie) IsNot Nothing AndAlso Lin(Tabla.LotesNSerie).Select().Length > 0
      End Get
   End Property

   ''' <summary>
   ''' True when the lines carry more VAT rates than a document holds (five).
   ''' </summary>
   Public Function HasTooManyVatRates() As Boolean
      ' Distinct rates are counted, not codes; two codes with the same rate count once.
      Dim Ivas As New HashSet(Of Decimal)
      For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select()
         Ivas.Add(Linea.IVA)
      Next
      Return Ivas.Count > 5
   End Function

   ''' <summary>
   ''' True when the order holds more lines than a document can take.
   ''' </summary>
   Public Function ExcedeLimiteLineas() As Boolean
      ' True from 1000 lines on.
      Return Lin(Tabla.Lineas).Select().Length > MaxLineas
   End Function

   ''' <summary>
   ''' True when the order has a price type of its own, so the customer's price list is not
   ''' applied to it.
   ''' </summary>
   Public ReadOnly Property TarifaFijada As Boolean
      Get
         ' Any non-zero price type on the header counts as fixed.
         Return Cabecera.Tipo_Precio_Comanda <> 0
      End Get
   End Property

   ''' <summary>
   ''' True when the order's type has a series of its own (not bar or table).
   ''' </summary>
   Public ReadOnly Property TieneSerieTipo As Boolean
      Get
         ' Compares the order type with TiposComanda.Mesa; only types above it qualify.
         Return Cabecera.Tipo > ModTiposTpv.TiposComanda.Mesa
      End Get
   End Property

   ''' <summary>
   ''' True when the order is marked (Estado 1) to go to the series of pending invoices.
   ''' </summary>
   Public ReadOnly Property EsVentaPublica As Boolean
      Get
         Return Cabecera.Estado = 1
      End Get
   End Property

   ''' <summary>
   ''' True when the order holds entries.
   ''' </summary>
   Public ReadOnly Property TieneEntradas As Boolean
      Get
         Return Lin(Tabla.Lineas).Select("Entrada = True").Length > 0
      End Get
   End Property

   ''' <summary>
   ''' The loyalty client of the order and the coupons it applies (the header's discount ids).
   ''' </summary>
   Public ReadOnly Property HasLoyalty As Boolean
      Get
         Return CodigoLoyalty <> ""
      End Get
   End Property

   Public ReadOnly Property CodigoLoyalty As String
      Get
         ' Spaces around the loyalty id are ignored, so an id made only of spaces means no loyalty
         ' client.
         Return Cabecera.LoyaltyClientId.Trim()
      End Get
   End Property

   ''' <summary>
   ''' The web or marketplace order a ticket comes from: its market, its order id there, the time
   ''' it is due and its comments (kept in the three header notes, as they are sent back).
   ''' </summary>
   Public Function HasOrderInfo() As Boolean
      ' A web order id of 0 means the ticket has no web order.
      Return Cabecera.IdWeblink <> 0
   End Function

   Public Function GetOrderInfoTitle() As String
      Return Cabecera.MarketName.Trim()
   End Function

   Public Function GetOrderInfoDetail() As String
      ' The marketplace id is preferred; without it the web order id is shown as text.
      If Cabecera.IdMarketplace.Trim() <> "" Then Return Cabecera.IdMarketplace.Trim()
      Return Cabecera.IdWeblink.ToString()
   End Function

   Public Function GetOrderDate() As Date
      Return Cabecera.HoraEjecucion
   End Function

   Public Function GetOrderNote() As String
      ' The three notes are joined with spaces and trimmed, so empty notes leave no extra spaces
      ' at the ends.
      Return (Cabecera.Nota_Cabecera1 & " " & Cabecera.Nota_Cabecera2 & " " & Cabecera.Nota_Cabecera3).Trim()
   End Function

   Public ReadOnly Property TieneCupones As Boolean
      Get
         Return Cabecera.LoyaltyDiscountsIds.Trim() <> ""
      End Get
   End Property

   Public Function ObtenerCupones() As IEnumerable(Of CapaDatosProcesos.Loyalty.Models.Cupon)
      Dim Cupones As New List(Of CapaDatosProcesos.Loyalty.Models.Cupon)
      ' Ids may be separated by commas or semicolons, and empty pieces are dropped. Example: "A1;
      ' B2,,C3" gives A1, B2 and C3.
      For Each Id As String In Cabecera.LoyaltyDiscountsIds.Split({","c, ";"c}, StringSplitOptions.RemoveEmptyEntries)
         Cupones.Add(New CapaDatosProcesos.Loyalty.Models.Cupon With {.Id = Id.Trim()})
      Next
      Return Cupones
   End Function

   ''' <summary>
   ''' The tax of the order (all its VAT amounts).
   ''' </summary>
   Public ReadOnly Property informacion_igic_importe As Decimal
      Get
         ' Sum of the five per-rate VAT amounts from the header.
         Return Cabecera.Importe_IVA1 + Cabecera.Importe_IVA2 + Cabecera.Importe_IVA3 + Cabecera.Importe_IVA4 + Cabecera.Importe_IVA5
      End Get
   End Property

   ''' <summary>
   ''' Marks the made payments as passed to an invoice.
   ''' </summary>
   Public Sub MarcarPagosFacturados()
      ' Without a payment table nothing is marked.
      If Lin(Tabla.Pagos) Is Nothing Then Return
      ' Only Estado 0 payments are moved to the invoiced state, so PaidAmount no longer counts
      ' them.
      For Each Pago As CapaDatos.DsComandas.Comandas_PagosRow In Lin(Tabla.Pagos).Select("Estado = 0")
         Pago.Estado = EstadoPagoFacturado
      Next
   End Sub

   ''' <summary>
   ''' Everything sent to the kitchen has now been printed there: each line and menu with a kitchen
   ''' printer has its units printed.
   ''' </summary>
   Public Sub ConfirmarEnvio()
      ' Only lines and menus with a kitchen printer code are marked as fully printed.
      For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select("Imp_Aux <> ''")
         Linea.Uds_Impre_Cocina = Linea.Unidades
      Next
      ' Menus are marked only when the menu table exists.
      If Lin(Tabla.Menus) IsNot Nothing Then
         For Each Menu As CapaDatos.DsComandas.Comandas_MenusRow In Lin(Tabla.Menus).Select("Imp_Aux <> ''")
            Menu.Uds_Impre_Cocina = Menu.Unidades
         Next
      End If
   End Sub

   ''' <summary>
   ''' The lines of the order by their key (IdComanda = the line, IdLinea = 0, as ObtenerImpresoras
   ''' takes them), each with its row, for comparing two states of the order.
   ''' </summary>
   Public Function ObtenerTablaLineas() As Hashtable
      Dim Lineas As New Hashtable
      For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select()
         ' Each line is keyed with its number and menu index 0, the form ObtenerImpresoras treats
         ' as a main line.
         Dim Clave As New ComandaLines.ClaveLineaComanda
         Clave.IdComanda = CInt(Linea.Linea)
         Clave.IdLinea = 0
         Lineas(Clave) = Linea
      Next
      Return Lineas
   End Function

   ''' <summary>
   ''' The kitchen printers (one character each) of the given lines and menus; their print levels
   ''' are added to Niveles.
   ''' </summary>
   Public Function ObtenerImpresoras(ByVal Claves As List(Of ComandaLines.ClaveLineaComanda), ByVal Niveles As SortedSet(Of Decimal)) As String
      Dim Impresoras As New System.Text.StringBuilder
      For Each Clave As ComandaLines.ClaveLineaComanda In Claves
         Dim Imp As String = ""
         Dim Nivel As Decimal = 0
         ' Index 0 means a main line; any other value means a menu row of that line.
         If Clave.IdLinea = 0 Then
            For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select("Linea = " & Clave.IdComanda)
               Imp = Linea.Imp_Aux
               Nivel = Linea.Nivel_Impresion
            Next
         ElseIf Lin(Tabla.Menus) IsNot Nothing Then
            For Each Menu As CapaDatos.DsComandas.Comandas_MenusRow In Lin(Tabla.Menus).Select(String.Format("Linea_Comanda = {0} AND Linea = {1}", Clave.IdComanda, Clave.IdLinea))
               Imp = Menu.Imp_Aux
               Nivel = Menu.Nivel_Impresion
            Next
         End If
         ' Each printer code appears once. Example: lines with printers "AB" and "BC" give "ABC".
         For Each Caracter As Char In If(Imp, "").Trim()
            If Impresoras.ToString().IndexOf(Caracter) < 0 Then Impresoras.Append(Caracter)
         Next
         ' A print level is added only for items that have a printer.
         If If(Imp, "").Trim() <> "" AndAlso Niveles IsNot Nothing Then Niveles.Add(Nivel)
      Next
      Return Impresoras.ToString()
   End Function

   ''' <summary>
   ''' The comments, supplements, menus, fast food and packs that hang from a line, and the
   ''' comments of a supplement or a menu.
   ''' </summary>
   Public Function ComentariosLinea(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow) As CapaDatos.DsComandas.Comandas_ComentariosRow()
      ' Only comments of the line itself, sorted by number.
      Return DirectCast(Lin(Tabla.Comentarios).Select(String.Format("Linea_Comandas = {0} AND Tipo_Desglose = 0", zSQL.Numero(Linea.Linea)), "Linea"), CapaDatos.DsComandas.Comandas_ComentariosRow())
   End Function

   Public Function SuplementosLinea(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow) As CapaDatos.DsComandas.Comandas_SuplementosRow()
      ' Free supplements of the line itself, sorted by number.
      Return DirectCast(Lin(Tabla.Suplementos).Select(String.Format("Linea_Comandas = {0} AND Suplemento_De_Menu = False AND Tipo_Desglose = 0", zSQL.Numero(Linea.Linea)), "Linea"), CapaDatos.DsComandas.Comandas_SuplementosRow())
   End Function

   Public Function ComentariosSuplemento(ByVal Suplemento As CapaDatos.DsComandas.Comandas_SuplementosRow) As CapaDatos.DsComandas.Comandas_ComentariosRow()
      Return DirectCast(Lin(Tabla.Comentarios).Select(String.Format("Linea_Comandas = {0} AND Tipo_Desglose = 3 AND Linea_Desglose = {1}", zSQL.Numero(Suplemento.Linea_Comandas), zSQL.Numero(Suplemento.Linea)), "Linea"), CapaDatos.DsComandas.Comandas_ComentariosRow())
   End Function

   Public Function MenusLinea(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow) As CapaDatos.DsComandas.Comandas_MenusRow()
      Return DirectCast(Lin(Tabla.Menus).Select("Linea_Comanda = " & zSQL.Numero(Linea.Linea), "Linea"), CapaDatos.DsComandas.Comandas_MenusRow())
   End Function

   Public Function ComentariosMenu(ByVal Menu As CapaDatos.DsComandas.Comandas_MenusRow) As CapaDatos.DsComandas.Comandas_ComentariosRow()
      Return DirectCast(Lin(Tabla.Comentarios).Select(String.Format("Linea_Comandas = {0} AND Tipo_Desglose = 1 AND Linea_Desglose = {1}", zSQL.Numero(Menu.Linea_Comanda), zSQL.Numero(Menu.Linea)), "Linea"), CapaDatos.DsComandas.Comandas_ComentariosRow())
   End Function

   Public Function FastfoodLinea(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow) As CapaDatos.DsComandas.Comandas_FastfoodRow()
      ' Fast food parts sorted by half and then by number.
      Return DirectCast(Lin(Tabla.Fastfood).Select("Linea_Comanda = " & zSQL.Numero(Linea.Linea), "Mitad, Linea"), CapaDatos.DsComandas.Comandas_FastfoodRow())
   End Function

   Public Function PacksLinea(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow) As CapaDatos.DsComandas.Comandas_PacksRow()
      ' Pack rows sorted by group and then by number.
      Return DirectCast(Lin(Tabla.Packs).Select("Linea_Comanda = " & zSQL.Numero(Linea.Linea), "Grupo, Linea"), CapaDatos.DsComandas.Comandas_PacksRow())
   End Function

   ''' <summary>
   ''' The free supplements of a line, as a table of their own to edit (TablaSuplementosLinea); GuardarSuplementosLinea puts the edited
   ''' table back as the line's supplements, and AgregarSuplemento adds one supplement to it. The line and the
   ''' order are recomputed.
   ''' </summary>
   Public Function TablaSuplementosLinea(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow) As CapaDatos.DsComandas.Comandas_SuplementosDataTable
      Dim Suplementos As New CapaDatos.DsComandas.Comandas_SuplementosDataTable
      ' Supplements of the line with Tipo_Desglose 0 are copied into a new table, so edits there
      ' do not touch the order until GuardarSuplementosLinea.
      For Each Suplemento As CapaDatos.DsComandas.Comandas_SuplementosRow In Lin(Tabla.Suplementos).Select(String.Format("Linea_Comandas = {0} AND Tipo_Desglose = 0", zSQL.Numero(Linea.Linea)), "Linea")
         Suplementos.ImportRow(Suplemento)
      Next
      Return Suplementos
   End Function

   Public Sub GuardarSuplementosLinea(ByVal Suplementos As CapaDatos.DsComandas.Comandas_SuplementosDataTable, ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow)
      ' The line's supplements are deleted first and replaced by the edited table, so it must hold
      ' every supplement to keep.
      For Each Suplemento As DataRow In Lin(Tabla.Suplementos).Select(String.Format("Linea_Comandas = {0} AND Tipo_Desglose = 0", zSQL.Numero(Linea.Linea)))
         Suplemento.Delete()
      Next
      If Suplementos IsNot Nothing Then
         For Each Origen As CapaDatos.DsComandas.Comandas_SuplementosRow In Suplementos.Select()
            Dim Suplemento As CapaDatos.DsComandas.Comandas_SuplementosRow = DirectCast(Lin(Tabla.Suplementos).NewRow(), CapaDatos.DsComandas.Comandas_SuplementosRow)
            ' Each edited row is stamped with this order's key and linked to the line, and its
            ' total is recomputed before it is added.
            zDatos.CopiaDataRow(Suplemento, Origen)
            Suplemento.Tipo = Cabecera.Tipo
            Suplemento.Salon_Barra = Cabecera.Salon_Barra
            Suplemento.Numero_Referencia = Cabecera.Numero_Referencia
            Suplemento.Terminal = Cabecera.Terminal
            Suplemento.Linea_Comandas = Linea.Linea
            UpdateSupplementTotals(Suplemento)
            Lin(Tabla.Suplementos).Rows.Add(Suplemento)
         Next
      End If
      ' RegisterLine sums the new supplements into the line and totals the order.
      RegisterLine(Linea)
   End Sub

   Public Sub AgregarSuplemento(ByVal Suplemento As CapaDatos.DsComandas.Comandas_SuplementosRow, ByVal Suplementos As CapaDatos.DsComandas.Comandas_SuplementosDataTable, ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow)
      Suplemento.Linea_Comandas = Linea.Linea
      ' The new number is one above the highest used either in the edited table or among the
      ' line's stored supplements. Example: edited table up to 3, stored up to 5, so the new
      ' supplement is 6.
      Dim Maximo As Decimal = 0
      For Each Fila As CapaDatos.DsComandas.Comandas_SuplementosRow In Suplementos.Select()
         Maximo = Math.Max(Maximo, Fila.Linea)
      Next
      For Each Fila As CapaDatos.DsComandas.Comandas_SuplementosRow In Lin(Tabla.Suplementos).Select("Linea_Comandas = " & zSQL.Numero(Linea.Linea))
         Maximo = Math.Max(Maximo, Fila.Linea)
      Next
      Suplemento.Linea = Maximo + 1
      UpdateSupplementTotals(Suplemento)
      If Suplemento.RowState = DataRowState.Detached Then Suplementos.ImportRow(Suplemento)
      ' Saving replaces the line's supplements with the edited table.
      GuardarSuplementosLinea(Suplementos, Linea)
   End Sub

   ''' <summary>
   ''' Adds a lot (or a serial number) of Unidades to the line in the order Destino.
   ''' </summary>
   Private Sub AgregarLote(ByVal Destino As Order2, ByVal Lote As String, ByVal NumeroSerie As String, ByVal Unidades As Decimal, ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow)
      ' Without a lot table nothing is recorded.
      If Destino.Lin(Tabla.LotesNSerie) Is Nothing Then Return
      Dim Fila As CapaDatos.DsComandas.Comandas_LotesNSerieRow = DirectCast(Destino.Lin(Tabla.LotesNSerie).NewRow(), CapaDatos.DsComandas.Comandas_LotesNSerieRow)
      Fila.Tipo = Destino.Cabecera.Tipo
      Fila.Salon_Barra = Destino.Cabecera.Salon_Barra
      Fila.Numero_Referencia = Destino.Cabecera.Numero_Referencia
      Fila.Terminal = Destino.Cabecera.Terminal
      Fila.Linea = Linea.Linea
      ' Sublinea is unique across the destination's lot table.
      Fila.Sublinea = Destino.Lineas_MaximoValorEntero(Tabla.LotesNSerie, "Sublinea") + 1
      Fila.PLU = Linea.PLU
      Fila.Unidades = Unidades
      ' Nothing is stored as an empty string.
      Fila.Lote = If(Lote, "")
      Fila.N_Serie = If(NumeroSerie, "")
      Destino.Lin(Tabla.LotesNSerie).Rows.Add(Fila)
   End Sub

   ''' <summary>
   ''' Records the serial numbers typed for a line (separated by commas, semicolons or spaces), one
   ''' unit each.
   ''' </summary>
   Public Sub AnotarNumerosSerie(ByVal Series As String, ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow)
      ' Example: "S1, S2;S3" gives three serial rows of 1 unit each.
      For Each Serie As String In Series.Split({","c, ";"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
         AgregarLote(Me, "", Serie.Trim(), 1, Linea)
      Next
   End Sub

   ''' <summary>
   ''' False, with Mensaje, when Articulo is not sold on the terminal (neither in the price list
   ''' Tarifa nor as an article).
   ''' </summary>
   Public Function SeVendeEnTerminal(ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Tasas As PosTerminalConfig, ByVal Tarifa As Decimal, ByRef Mensaje As String) As Boolean
      ' An article missing both from the price list and from the articles is refused.
      If Tasas.getRowArticuloPerfil(Articulo, Tarifa) Is Nothing AndAlso Tasas.ObtenerArticulo(Articulo) Is Nothing Then
         ' The message is the article code without decimals.
         Mensaje = Articulo.ToString("0")
         Return False
      End If
      Return True
   End Function

   ''' <summary>
   ''' True when the order already sold at least as many units of Articulo as a return of Unidades
   ''' (negative) gives back.
   ''' </summary>
   Public Function HayUnidadesParaDevolver(ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Precio As Decimal) As Boolean
      Dim Vendidas As Decimal = 0
      ' Units of every line with this article are added, returns included.
      For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select("PLU = " & zSQL.Numero(Articulo))
         Vendidas += Linea.Unidades
      Next
      ' Example: 3 units sold and a return of -2 leave 1, so True; a return of -4 gives -1, so
      ' False.
      Return Vendidas + Unidades >= 0
   End Function

   ''' <summary>
   ''' True when a line that came from dividing or separating a ticket still has its other part in
   ''' the order.
   ''' </summary>
   Public Function TieneParteDividida(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow) As Boolean
      ' Looks for another line of the same article that came from dividing or separating a ticket.
      Dim Filtro As String = String.Format("PLU = {0} AND Linea <> {1} AND (VieneDeLaDivision = True OR VieneDeLaSeparacion = True)", zSQL.Numero(Linea.PLU), zSQL.Numero(Linea.Linea))
      Return Lin(Tabla.Lineas).Select(Filtro).Length > 0
   End Function

   ''' <summary>
   ''' True when the voucher of the line has elements already used.
   ''' </summary>
   Public Function ValeConElementosUsados(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow) As Boolean
      ' Any used element counts.
      Return Linea.Numero_Elemento_Bono > 0
   End Function

   ''' <summary>
   ''' True when a line is to be priced again: not a manual price, not an automatic opening line and
   ''' not a line whose price is kept (Tipo 1).
   ''' </summary>
   Private Function HayQueRevalorar(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow, ByVal Nivel As PriceTier, ByVal Precio As Decimal) As Boolean
      Return Not Linea.Precio_Manual AndAlso Not Linea.Linea_Apertura_Auto AndAlso Linea.Tipo <> 1
   End Function

   ''' <summary>
   ''' Prices a line at the customer's agreed price or tariff.
   ''' </summary>
   Private Sub ValorarPrecioPactado(ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow, ByVal Contexto As ArticleLineContext, ByVal Documento As SalesDocumentBase,
                   ByVal Fecha As DateTime, ByVal Tasas As PosTerminalConfig, ByVal Tarifa As Decimal)
      ' Lines that HayQueRevalorar rejects keep their price.
      If Not HayQueRevalorar(Linea, PriceTier.Cliente, Linea.Precio) Then Return
      ' The context rows are loaded again for each line.
      Contexto._profileArticle = Tasas.getRowArticuloPerfil(Linea.PLU, Tarifa)
      Contexto._article = Tasas.ObtenerArticulo(Linea.PLU)
      Contexto._temporaryPrice = Tasas.PrecioTemporal(Linea.PLU)
      Contexto._tariff = ArticuloMantenimiento.ObtenerTarifaFacturacion(Linea.PLU, Documento.PendingAmount)
      Contexto._agreedPrice = Documento.__ne29486ee54f2209a0bab6d82(Linea.PLU, Fecha)
      Contexto.CalcularPrecio()
      ' The line takes the agreed price and discount percentage.
      Linea.Precio = Contexto._discountDetails.Precio
      Linea.Dto1_Pct = Contexto._discountDetails.Dto
      ' The percentage flag is only switched on, never off.
      If Linea.Dto1_Pct <> 0 Then Linea.Dto1_De_Pct = True
      UpdateLineTotals(Linea)
   End Sub

   ''' <summary>
   ''' The key (Tipo, Salon, Mesa, Terminal) of the table order last moved to the bar.
   ''' </summary>
   Public Shared PedidoOriginal As Decimal()

   Public Shared Sub RegisterOriginalOrder(ByVal Tipo As ModTiposTpv.TiposComanda, ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal Terminal As Decimal)
      ' Stored as Tipo, Salon, Mesa, Terminal, in that order, in the shared field, replacing any
      ' earlier value.
      PedidoOriginal = New Decimal() {CInt(Tipo), Salon, Mesa, Terminal}
   End Sub
#End Region

End Class
