' Builds the catalogue of reports for one terminal grouping and one payment status.
' BuildReportList creates a ReportBuilder for the grouping and adds one ItemNode per report in a
' fixed order. Each node carries an id, texts looked up with Traduc or written literally, the
' toggles and statuses it is offered under, and the filters it asks for. The builder's factory
' methods differ only in the filters they pass to NewNode, which turns each filter into a typed
' listing parameter; GroupingFilter reads the builder's grouping to pick the terminal filter. The
' status argument changes only the texts of a few entries, never which entries are added.
Imports CapaDatos.FechaYHora
Imports CapaDatos_Gestion
Imports ControlFiscal
Imports Traducs.Traducs
Imports BrabeRo.CapaDMD.Terminales_Fiscal
Imports BrabeRo.Modulos_O_Tipos_De_Negocio
Imports LantaZa
Imports LantaZa.WebLink_Enums
Imports Syncfusion.Windows.Forms

Partial Public Class ReportCatalog

    ''' <summary>
    ''' Returns the entries in the order of the Add calls below, so moving a line moves that report
    ''' in the list. The grouping goes into the builder once and decides the terminal filter of
    ''' every entry except the stock report. The status is read only by the Select blocks that pick
    ''' texts for reports 2, 9, 12, 15, 900 and 907. The toggle and status arrays stored on each
    ''' node are fixed literals and do not depend on it.
    ''' </summary>
    Private Function BuildReportList(grouping As EnumAgrupacionInforme, status As PaymentStatus) As IEnumerable(Of ItemNode)
        ' Each builder method reads the builder's grouping, so every entry built here shares this
        ' grouping's terminal filter, whether that is single-terminal or range.
        Dim builder As New ReportBuilder(grouping)
        Dim reports As New List(Of ItemNode)

        ' The title-only overload leaves group and detail as "" and gives the filters Fechas plus
        ' the grouping's range filter. Passing Nothing, 0 gives the same node as leaving the
        ' optional arguments out. This entry lists all ten statuses and both toggles, the widest
        ' set used here.
        reports.Add(builder.CreateItem(1, Traduc(1284), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))

        Dim title2 As String
        ' Pending, PartiallyPaid, Refunded, Invoiced, Transferred and Cancelled get Traduc(273).
        ' Paid, Voided, Deferred and OnAccount fall to Case Else and get Traduc(14337). For
        ' example, status Paid gives the title Traduc(14337). Report 2 is offered under all ten
        ' statuses, so both texts can appear.
        Select Case status
            Case PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled
                title2 = Traduc(273)
            Case Else
                title2 = Traduc(14337)
        End Select
        reports.Add(builder.CreateItem(2, title2, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))

        ' Report 3 lists only six statuses, the same set that gives report 2 its first title. It
        ' carries no status-dependent text.
        reports.Add(builder.CreateItem(3, Traduc(274), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        ' The four-text overload passes group and detail through to NewNode, which hands them to
        ' ItemNode in the order title, detail, group. This entry is offered only under Pending,
        ' Refunded and PartiallyPaid.
        reports.Add(builder.CreateItem(5, Traduc(634), Traduc(1224), Traduc(4650), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Refunded, PaymentStatus.PartiallyPaid}, Nothing, 0))
        ' Lists nine statuses, every one except Cancelled.
        reports.Add(builder.CreateItem(6, Traduc(1278), Traduc(4652), Traduc(4653), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' Reports 7, 8 and 9 share Traduc(242) as their group text and differ in their detail
        ' text.
        reports.Add(builder.CreateItem(7, Traduc(1206), Traduc(242), Traduc(4654), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(8, Traduc(1205), Traduc(242), Traduc(1275), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))

        Dim detail9 As String
        ' This set has five statuses, one fewer than the set used for report 2: Cancelled is
        ' absent. Cancelled therefore falls to Case Else here and leaves report 9 with an empty
        ' detail. Paid, Voided, Deferred and OnAccount do the same.
        Select Case status
            Case PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred
                detail9 = Traduc(255)
            Case Else
                detail9 = String.Empty
        End Select
        ' Report 9 is offered under all ten statuses. For about half of them, detail9 is the empty
        ' string chosen above.
        reports.Add(builder.CreateItem(9, Traduc(1204), Traduc(242), detail9, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))

        reports.Add(builder.CreateItem(10, Traduc(1185), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(11, Traduc(1180), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))

        Dim title12 As String
        ' Report 12 takes the same five-status split as report 9. Pending gives Traduc(1179),
        ' while Cancelled or Paid give Traduc(229).
        Select Case status
            Case PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred
                title12 = Traduc(1179)
            Case Else
                title12 = Traduc(229)
        End Select
        reports.Add(builder.CreateItem(12, title12, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))

        ' Reports 13, 14 and 15 share Traduc(4655) as their group text. Their details repeat the
        ' pattern of reports 7, 8 and 9: Traduc(4654), Traduc(1275), then the status-dependent
        ' detail.
        reports.Add(builder.CreateItem(13, Traduc(1173), Traduc(4655), Traduc(4654), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(14, Traduc(1172), Traduc(4655), Traduc(1275), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))

        Dim detail15 As String
        ' This block duplicates the condition of report 9's detail. Changing the status set in one
        ' block does not change the other.
        Select Case status
            Case PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred
                detail15 = Traduc(255)
            Case Else
                detail15 = String.Empty
        End Select
        reports.Add(builder.CreateItem(15, Traduc(1171), Traduc(4655), detail15, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))

        ' The optional children and parentId are left out, which is the same as passing Nothing,
        ' 0. Reports 16 and 17 are offered under nine statuses, every one except Cancelled.
        reports.Add(builder.CreateItem(16, Traduc(509), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        reports.Add(builder.CreateItem(17, Traduc(4656), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        ' Adds Turno after the date range and terminal filters, so this entry asks for a shift as
        ' well.
        reports.Add(builder.CreateSummaryItem(18, Traduc(1144), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}))
        reports.Add(builder.CreateItem(19, Traduc(1187), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        reports.Add(builder.CreateItem(20, Traduc(988), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        ' Reports 21, 29 and 30 use the six-status set that includes Cancelled. Most of the
        ' shorter sets in this list omit Cancelled.
        reports.Add(builder.CreateItem(21, Traduc(1192), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))

        ' Traduc(1288) is a format string whose placeholder is filled with
        ' AppState.GeneralParams.Nombre_Impuesto_Corto. The title is built once per call, from the
        ' current value of that setting.
        Dim title22 As String = String.Format(Traduc(1288), AppState.GeneralParams.Nombre_Impuesto_Corto)
        ' The parent's toggle and status arrays are kept in variables so the sub-entries can be
        ' built before the parent that receives them.
        Dim toggles22 As FeatureToggle() = New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}
        Dim statuses22 As PaymentStatus() = New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}
        ' The sub-entries of report 22 are built first and passed to the parent as its children.
        ' The parent is the only entry in this list with children.
        Dim subItems22 As New List(Of ItemNode)
        ' Every sub-entry passes 22 as id and its option number as the third argument. The builder
        ' swaps these, so the node's id is the option and its parent is 22. Options 1 and 2
        ' therefore share ids with top-level reports 1 and 2, and only the parent id tells them
        ' apart.
        subItems22.Add(builder.CreateNewItem(22, Traduc(21233), 1, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        ' The integer third argument picks the option overload of CreateItem, not the group/detail
        ' overload. Options 2 and 5 therefore ask for the date range and terminals only. Options
        ' 1, 3, 4, 7 and 8 come from CreateNewItem, which adds the TipoFechaEnDocumentos filter.
        subItems22.Add(builder.CreateItem(22, Traduc(21234), 2, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        subItems22.Add(builder.CreateNewItem(22, Traduc(10858), 3, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        ' Options 4 and 5 narrow to the five-status set. Their parent report 22 lists all ten
        ' statuses.
        subItems22.Add(builder.CreateNewItem(22, Traduc(21235), 4, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        subItems22.Add(builder.CreateItem(22, Traduc(21236), 5, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        ' Option 7 is offered only under Pending and PartiallyPaid, the narrowest set among the
        ' sub-entries. The option numbers run 1 to 5, then 7 and 8.
        subItems22.Add(builder.CreateNewItem(22, Traduc(10856), 7, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid}))
        subItems22.Add(builder.CreateNewItem(22, Traduc(22165), 8, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        ' The parent gets the tax-named title, the shared arrays and the seven sub-entries. Its
        ' own filters are the plain date range and the grouping's terminals.
        reports.Add(builder.CreateItem(22, title22, toggles22, statuses22, subItems22, 0))

        ' The title is a literal, so it stays the same in every language, while the group text
        ' comes from Traduc(1166). The detail is an empty literal.
        reports.Add(builder.CreateItem(23, "Arqueo General", Traduc(1166), "", New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        reports.Add(builder.CreateItem(24, Traduc(1145), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        ' The cash drawer builder asks for a single date with Fecha instead of a range. It asks
        ' for one terminal, group or local through GroupingFilter(True), then a shift. With
        ' grouping Local, for example, the filters are Fecha, Local and Turno.
        reports.Add(builder.CreateCashDrawerItem(25, Traduc(1158), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}))
        ' Same single-day cash-drawer filters as report 25, but offered under the six-status set.
        reports.Add(builder.CreateCashDrawerItem(26, Traduc(1160), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}))
        reports.Add(builder.CreateItem(27, Traduc(1298), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(28, Traduc(1250), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(29, Traduc(1246), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        reports.Add(builder.CreateItem(30, Traduc(1244), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        reports.Add(builder.CreateItem(31, Traduc(1275), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(32, Traduc(1280), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' The title is the group and detail joined by one space, so the three texts stay
        ' consistent. Only the Disabled toggle is listed, unlike the two toggles used by most
        ' entries.
        reports.Add(builder.CreateItem(33, String.Format("{0} {1}", Traduc(3215), Traduc(4657)), Traduc(3215), Traduc(4657), New FeatureToggle() {FeatureToggle.Disabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Cancelled}, Nothing, 0))
        reports.Add(builder.CreateItem(34, Traduc(1249), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(35, Traduc(1226), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' Uses the four-text overload with the optional arguments left out, which is the same as
        ' Nothing, 0.
        reports.Add(builder.CreateItem(36, Traduc(1216), Traduc(4657), Traduc(1374), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}))
        reports.Add(builder.CreateItem(37, Traduc(1230), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        reports.Add(builder.CreateItem(38, Traduc(4658), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(39, Traduc(1195), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        ' Lists all ten statuses, in a different order from report 1. The order of each array is
        ' kept as written on the node.
        reports.Add(builder.CreateItem(40, Traduc(1225), Traduc(1224), Traduc(4651), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        reports.Add(builder.CreateItem(41, Traduc(1287), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        ' Reports 42, 43 and 44 are offered only under PartiallyPaid.
        reports.Add(builder.CreateItem(42, Traduc(4703), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.PartiallyPaid}, Nothing, 0))
        reports.Add(builder.CreateItem(43, Traduc(3753), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.PartiallyPaid}, Nothing, 0))
        reports.Add(builder.CreateItem(44, Traduc(4704), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.PartiallyPaid}, Nothing, 0))

        Dim title900 As String
        ' Report 900 picks its title, group and detail in three separate Select blocks that must
        ' keep the same three statuses. If one set changes without the others, the parts GuardarSuplementosLinea. For
        ' Pending, PartiallyPaid and Refunded, title and group are both Traduc(123) and the detail
        ' is "". For any other status the title is the group, a space and the detail: "Albaranes"
        ' + " " + "Balanza Emisor" gives "Albaranes Balanza Emisor". Those three texts are not
        ' translated.
        Select Case status
            ' The three status sets here hold only Pending, PartiallyPaid and Refunded. They do
            ' not include the five-status set used for reports 9, 12 and 15.
            Case PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded
                title900 = Traduc(123)
            Case Else
                title900 = "Albaranes Balanza Emisor"
        End Select
        Dim group900 As String
        Select Case status
            Case PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded
                group900 = Traduc(123)
            Case Else
                group900 = "Albaranes"
        End Select
        Dim detail900 As String
        Select Case status
            Case PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded
                detail900 = ""
            Case Else
                detail900 = "Balanza Emisor"
        End Select
        ' Of the seven statuses listed for report 900, Paid, Voided, Invoiced and Transferred
        ' reach the Case Else texts. Deferred, OnAccount and Cancelled are not listed.
        reports.Add(builder.CreateItem(900, title900, group900, detail900, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))

        ' The four-text CreateNewItem makes a top-level node with parent 0. It adds the
        ' TipoFechaEnDocumentos filter, whose parameter is typed Integer.
        reports.Add(builder.CreateNewItem(901, Traduc(21228), Traduc(4659), Traduc(4662), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        reports.Add(builder.CreateItem(902, Traduc(13924), Traduc(1284), Traduc(13922), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(903, Traduc(1146), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        ' CreateGroupedItem adds Departamentos after the terminals. Departamentos matches no case
        ' in NewNode's type switch, so its parameter type stays Decimal.
        reports.Add(builder.CreateGroupedItem(904, Traduc(1211), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}))
        reports.Add(builder.CreateGroupedItem(905, Traduc(1182), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}))
        reports.Add(builder.CreateItem(906, Traduc(1153), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))

        Dim title907 As String
        ' Report 907 uses the three-status split of report 900: Pending, PartiallyPaid and
        ' Refunded get Traduc(1208), and any other status gets Traduc(4718).
        Select Case status
            Case PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded
                title907 = Traduc(1208)
            Case Else
                title907 = Traduc(4718)
        End Select
        reports.Add(builder.CreateItem(907, title907, New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))

        ' The group is Traduc(4663) and the detail is Traduc(229), a text that also serves as
        ' report 12's Case Else title.
        reports.Add(builder.CreateItem(908, Traduc(1207), Traduc(4663), Traduc(229), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        reports.Add(builder.CreateItem(909, Traduc(1281), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        ' CreateDetailItem adds Articulos after the terminals. Like Departamentos, its parameter
        ' is typed Decimal.
        reports.Add(builder.CreateDetailItem(910, Traduc(1248), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        ' Leaves out the optional children and parent, so this is a top-level entry with no
        ' sub-entries.
        reports.Add(builder.CreateItem(911, Traduc(20893), Traduc(4657), Traduc(4664), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        ' Reports 912 and 913 are offered only under Refunded, report 914 only under Deferred and
        ' report 915 only under OnAccount.
        reports.Add(builder.CreateItem(912, Traduc(21237), Traduc(4677), Traduc(1902), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Refunded}))
        reports.Add(builder.CreateItem(913, Traduc(1202), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Refunded}))
        reports.Add(builder.CreateItem(914, Traduc(1279), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Deferred}))
        reports.Add(builder.CreateItem(915, Traduc(1209), Traduc(3216), Traduc(4731), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.OnAccount}))
        ' Reports 916 and 917 list six statuses that include Deferred but not Paid, Voided,
        ' OnAccount or Cancelled.
        reports.Add(builder.CreateItem(916, Traduc(1178), Traduc(229), Traduc(4665), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(917, Traduc(1289), Traduc(4666), Traduc(229), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' The stock builder skips GroupingFilter and asks only for one date and the articles. This
        ' is the one entry whose filters do not depend on the grouping passed to BuildReportList.
        reports.Add(builder.CreateStockItem(918, Traduc(1184), Traduc(4667), Traduc(1904), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        reports.Add(builder.CreateItem(919, Traduc(1162), Traduc(4658), Traduc(4668), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(920, Traduc(1212), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' Offered only under the three statuses that give report 900 its translated texts.
        reports.Add(builder.CreateItem(921, Traduc(1366), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded}, Nothing, 0))
        reports.Add(builder.CreateItem(922, Traduc(13725), Traduc(12980), Traduc(13724), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(923, Traduc(21229), Traduc(14609), Traduc(1244), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(924, Traduc(21230), Traduc(14609), Traduc(14876), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' Offered only under Deferred, like report 914, whose title Traduc(1279) this entry uses
        ' as its group.
        reports.Add(builder.CreateItem(925, Traduc(21231), Traduc(1279), Traduc(21569), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Deferred}, Nothing, 0))
        reports.Add(builder.CreateItem(926, Traduc(15299), Traduc(242), Traduc(15296), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        ' The title "Packs" is a literal and is not passed through Traduc.
        reports.Add(builder.CreateItem(927, "Packs", New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' Lists only the Disabled toggle and nine statuses, every one except Cancelled, in an
        ' order of its own.
        reports.Add(builder.CreateItem(928, Traduc(15567), New FeatureToggle() {FeatureToggle.Disabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Refunded, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.Deferred, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.OnAccount, PaymentStatus.PartiallyPaid}, Nothing, 0))
        ' Reports 929 and 930 are offered only under PartiallyPaid. They reuse the titles of
        ' reports 16, 17 and 43 as group and detail texts.
        reports.Add(builder.CreateItem(929, Traduc(15589), Traduc(509), Traduc(3753), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.PartiallyPaid}, Nothing, 0))
        reports.Add(builder.CreateItem(930, Traduc(21232), Traduc(4656), Traduc(3753), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.PartiallyPaid}, Nothing, 0))
        reports.Add(builder.CreateItem(931, Traduc(15985), Traduc(1287), Traduc(15994), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' Reports 932 and 933 take the single-day, single-terminal cash drawer filters, restricted
        ' to the five-status set.
        reports.Add(builder.CreateCashDrawerItem(932, Traduc(13153), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        reports.Add(builder.CreateCashDrawerItem(933, Traduc(16044), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        reports.Add(builder.CreateItem(934, Traduc(20895), Traduc(21559), Traduc(21560), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(935, Traduc(20896), Traduc(21561), Traduc(21562), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' As with report 33, the title is group, space, detail, and only the Disabled toggle is
        ' listed.
        reports.Add(builder.CreateItem(936, String.Format("{0} {1}", Traduc(1166), Traduc(21563)), Traduc(1166), Traduc(21563), New FeatureToggle() {FeatureToggle.Disabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Refunded, PaymentStatus.PartiallyPaid, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.Deferred, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.OnAccount}, Nothing, 0))
        reports.Add(builder.CreateItem(937, Traduc(20897), Traduc(21564), Traduc(21565), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' The group text is Traduc(6543) after passing through
        ' CapaUtil.zClsString.PrimeraEnMayusculas. The other texts are used as Traduc returns
        ' them.
        reports.Add(builder.CreateItem(938, Traduc(20428), CapaUtil.zClsString.PrimeraEnMayusculas(Traduc(6543)), Traduc(21566), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' The only entry whose toggle array holds Enabled alone.
        reports.Add(builder.CreateItem(939, Traduc(13098), New FeatureToggle() {FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' Title is group and detail joined by a space. The entry is limited to the Disabled toggle
        ' and three statuses.
        reports.Add(builder.CreateItem(940, String.Format("{0} {1}", Traduc(21567), Traduc(21568)), Traduc(21567), Traduc(21568), New FeatureToggle() {FeatureToggle.Disabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Refunded, PaymentStatus.PartiallyPaid}, Nothing, 0))
        ' CreateTimedItem adds Horas after the terminals. NewNode types Horas as Date, like the
        ' Fechas range before it.
        reports.Add(builder.CreateTimedItem(941, Traduc(22029), Traduc(21586), Traduc(21587), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        ' The group text "Comensales" is a literal, while title and detail come from Traduc.
        reports.Add(builder.CreateItem(942, Traduc(22025), "Comensales", Traduc(22513), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' CreateCashItem asks for the same filters as CreateSummaryItem: the date range, the
        ' grouping's range filter and Turno. It differs only in taking group and detail texts.
        reports.Add(builder.CreateCashItem(943, Traduc(22026), Traduc(1158), Traduc(22514), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.Invoiced, PaymentStatus.Transferred}))
        ' The four-text CreateGroupedItem adds Departamentos, like the title-only form used by 904
        ' and 905.
        reports.Add(builder.CreateGroupedItem(944, Traduc(22027), Traduc(4657), Traduc(22515), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}))
        reports.Add(builder.CreateGroupedItem(945, Traduc(22187), Traduc(22516), Traduc(15994), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}))
        reports.Add(builder.CreateItem(946, Traduc(22188), Traduc(4666), Traduc(1145), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred, PaymentStatus.Cancelled}, Nothing, 0))
        reports.Add(builder.CreateItem(947, Traduc(22189), New FeatureToggle() {FeatureToggle.Disabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' Lists eight statuses, without OnAccount and Cancelled.
        reports.Add(builder.CreateItem(948, Traduc(22493), Traduc(123), Traduc(2133), New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' Reports 949 to 951 use literal texts for title, group and detail. Each title is group
        ' and detail joined by one space, and none of the three is passed through Traduc.
        reports.Add(builder.CreateItem(949, "Resumen Financiero por Días", "Resumen Financiero", "por Días", New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        reports.Add(builder.CreateItem(950, "Producción Diaria por Turnos", "Producción Diaria", "por Turnos", New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.Paid, PaymentStatus.Voided, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded, PaymentStatus.Deferred, PaymentStatus.OnAccount, PaymentStatus.Invoiced, PaymentStatus.Transferred}, Nothing, 0))
        ' Offered only under Pending, PartiallyPaid and Refunded, the same three statuses as
        ' report 921.
        reports.Add(builder.CreateItem(951, "Albaranes Comandas Facturadas (Weblink)", "Albaranes Comandas", "Facturadas (Weblink)", New FeatureToggle() {FeatureToggle.Disabled, FeatureToggle.Enabled}, New PaymentStatus() {PaymentStatus.Pending, PaymentStatus.PartiallyPaid, PaymentStatus.Refunded}, Nothing, 0))
        ' The List is returned typed as IEnumerable(Of ItemNode). Its order is the insertion order
        ' above.
        Return reports
    End Function

    ''' <summary>
    ''' A Structure, so assignment and ByVal passing copy every field, and a change made to a copy
    ''' does not reach the original. A fresh value has zero Decimals, Date.MinValue dates, False
    ''' flags and Nothing strings.
    ''' </summary>
    Public Structure ReportTotals
        Public OpeningTotal As Decimal
        Public OpeningDescription As String
        Public OpeningBalance As Decimal
        Public OpeningDate As DateTime
        Public ClosingTotal As Decimal
        Public ClosingDate As DateTime
        Public IsVisible As Boolean
        Public IsClosed As Boolean
        Public IsSelected As Boolean
        Public Notes As String
    End Structure

    Partial Private Class ReportBuilder
        ''' <summary>
        ''' Set once by the constructor and read by GroupingFilter on every entry, so one builder
        ''' yields one kind of terminal filter throughout.
        ''' </summary>
        Private grouping As EnumAgrupacionInforme

        ''' <summary>
        ''' The builder keeps no other state, so calling its methods in any order gives the same
        ''' nodes for the same arguments.
        ''' </summary>
        Public Sub New(ByVal grouping As EnumAgrupacionInforme)
            Me.grouping = grouping
        End Sub

        ''' <summary>
        ''' A catalogue entry with its title, group and detail texts, the sub-entries it opens, the
        ''' filters it asks for and the toggles and statuses it is offered under. A sub-entry has
        ''' its option number as id and the report it belongs to as parent.
        ''' </summary>
        Private Function NewNode(ByVal id As Integer, ByVal parentId As Integer, ByVal title As String, ByVal group As String, ByVal detail As String, ByVal children As List(Of ItemNode),
                                 ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus(), ByVal ParamArray filters As EnumFiltrosListados()) As ItemNode
            ' One typed parameter is built per filter, in the order the filters were passed. The
            ' caller therefore decides the order in which the parameters appear. Passing no
            ' filters gives an empty list.
            Dim parameters As New List(Of WebLink_ComandosEncriptados_InOut.ParametroListado)
            For Each filter As EnumFiltrosListados In filters
                ' Decimal is the default type, so any filter not named in the Select below, such
                ' as Local, Terminales, Turno, Departamentos or Articulos, gets a Decimal
                ' parameter.
                Dim valueType As Type = GetType(Decimal)
                Select Case filter
                    ' Both the single and range forms of date and hour filters take Date values.
                    ' For example, CreateTimedItem's Fechas and Horas both become Date parameters.
                    Case EnumFiltrosListados.Fecha, EnumFiltrosListados.Fechas, EnumFiltrosListados.Hora, EnumFiltrosListados.Horas
                        valueType = GetType(Date)
                    Case EnumFiltrosListados.TipoFechaEnDocumentos
                        valueType = GetType(Integer)
                End Select
                ' The parameter name is the enum member's name from ToString, so renaming an
                ' EnumFiltrosListados member changes the name stored here.
                parameters.Add(New WebLink_ComandosEncriptados_InOut.ParametroListado With {.CodigoParametro = filter, .NombreParametro = filter.ToString, .TipoValor = valueType})
            Next
            ' ItemNode receives detail before group, the reverse of this method's own parameter
            ' order. Keeping title, group, detail here and title, detail, group there is what
            ' lands each text in its slot.
            Return New ItemNode(id, parentId, title, detail, group, children, parameters, toggles, statuses)
        End Function

        ''' <summary>
        ''' The filter that picks the terminals of the grouping: one or a range.
        ''' </summary>
        Private Function GroupingFilter(ByVal oneOnly As Boolean) As EnumFiltrosListados
            ' Any grouping other than Local or GrupoTerminales falls to the terminal filters. For
            ' example, grouping Local with oneOnly False gives Locales, and with True gives Local.
            Select Case grouping
                Case EnumAgrupacionInforme.Local
                    Return If(oneOnly, EnumFiltrosListados.Local, EnumFiltrosListados.Locales)
                Case EnumAgrupacionInforme.GrupoTerminales
                    Return If(oneOnly, EnumFiltrosListados.GrupoTerm, EnumFiltrosListados.GrupoTerms)
                Case Else
                    Return If(oneOnly, EnumFiltrosListados.Terminal, EnumFiltrosListados.Terminales)
            End Select
        End Function

        ''' <summary>
        ''' A report over a date range and the grouping's terminals.
        ''' </summary>
        Public Function CreateItem(ByVal id As Integer, ByVal title As String, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus(), Optional ByVal children As List(Of ItemNode) = Nothing, Optional ByVal parentId As Integer = 0) As ItemNode
            ' The group and detail are empty, and the filters are always the date range and the
            ' grouping's range filter, in that order.
            Return NewNode(id, parentId, title, "", "", children, toggles, statuses, EnumFiltrosListados.Fechas, GroupingFilter(False))
        End Function

        ''' <summary>
        ''' The same filters as the title-only overload, with group and detail passed through. The
        ''' optional children and parentId make this the overload used for report 22's parent.
        ''' </summary>
        Public Function CreateItem(ByVal id As Integer, ByVal title As String, ByVal group As String, ByVal detail As String, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus(), Optional ByVal children As List(Of ItemNode) = Nothing, Optional ByVal parentId As Integer = 0) As ItemNode
            Return NewNode(id, parentId, title, group, detail, children, toggles, statuses, EnumFiltrosListados.Fechas, GroupingFilter(False))
        End Function

        ''' <summary>
        ''' Option number option of report id.
        ''' </summary>
        Public Function CreateItem(ByVal id As Integer, ByVal title As String, ByVal [option] As Integer, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus()) As ItemNode
            ' The arguments are swapped on purpose: the option becomes the node id and the report
            ' id becomes its parent. For example, CreateItem(22, t, 5, …) makes a node with id 5
            ' and parent 22.
            Return NewNode([option], id, title, "", "", Nothing, toggles, statuses, EnumFiltrosListados.Fechas, GroupingFilter(False))
        End Function

        ''' <summary>
        ''' A report that also asks which document date it goes by.
        ''' </summary>
        Public Function CreateNewItem(ByVal id As Integer, ByVal title As String, ByVal [option] As Integer, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus()) As ItemNode
            ' Swaps id and option like the overload above. It then adds TipoFechaEnDocumentos,
            ' which NewNode types as Integer, after the date range and terminals.
            Return NewNode([option], id, title, "", "", Nothing, toggles, statuses, EnumFiltrosListados.Fechas, GroupingFilter(False), EnumFiltrosListados.TipoFechaEnDocumentos)
        End Function

        ''' <summary>
        ''' The top-level form: parent is always 0 and children Nothing, with the same three filters
        ''' as the option form.
        ''' </summary>
        Public Function CreateNewItem(ByVal id As Integer, ByVal title As String, ByVal group As String, ByVal detail As String, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus()) As ItemNode
            Return NewNode(id, 0, title, group, detail, Nothing, toggles, statuses, EnumFiltrosListados.Fechas, GroupingFilter(False), EnumFiltrosListados.TipoFechaEnDocumentos)
        End Function

        ''' <summary>
        ''' A summary over dates, terminals and shifts.
        ''' </summary>
        Public Function CreateSummaryItem(ByVal id As Integer, ByVal title As String, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus()) As ItemNode
            ' The shift filter follows the date range and the grouping's range filter, so its
            ' parameter comes third.
            Return NewNode(id, 0, title, "", "", Nothing, toggles, statuses, EnumFiltrosListados.Fechas, GroupingFilter(False), EnumFiltrosListados.Turno)
        End Function

        ''' <summary>
        ''' The cash drawer of one terminal on one day and shift.
        ''' </summary>
        Public Function CreateCashDrawerItem(ByVal id As Integer, ByVal title As String, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus()) As ItemNode
            ' This builder and CreateStockItem are the only ones that use Fecha instead of Fechas.
            ' This one is also the only one that passes True to GroupingFilter, asking for a
            ' single terminal, group or local.
            Return NewNode(id, 0, title, "", "", Nothing, toggles, statuses, EnumFiltrosListados.Fecha, GroupingFilter(True), EnumFiltrosListados.Turno)
        End Function

        ''' <summary>
        ''' A report grouped by department.
        ''' </summary>
        Public Function CreateGroupedItem(ByVal id As Integer, ByVal title As String, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus()) As ItemNode
            ' The department filter comes after the date range and terminals. Its parameter is
            ' typed Decimal by NewNode's default.
            Return NewNode(id, 0, title, "", "", Nothing, toggles, statuses, EnumFiltrosListados.Fechas, GroupingFilter(False), EnumFiltrosListados.Departamentos)
        End Function

        Public Function CreateGroupedItem(ByVal id As Integer, ByVal title As String, ByVal group As String, ByVal detail As String, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus()) As ItemNode
            ' Same filters as the title-only CreateGroupedItem, with group and detail texts kept.
            Return NewNode(id, 0, title, group, detail, Nothing, toggles, statuses, EnumFiltrosListados.Fechas, GroupingFilter(False), EnumFiltrosListados.Departamentos)
        End Function

        ''' <summary>
        ''' A report detailed by article.
        ''' </summary>
        Public Function CreateDetailItem(ByVal id As Integer, ByVal title As String, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus()) As ItemNode
            ' Articles follow the date range and terminals. Their parameter is typed Decimal.
            Return NewNode(id, 0, title, "", "", Nothing, toggles, statuses, EnumFiltrosListados.Fechas, GroupingFilter(False), EnumFiltrosListados.Articulos)
        End Function

        ''' <summary>
        ''' The stock of a range of articles on a day.
        ''' </summary>
        Public Function CreateStockItem(ByVal id As Integer, ByVal title As String, ByVal group As String, ByVal detail As String, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus()) As ItemNode
            ' GroupingFilter is not called, so the grouping given to the builder has no effect on
            ' this entry's filters.
            Return NewNode(id, 0, title, group, detail, Nothing, toggles, statuses, EnumFiltrosListados.Fecha, EnumFiltrosListados.Articulos)
        End Function

        ''' <summary>
        ''' A report over dates, terminals and a range of hours.
        ''' </summary>
        Public Function CreateTimedItem(ByVal id As Integer, ByVal title As String, ByVal group As String, ByVal detail As String, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus()) As ItemNode
            ' The hour range is the third filter. NewNode types both Fechas and Horas as Date.
            Return NewNode(id, 0, title, group, detail, Nothing, toggles, statuses, EnumFiltrosListados.Fechas, GroupingFilter(False), EnumFiltrosListados.Horas)
        End Function

        ''' <summary>
        ''' A cash report over dates, terminals and shifts.
        ''' </summary>
        Public Function CreateCashItem(ByVal id As Integer, ByVal title As String, ByVal group As String, ByVal detail As String, ByVal toggles As FeatureToggle(), ByVal statuses As PaymentStatus()) As ItemNode
            ' The filter list matches CreateSummaryItem's exactly. Only the group and detail texts
            ' set the two builders apart.
            Return NewNode(id, 0, title, group, detail, Nothing, toggles, statuses, EnumFiltrosListados.Fechas, GroupingFilter(False), EnumFiltrosListados.Turno)
        End Function
    End Class

End Class
