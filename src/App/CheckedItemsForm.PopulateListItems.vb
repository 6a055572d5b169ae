' Fills the form's checked list boxes with their item labels, each added unchecked. Most labels
' come from Traduc looked up by number, some are literal Spanish strings, and a few are built by
' String.Format from a Traduc template. The order of the Add calls fixes each item's index within
' its list, so inserting, removing or reordering a line shifts the index of every later item in
' that list. All work happens in the one method, which touches ten lists in turn and shares no
' state beyond the controls themselves and AppState.GeneralParams.
Imports CapaUtil
Imports System.Drawing.Design
Imports Traducs.Traducs

Partial Public Class CheckedItemsForm
    Inherits FormBaseVisualConPie




#Region " Llenado tablas "

    ''' <summary>
    ''' Add appends to Items without clearing it, so the lists must be empty when this runs; a
    ''' second call would list every entry twice. Passing False as the second argument leaves each
    ''' new item unchecked. Items are added one call at a time, so nothing here depends on which
    ''' list is filled first.
    ''' </summary>
    Private Sub PopulateListItems()
        ' CheckedList2 receives three items, which take indices 0, 1 and 2 in the order written.
        CheckedList2.Items.Add(Traduc(5484), False)
        CheckedList2.Items.Add(Traduc(5485), False)
        CheckedList2.Items.Add(Traduc(20441), False)

        ' In CheckedList1 this item takes index 0, and the formatted tax label that follows takes
        ' index 1.
        CheckedList1.Items.Add(Traduc(764), False)
        ' The configured short tax name is placed into the {0} of Traduc(1429) once, when the
        ' label is built. The stored text does not follow later changes to
        ' AppState.GeneralParams.
        CheckedList1.Items.Add(String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto), False)
        ' From here on, CheckedList1 continues with plain lookups, so the last entry,
        ' Traduc(20572), ends up at index 23.
        CheckedList1.Items.Add(Traduc(1426), False)
        CheckedList1.Items.Add(Traduc(3557), False)
        CheckedList1.Items.Add(Traduc(2228), False)
        CheckedList1.Items.Add(Traduc(5486), False)
        CheckedList1.Items.Add(Traduc(1914), False)
        CheckedList1.Items.Add(Traduc(1901), False)
        CheckedList1.Items.Add(Traduc(988), False)
        CheckedList1.Items.Add(Traduc(237), False)
        CheckedList1.Items.Add(Traduc(1904), False)
        CheckedList1.Items.Add(Traduc(5487), False)
        CheckedList1.Items.Add(Traduc(2911), False)
        CheckedList1.Items.Add(Traduc(1906), False)
        CheckedList1.Items.Add(Traduc(1915), False)
        CheckedList1.Items.Add(Traduc(1840), False)
        CheckedList1.Items.Add(Traduc(3753), False)
        CheckedList1.Items.Add(Traduc(5578), False)
        CheckedList1.Items.Add(Traduc(5579), False)
        CheckedList1.Items.Add(Traduc(213), False)
        CheckedList1.Items.Add(Traduc(5488), False)
        CheckedList1.Items.Add(Traduc(14752), False)
        CheckedList1.Items.Add(Traduc(15944), False)
        CheckedList1.Items.Add(Traduc(20556), False)
        CheckedList1.Items.Add(Traduc(20572), False)

        ' CheckedList5 mixes lookups with literal text; the literal "Packs" below takes index 19,
        ' counted from this line as index 0.
        CheckedList5.Items.Add(Traduc(242), False)
        CheckedList5.Items.Add(Traduc(1567), False)
        CheckedList5.Items.Add(Traduc(1572), False)
        CheckedList5.Items.Add(Traduc(3702), False)
        CheckedList5.Items.Add(Traduc(229), False)
        CheckedList5.Items.Add(Traduc(5489), False)
        CheckedList5.Items.Add(Traduc(5490), False)
        CheckedList5.Items.Add(Traduc(1249), False)
        CheckedList5.Items.Add(Traduc(5491), False)
        CheckedList5.Items.Add(Traduc(3062), False)
        CheckedList5.Items.Add(Traduc(2532), False)
        CheckedList5.Items.Add(Traduc(5492), False)
        CheckedList5.Items.Add(Traduc(5493), False)
        CheckedList5.Items.Add(Traduc(13697), False)
        CheckedList5.Items.Add(Traduc(13950), False)
        CheckedList5.Items.Add(Traduc(13934), False)
        CheckedList5.Items.Add(Traduc(14745), False)
        CheckedList5.Items.Add(Traduc(14747), False)
        CheckedList5.Items.Add(Traduc(15207), False)
        ' A literal label is not passed through Traduc, so it shows the same text whatever
        ' language Traduc is serving.
        CheckedList5.Items.Add("Packs", False)
        CheckedList5.Items.Add(Traduc(15441), False)
        CheckedList5.Items.Add(Traduc(15622), False)
        CheckedList5.Items.Add(Traduc(15623), False)
        CheckedList5.Items.Add(Traduc(15624), False)
        CheckedList5.Items.Add(Traduc(15755), False)
        CheckedList5.Items.Add(Traduc(16285), False)
        CheckedList5.Items.Add(Traduc(20437), False)
        CheckedList5.Items.Add(Traduc(20692), False)
        ' This literal label is the last entry of CheckedList5, at index 28, giving the list 29
        ' items.
        CheckedList5.Items.Add("Modificación Precios Artículo/Perfil", False)

        ' CheckedList9 gets seven translated items, at indices 0 to 6.
        CheckedList9.Items.Add(Traduc(12418), False)
        CheckedList9.Items.Add(Traduc(2876), False)
        CheckedList9.Items.Add(Traduc(5494), False)
        CheckedList9.Items.Add(Traduc(5495), False)
        CheckedList9.Items.Add(Traduc(5496), False)
        CheckedList9.Items.Add(Traduc(5497), False)
        CheckedList9.Items.Add(Traduc(397), False)

        ' CheckedList4 holds a single item, at index 0.
        CheckedList4.Items.Add(Traduc(2379), False)

        ' CheckedList7 receives 38 items, at indices 0 to 37, all through Traduc except the final
        ' literal.
        CheckedList7.Items.Add(Traduc(266), False)
        CheckedList7.Items.Add(Traduc(3254), False)
        CheckedList7.Items.Add(Traduc(3669), False)
        CheckedList7.Items.Add(Traduc(245), False)
        CheckedList7.Items.Add(Traduc(269), False)
        CheckedList7.Items.Add(Traduc(5498), False)
        CheckedList7.Items.Add(Traduc(5499), False)
        CheckedList7.Items.Add(Traduc(5500), False)
        CheckedList7.Items.Add(Traduc(1137), False)
        CheckedList7.Items.Add(Traduc(5501), False)
        CheckedList7.Items.Add(Traduc(5502), False)
        CheckedList7.Items.Add(Traduc(628), False)
        CheckedList7.Items.Add(Traduc(123), False)
        CheckedList7.Items.Add(Traduc(1224), False)
        CheckedList7.Items.Add(Traduc(5503), False)
        CheckedList7.Items.Add(Traduc(584), False)
        CheckedList7.Items.Add(Traduc(1061), False)
        CheckedList7.Items.Add(Traduc(5504), False)
        CheckedList7.Items.Add(Traduc(5505), False)
        CheckedList7.Items.Add(Traduc(5506), False)
        CheckedList7.Items.Add(Traduc(5507), False)
        CheckedList7.Items.Add(Traduc(5508), False)
        CheckedList7.Items.Add(Traduc(5509), False)
        CheckedList7.Items.Add(Traduc(929), False)
        CheckedList7.Items.Add(Traduc(5510), False)
        CheckedList7.Items.Add(Traduc(5511), False)
        CheckedList7.Items.Add(Traduc(2390), False)
        CheckedList7.Items.Add(Traduc(5512), False)
        CheckedList7.Items.Add(Traduc(5513), False)
        CheckedList7.Items.Add(Traduc(5514), False)
        CheckedList7.Items.Add(Traduc(19183), False)
        CheckedList7.Items.Add(Traduc(5516), False)
        CheckedList7.Items.Add(Traduc(5517), False)
        CheckedList7.Items.Add(Traduc(13658), False)
        CheckedList7.Items.Add(Traduc(13783), False)
        CheckedList7.Items.Add(Traduc(15714), False)
        CheckedList7.Items.Add(Traduc(20323), False)
        ' This untranslated label is the last item of CheckedList7, at index 37.
        CheckedList7.Items.Add("Pagos Facturas Compra", False)

        ' CheckedList8 receives twelve translated items, at indices 0 to 11.
        CheckedList8.Items.Add(Traduc(5518), False)
        CheckedList8.Items.Add(Traduc(2637), False)
        CheckedList8.Items.Add(Traduc(2634), False)
        CheckedList8.Items.Add(Traduc(2635), False)
        CheckedList8.Items.Add(Traduc(5519), False)
        CheckedList8.Items.Add(Traduc(2498), False)
        CheckedList8.Items.Add(Traduc(13606), False)
        CheckedList8.Items.Add(Traduc(16076), False)
        CheckedList8.Items.Add(Traduc(22818), False)
        CheckedList8.Items.Add(Traduc(20438), False)
        CheckedList8.Items.Add(Traduc(21868), False)
        CheckedList8.Items.Add(Traduc(22819), False)

        ' CheckedList6 is the longest list: 83 items, at indices 0 to 82, mixing lookups,
        ' formatted labels and literals.
        CheckedList6.Items.Add(Traduc(5520), False)
        CheckedList6.Items.Add(Traduc(5521), False)
        CheckedList6.Items.Add(Traduc(5522), False)
        CheckedList6.Items.Add(Traduc(5523), False)
        CheckedList6.Items.Add(Traduc(5524), False)
        CheckedList6.Items.Add(Traduc(5525), False)
        CheckedList6.Items.Add(Traduc(2372), False)
        CheckedList6.Items.Add(Traduc(5527), False)
        CheckedList6.Items.Add(Traduc(5528), False)
        CheckedList6.Items.Add(Traduc(5529), False)
        CheckedList6.Items.Add(Traduc(3247), False)
        CheckedList6.Items.Add(Traduc(5530), False)
        CheckedList6.Items.Add(Traduc(5531), False)
        CheckedList6.Items.Add(Traduc(5532), False)
        CheckedList6.Items.Add(Traduc(5533), False)
        CheckedList6.Items.Add(Traduc(5534), False)
        CheckedList6.Items.Add(Traduc(5535), False)
        CheckedList6.Items.Add(Traduc(5536), False)
        CheckedList6.Items.Add(Traduc(5537), False)
        CheckedList6.Items.Add(Traduc(176), False)
        CheckedList6.Items.Add(Traduc(5538), False)
        CheckedList6.Items.Add(Traduc(5539), False)
        CheckedList6.Items.Add(Traduc(5540), False)
        CheckedList6.Items.Add(Traduc(5541), False)
        CheckedList6.Items.Add(Traduc(5542), False)
        CheckedList6.Items.Add(Traduc(5543), False)
        CheckedList6.Items.Add(Traduc(1201), False)
        CheckedList6.Items.Add(Traduc(5544), False)
        CheckedList6.Items.Add(Traduc(2322), False)
        ' A single-space entry is still a real, checkable item. Counting from index 0 at the first
        ' CheckedList6 line, it sits at index 29 and shows as a blank row. Removing it would shift
        ' every later index down by one.
        CheckedList6.Items.Add(" ", False)
        CheckedList6.Items.Add(Traduc(5546), False)
        CheckedList6.Items.Add(Traduc(1814), False)
        CheckedList6.Items.Add(Traduc(5547), False)
        CheckedList6.Items.Add(Traduc(5548), False)
        CheckedList6.Items.Add(Traduc(5549), False)
        CheckedList6.Items.Add(Traduc(5550), False)
        CheckedList6.Items.Add(Traduc(5551), False)
        CheckedList6.Items.Add(Traduc(5552), False)
        CheckedList6.Items.Add(Traduc(5553), False)
        CheckedList6.Items.Add(Traduc(5554), False)
        CheckedList6.Items.Add(Traduc(5555), False)
        CheckedList6.Items.Add(Traduc(5556), False)
        CheckedList6.Items.Add(Traduc(5557), False)
        CheckedList6.Items.Add(Traduc(5558), False)
        CheckedList6.Items.Add(Traduc(13505), False)
        CheckedList6.Items.Add(Traduc(13664), False)
        CheckedList6.Items.Add(Traduc(13691), False)
        CheckedList6.Items.Add(Traduc(14116), False)
        ' Traduc(22822) is used as a format template, and the service name fills its {0}
        ' placeholder. The same template with "Lapsopay", "Recever", "TicketBAI/Veri*Factu" and
        ' "SyleNex" below yields one distinct label per service.
        CheckedList6.Items.Add(String.Format(Traduc(22822), "4ipnet"), False)
        CheckedList6.Items.Add(Traduc(14482), False)
        ' This is the second blank CheckedList6 entry, at index 53, with the same effect on the
        ' indices after it as the one above.
        CheckedList6.Items.Add(" ", False)
        CheckedList6.Items.Add(Traduc(15123), False)
        CheckedList6.Items.Add(Traduc(15388), False)
        CheckedList6.Items.Add(Traduc(15282), False)
        CheckedList6.Items.Add(Traduc(15724), False)
        CheckedList6.Items.Add(Traduc(15836), False)
        CheckedList6.Items.Add(Traduc(15854), False)
        CheckedList6.Items.Add(Traduc(15943), False)
        CheckedList6.Items.Add(Traduc(15971), False)
        CheckedList6.Items.Add(Traduc(16286), False)
        CheckedList6.Items.Add(Traduc(16287), False)
        ' String.Format fills only the placeholders the template names. If Traduc(22822) had no
        ' {0}, every service label would come out identical. If it referred to {1} or higher, a
        ' FormatException would stop the method here, leaving the earlier items already added.
        CheckedList6.Items.Add(String.Format(Traduc(22822), "Lapsopay"), False)
        CheckedList6.Items.Add(Traduc(20698), False)
        CheckedList6.Items.Add(Traduc(20699), False)
        CheckedList6.Items.Add(String.Format(Traduc(22822), "Recever"), False)
        CheckedList6.Items.Add(Traduc(22820), False)
        CheckedList6.Items.Add(String.Format(Traduc(22822), "TicketBAI/Veri*Factu"), False)
        ' Traduc(22823) and Traduc(22824) are separate templates, so these two labels differ from
        ' the Traduc(22822) ones even when they carry the same service name;
        ' "TicketBAI/Veri*Factu" is formatted with both 22822 and 22824.
        CheckedList6.Items.Add(String.Format(Traduc(22823), "TicketBAI"), False)
        CheckedList6.Items.Add(String.Format(Traduc(22824), "TicketBAI/Veri*Factu"), False)
        CheckedList6.Items.Add(String.Format(Traduc(22822), "SyleNex"), False)
        CheckedList6.Items.Add(Traduc(22821), False)
        ' From here, most remaining CheckedList6 entries are literal names shown untranslated;
        ' "Gstock" lands at index 74, and the last literal, "Configuración Adhoc", at index 82.
        CheckedList6.Items.Add("Gstock", False)
        CheckedList6.Items.Add("CoverManager", False)
        CheckedList6.Items.Add(Traduc(22472), False)
        CheckedList6.Items.Add(Traduc(22725), False)
        CheckedList6.Items.Add("Configuración AutoFactura", False)
        CheckedList6.Items.Add("Publicar AutoFactura", False)
        CheckedList6.Items.Add("Procesar AutoFactura", False)
        CheckedList6.Items.Add("Visor AutoFactura", False)
        CheckedList6.Items.Add("Configuración Adhoc", False)

        ' CheckedList3 is arranged in three groups split by blank entries: indices 0 to 6 here, 8
        ' to 12, and 14 to 18, for 19 items in all.
        CheckedList3.Items.Add(Traduc(5559), False)
        CheckedList3.Items.Add(Traduc(5560), False)
        CheckedList3.Items.Add(Traduc(5561), False)
        CheckedList3.Items.Add(Traduc(5562), False)
        CheckedList3.Items.Add(Traduc(5563), False)
        CheckedList3.Items.Add(Traduc(5564), False)
        CheckedList3.Items.Add(Traduc(15945), False)

        ' This blank separator occupies index 7, so the second group starts at index 8.
        CheckedList3.Items.Add(" ", False)

        CheckedList3.Items.Add(Traduc(5567), False)
        CheckedList3.Items.Add(Traduc(5568), False)
        CheckedList3.Items.Add(Traduc(5569), False)
        CheckedList3.Items.Add(Traduc(5570), False)
        CheckedList3.Items.Add(Traduc(5571), False)

        ' This second blank separator occupies index 13, so the last group runs from index 14 to
        ' 18.
        CheckedList3.Items.Add(" ", False)

        CheckedList3.Items.Add(Traduc(5572), False)
        CheckedList3.Items.Add(Traduc(5573), False)
        CheckedList3.Items.Add(Traduc(20439), False)
        CheckedList3.Items.Add(Traduc(20658), False)
        CheckedList3.Items.Add(Traduc(22825), False)

        ' CheckedList10 gets four literal labels, at indices 0 to 3, and none of them goes through
        ' Traduc, so they appear in Spanish in every language.
        CheckedList10.Items.Add("Medios de Pago", False)
        CheckedList10.Items.Add("Tipos de Gastos", False)
        CheckedList10.Items.Add("Facturas de Gastos", False)
        CheckedList10.Items.Add("Transferencias SEPA", False)

    End Sub

#End Region

End Class
