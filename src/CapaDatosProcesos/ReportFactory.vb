Partial Public Module ReportFactory

    ''' <summary>
    ''' Maps a report kind to the listing type that prints it and builds it through the overload
    ''' that takes a Type, passing the kind along with it. Kinds from 2000 up that have no Case here
    ''' are built by number through the Integer overload. Any other kind returns Nothing, so callers
    ''' must check for Nothing rather than expect an exception.
    ''' </summary>
    Public Function CreateReport(ByVal kind As ReportKind) As ReportUtilCRXI.zClsListadoCrystal
        ' Every branch below assigns this, including the Else, so the single Return always sees a
        ' value set on purpose and never a leftover.
        Dim report As ReportUtilCRXI.zClsListadoCrystal
        ' Each Case is a single constant, so the order of the Cases does not change which one
        ' runs. Visual Basic allows duplicate Case values and runs only the first that matches. A
        ' second Case added for a kind already listed would therefore be ignored without any
        ' error.
        Select Case kind
            ' A kind of 1 matches here and comes back as a Report1 whose ID is 1. The Type
            ' overload copies the kind's number into ID after building the object. Every Case
            ' passes kind on unchanged in the same way, so the ID on any result built through this
            ' Select is the number of the kind that matched, whatever the class is called.
            Case ReportKind.Kind1
                ' Besides the type, the kind itself is passed on, so the overload receives both
                ' and not the type alone.
                report = CreateReport(GetType(SalesReports.Report1), kind)
            ' Kind2 to Kind15 repeat the shape of Kind1: one constant, one type, and the kind
            ' passed on. A Case for a new kind copies this shape. The type it names must derive
            ' from zClsListadoCrystal, because the cast after construction rejects anything else
            ' at run time, not at compile time.
            Case ReportKind.Kind2
                report = CreateReport(GetType(SalesReports.Report2), kind)
            Case ReportKind.Kind3
                report = CreateReport(GetType(SalesReports.Report3), kind)
            Case ReportKind.Kind4
                report = CreateReport(GetType(SalesReports.Report4), kind)
            Case ReportKind.Kind5
                report = CreateReport(GetType(SalesReports.Report5), kind)
            Case ReportKind.Kind6
                report = CreateReport(GetType(SalesReports.Report6), kind)
            ' GetType(SalesReports.ArticleListReport) makes the compiler check only that the type
            ' exists. Two things are found out only when a kind of 7 is actually requested:
            ' whether the class can be built with no arguments, and whether it can be cast to
            ' zClsListadoCrystal.
            Case ReportKind.Kind7
                report = CreateReport(GetType(SalesReports.ArticleListReport), kind)
            Case ReportKind.Kind8
                report = CreateReport(GetType(SalesReports.Report8), kind)
            Case ReportKind.Kind9
                report = CreateReport(GetType(SalesReports.Report9), kind)
            ' The Case compares the whole value, so 10, 1010 and 10100 are three unrelated kinds.
            ' They build Report10, Report1010 and Report10100, each with its own ID. No Case looks
            ' at digits or ranges; a number either equals a listed constant or falls to the Else.
            Case ReportKind.Kind10
                report = CreateReport(GetType(SalesReports.Report10), kind)
            Case ReportKind.Kind11
                report = CreateReport(GetType(SalesReports.Report11), kind)
            Case ReportKind.Kind12
                report = CreateReport(GetType(SalesReports.Report12), kind)
            Case ReportKind.Kind13
                report = CreateReport(GetType(SalesReports.Report13), kind)
            Case ReportKind.Kind14
                report = CreateReport(GetType(SalesReports.Report14), kind)
            Case ReportKind.Kind15
                report = CreateReport(GetType(SalesReports.Report15), kind)
            ' Kind339 sits among the low numbers but behaves as it would anywhere in the list,
            ' because the Cases are constants. The same holds for the other out-of-sequence Cases
            ' further down.
            Case ReportKind.Kind339
                report = CreateReport(GetType(SalesReports.Report339), kind)
            ' Kind16 to Kind23 map one-to-one onto Report16 to Report23. For example, a kind of 20
            ' yields a Report20 instance whose ID is 20, built through the same Activator path as
            ' every other typed listing.
            Case ReportKind.Kind16
                report = CreateReport(GetType(SalesReports.Report16), kind)
            Case ReportKind.Kind17
                report = CreateReport(GetType(SalesReports.Report17), kind)
            Case ReportKind.Kind18
                report = CreateReport(GetType(SalesReports.Report18), kind)
            Case ReportKind.Kind19
                report = CreateReport(GetType(SalesReports.Report19), kind)
            Case ReportKind.Kind20
                report = CreateReport(GetType(SalesReports.Report20), kind)
            Case ReportKind.Kind21
                report = CreateReport(GetType(SalesReports.Report21), kind)
            Case ReportKind.Kind22
                report = CreateReport(GetType(SalesReports.Report22), kind)
            Case ReportKind.Kind23
                report = CreateReport(GetType(SalesReports.Report23), kind)
            ' BreakdownBuilder, like every target type in this Select, must have a constructor
            ' that takes no arguments. The Type overload creates it through
            ' Activator.CreateInstance without passing any values, so a class that needs
            ' constructor arguments fails with an exception when kind 24 is requested.
            Case ReportKind.Kind24
                ' A few Cases use a descriptive class name instead of the ReportN pattern. The
                ' class named here is the one that gets built, whatever its name suggests.
                report = CreateReport(GetType(SalesReports.BreakdownBuilder), kind)
            Case ReportKind.Kind25
                report = CreateReport(GetType(SalesReports.Report25), kind)
            Case ReportKind.Kind26
                report = CreateReport(GetType(SalesReports.Report26), kind)
            Case ReportKind.Kind27
                report = CreateReport(GetType(SalesReports.Report27), kind)
            Case ReportKind.Kind28
                report = CreateReport(GetType(SalesReports.Report28), kind)
            Case ReportKind.Kind29
                report = CreateReport(GetType(SalesReports.Report29), kind)
            Case ReportKind.Kind30
                report = CreateReport(GetType(SalesReports.Report30), kind)
            Case ReportKind.Kind31
                report = CreateReport(GetType(SalesReports.Report31), kind)
            Case ReportKind.Kind32
                report = CreateReport(GetType(SalesReports.Report32), kind)
            Case ReportKind.Kind33
                report = CreateReport(GetType(SalesReports.Report33), kind)
            Case ReportKind.Kind34
                report = CreateReport(GetType(SalesReports.Report34), kind)
            Case ReportKind.Kind35
                report = CreateReport(GetType(SalesReports.Report35), kind)
            ' Kind36 builds CashCountReport2 from SalesReports. That class is separate from
            ' SalesReports3.CashCountReport, built for Kind1005, and from TerminalCashCountReport,
            ' built for Kind1097. The three kinds yield three distinct listing types even though
            ' their names overlap.
            Case ReportKind.Kind36
                report = CreateReport(GetType(SalesReports.CashCountReport2), kind)
            Case ReportKind.Kind37
                report = CreateReport(GetType(SalesReports.Report37), kind)
            Case ReportKind.Kind38
                report = CreateReport(GetType(SalesReports.Report38), kind)
            Case ReportKind.Kind39
                report = CreateReport(GetType(SalesReports.Report39), kind)
            Case ReportKind.Kind40
                report = CreateReport(GetType(SalesReports.Report40), kind)
            Case ReportKind.Kind41
                report = CreateReport(GetType(SalesReports.Report41), kind)
            Case ReportKind.Kind42
                report = CreateReport(GetType(SalesReports.Report42), kind)
            Case ReportKind.Kind43
                report = CreateReport(GetType(SalesReports.Report43), kind)
            Case ReportKind.Kind44
                report = CreateReport(GetType(SalesReports.Report44), kind)
            Case ReportKind.Kind45
                report = CreateReport(GetType(SalesReports.Report45), kind)
            Case ReportKind.Kind46
                report = CreateReport(GetType(SalesReports.Report46), kind)
            Case ReportKind.Kind47
                report = CreateReport(GetType(SalesReports.Report47), kind)
            Case ReportKind.Kind48
                report = CreateReport(GetType(SalesReports.Report48), kind)
            Case ReportKind.Kind49
                report = CreateReport(GetType(SalesReports.Report49), kind)
            Case ReportKind.Kind50
                report = CreateReport(GetType(SalesReports.Report50), kind)
            Case ReportKind.Kind51
                report = CreateReport(GetType(SalesReports.Report51), kind)
            Case ReportKind.Kind52
                report = CreateReport(GetType(SalesReports.Report52), kind)
            Case ReportKind.Kind53
                report = CreateReport(GetType(SalesReports.Report53), kind)
            ' ArticleProfileReport is named in this Case only. A listing requested as 54 therefore
            ' comes back as this class with ID 54, and no other kind can produce it.
            Case ReportKind.Kind54
                report = CreateReport(GetType(SalesReports.ArticleProfileReport), kind)
            Case ReportKind.Kind55
                report = CreateReport(GetType(SalesReports.Report55), kind)
            Case ReportKind.Kind56
                report = CreateReport(GetType(SalesReports.Report56), kind)
            Case ReportKind.Kind57
                report = CreateReport(GetType(SalesReports.Report57), kind)
            Case ReportKind.Kind58
                report = CreateReport(GetType(SalesReports.Report58), kind)
            Case ReportKind.Kind59
                report = CreateReport(GetType(SalesReports.Report59), kind)
            Case ReportKind.Kind60
                report = CreateReport(GetType(SalesReports.Report60), kind)
            Case ReportKind.Kind61
                report = CreateReport(GetType(SalesReports.Report61), kind)
            Case ReportKind.Kind62
                report = CreateReport(GetType(SalesReports.Report62), kind)
            Case ReportKind.Kind63
                report = CreateReport(GetType(SalesReports.Report63), kind)
            Case ReportKind.Kind64
                report = CreateReport(GetType(SalesReports.Report64), kind)
            Case ReportKind.Kind65
                report = CreateReport(GetType(SalesReports.Report65), kind)
            Case ReportKind.Kind66
                report = CreateReport(GetType(SalesReports.Report66), kind)
            Case ReportKind.Kind67
                report = CreateReport(GetType(SalesReports.Report67), kind)
            Case ReportKind.Kind68
                report = CreateReport(GetType(SalesReports.Report68), kind)
            Case ReportKind.Kind69
                report = CreateReport(GetType(SalesReports.Report69), kind)
            Case ReportKind.Kind70
                report = CreateReport(GetType(SalesReports.Report70), kind)
            Case ReportKind.Kind71
                report = CreateReport(GetType(SalesReports.Report71), kind)
            Case ReportKind.Kind72
                report = CreateReport(GetType(SalesReports.Report72), kind)
            Case ReportKind.Kind73
                report = CreateReport(GetType(SalesReports.Report73), kind)
            Case ReportKind.Kind74
                report = CreateReport(GetType(SalesReports.Report74), kind)
            Case ReportKind.Kind75
                report = CreateReport(GetType(SalesReports.Report75), kind)
            Case ReportKind.Kind76
                report = CreateReport(GetType(SalesReports.Report76), kind)
            Case ReportKind.Kind77
                report = CreateReport(GetType(SalesReports.Report77), kind)
            Case ReportKind.Kind78
                report = CreateReport(GetType(SalesReports.Report78), kind)
            Case ReportKind.Kind79
                report = CreateReport(GetType(SalesReports.Report79), kind)
            Case ReportKind.Kind80
                report = CreateReport(GetType(SalesReports.Report80), kind)
            Case ReportKind.Kind81
                report = CreateReport(GetType(SalesReports.Report81), kind)
            Case ReportKind.Kind82
                report = CreateReport(GetType(SalesReports.Report82), kind)
            Case ReportKind.Kind83
                report = CreateReport(GetType(SalesReports.Report83), kind)
            Case ReportKind.Kind84
                report = CreateReport(GetType(SalesReports.Report84), kind)
            Case ReportKind.Kind85
                report = CreateReport(GetType(SalesReports.Report85), kind)
            Case ReportKind.Kind86
                report = CreateReport(GetType(SalesReports.Report86), kind)
            Case ReportKind.Kind87
                report = CreateReport(GetType(SalesReports.Report87), kind)
            ' Kind88 builds InvoiceVatSummaryReport2. SalesReports.InvoiceVatSummaryReport,
            ' without the 2, is a separate class reached only through Kind10148. Swapping the two
            ' names would change what both kinds print, and the compiler would not complain
            ' because both classes exist.
            Case ReportKind.Kind88
                report = CreateReport(GetType(SalesReports.InvoiceVatSummaryReport2), kind)
            ' Kind340 builds a different type from Kind88 just above it. The two kinds do not
            ' share a listing.
            Case ReportKind.Kind340
                report = CreateReport(GetType(SalesReports.InvoiceVatBreakdownReport), kind)
            Case ReportKind.Kind89
                report = CreateReport(GetType(SalesReports.Report89), kind)
            Case ReportKind.Kind90
                report = CreateReport(GetType(SalesReports.Report90), kind)
            Case ReportKind.Kind91
                report = CreateReport(GetType(SalesReports.Report91), kind)
            Case ReportKind.Kind92
                report = CreateReport(GetType(SalesReports.Report92), kind)
            Case ReportKind.Kind93
                report = CreateReport(GetType(SalesReports.Report93), kind)
            Case ReportKind.Kind94
                report = CreateReport(GetType(SalesReports.Report94), kind)
            Case ReportKind.Kind95
                report = CreateReport(GetType(SalesReports.Report95), kind)
            Case ReportKind.Kind96
                report = CreateReport(GetType(SalesReports.Report96), kind)
            Case ReportKind.Kind97
                report = CreateReport(GetType(SalesReports.Report97), kind)
            Case ReportKind.Kind98
                report = CreateReport(GetType(SalesReports.Report98), kind)
            Case ReportKind.Kind99
                report = CreateReport(GetType(SalesReports.Report99), kind)
            Case ReportKind.Kind100
                report = CreateReport(GetType(SalesReports.Report100), kind)
            ' ConstantLookup goes through the same steps as any other listing here: it is created
            ' with no arguments, cast to zClsListadoCrystal and given ID 101. If it does not
            ' derive from that base class, the cast in the Type overload throws
            ' InvalidCastException when a kind of 101 is requested.
            Case ReportKind.Kind101
                report = CreateReport(GetType(SalesReports.ConstantLookup), kind)
            Case ReportKind.Kind102
                report = CreateReport(GetType(SalesReports.Report102), kind)
            Case ReportKind.Kind103
                report = CreateReport(GetType(SalesReports.Report103), kind)
            Case ReportKind.Kind104
                report = CreateReport(GetType(SalesReports.Report104), kind)
            ' Kind105, Kind173 and Kind175 build three sibling classes: LinesByPluNoDelivery,
            ' LinesByPluDelivery and LinesByPluSubClient. They share a prefix but are separate
            ' types, and each is reached by exactly one kind.
            Case ReportKind.Kind105
                report = CreateReport(GetType(SalesReports.LinesByPluNoDelivery), kind)
            ' Kind310 is matched here, between Kind105 and Kind106. Moving it elsewhere in the
            ' Select would not change the result.
            Case ReportKind.Kind310
                report = CreateReport(GetType(SalesReports.Report310), kind)
            Case ReportKind.Kind106
                report = CreateReport(GetType(SalesReports.Report106), kind)
            Case ReportKind.Kind107
                report = CreateReport(GetType(SalesReports.Report107), kind)
            Case ReportKind.Kind108
                report = CreateReport(GetType(SalesReports.Report108), kind)
            Case ReportKind.Kind109
                report = CreateReport(GetType(SalesReports.Report109), kind)
            Case ReportKind.Kind110
                report = CreateReport(GetType(SalesReports.Report110), kind)
            Case ReportKind.Kind111
                report = CreateReport(GetType(SalesReports.Report111), kind)
            Case ReportKind.Kind112
                report = CreateReport(GetType(SalesReports.Report112), kind)
            Case ReportKind.Kind113
                report = CreateReport(GetType(SalesReports.Report113), kind)
            Case ReportKind.Kind114
                report = CreateReport(GetType(SalesReports.Report114), kind)
            Case ReportKind.Kind115
                report = CreateReport(GetType(SalesReports.Report115), kind)
            ' Kind356 is tested between Kind115 and Kind116, far from Kind355 and Kind357 further
            ' down. To find the Case for a kind, search for its constant name; reading the numbers
            ' in order will miss it.
            Case ReportKind.Kind356
                report = CreateReport(GetType(SalesReports.Report356), kind)
            Case ReportKind.Kind116
                report = CreateReport(GetType(SalesReports.Report116), kind)
            Case ReportKind.Kind117
                report = CreateReport(GetType(SalesReports.Report117), kind)
            Case ReportKind.Kind118
                report = CreateReport(GetType(SalesReports.Report118), kind)
            Case ReportKind.Kind119
                report = CreateReport(GetType(SalesReports.Report119), kind)
            Case ReportKind.Kind120
                report = CreateReport(GetType(SalesReports.Report120), kind)
            Case ReportKind.Kind121
                report = CreateReport(GetType(SalesReports.Report121), kind)
            Case ReportKind.Kind122
                report = CreateReport(GetType(SalesReports.Report122), kind)
            Case ReportKind.Kind123
                report = CreateReport(GetType(SalesReports.Report123), kind)
            Case ReportKind.Kind124
                report = CreateReport(GetType(SalesReports.Report124), kind)
            ' Kind334 is matched here, between Kind124 and Kind125, while Kind333 and Kind335 sit
            ' much further down. A kind of 334 still builds Report334 with ID 334.
            Case ReportKind.Kind334
                report = CreateReport(GetType(SalesReports.Report334), kind)
            Case ReportKind.Kind125
                report = CreateReport(GetType(SalesReports.Report125), kind)
            Case ReportKind.Kind126
                report = CreateReport(GetType(SalesReports.Report126), kind)
            Case ReportKind.Kind127
                report = CreateReport(GetType(SalesReports.Report127), kind)
            Case ReportKind.Kind128
                report = CreateReport(GetType(SalesReports.Report128), kind)
            Case ReportKind.Kind129
                report = CreateReport(GetType(SalesReports.Report129), kind)
            Case ReportKind.Kind130
                report = CreateReport(GetType(SalesReports.Report130), kind)
            Case ReportKind.Kind131
                report = CreateReport(GetType(SalesReports.Report131), kind)
            Case ReportKind.Kind132
                report = CreateReport(GetType(SalesReports.Report132), kind)
            Case ReportKind.Kind133
                report = CreateReport(GetType(SalesReports.Report133), kind)
            Case ReportKind.Kind134
                report = CreateReport(GetType(SalesReports.Report134), kind)
            Case ReportKind.Kind135
                report = CreateReport(GetType(SalesReports.Report135), kind)
            Case ReportKind.Kind136
                report = CreateReport(GetType(SalesReports.Report136), kind)
            Case ReportKind.Kind137
                report = CreateReport(GetType(SalesReports.Report137), kind)
            Case ReportKind.Kind138
                report = CreateReport(GetType(SalesReports.Report138), kind)
            Case ReportKind.Kind139
                report = CreateReport(GetType(SalesReports.Report139), kind)
            Case ReportKind.Kind140
                report = CreateReport(GetType(SalesReports.Report140), kind)
            Case ReportKind.Kind141
                report = CreateReport(GetType(SalesReports.Report141), kind)
            Case ReportKind.Kind142
                report = CreateReport(GetType(SalesReports.Report142), kind)
            Case ReportKind.Kind143
                report = CreateReport(GetType(SalesReports.Report143), kind)
            ' Kind286, Kind287, Kind298 and Kind290 below are matched here, between Kind143 and
            ' Kind145, and run the same as if they were in number order.
            Case ReportKind.Kind286
                report = CreateReport(GetType(SalesReports.Report286), kind)
            Case ReportKind.Kind287
                report = CreateReport(GetType(SalesReports.Report287), kind)
            Case ReportKind.Kind298
                report = CreateReport(GetType(SalesReports.Report298), kind)
            ' Kind144 sits between Kind298 and Kind290 in this interleaved cluster. The ascending
            ' numbers resume at Kind145. The mixing affects only reading order, not which type a
            ' given value builds.
            Case ReportKind.Kind144
                report = CreateReport(GetType(SalesReports.Report144), kind)
            Case ReportKind.Kind290
                report = CreateReport(GetType(SalesReports.Report290), kind)
            Case ReportKind.Kind145
                report = CreateReport(GetType(SalesReports.Report145), kind)
            Case ReportKind.Kind146
                report = CreateReport(GetType(SalesReports.Report146), kind)
            Case ReportKind.Kind147
                report = CreateReport(GetType(SalesReports.Report147), kind)
            Case ReportKind.Kind148
                report = CreateReport(GetType(SalesReports.Report148), kind)
            ' Kind149 to Kind151 build TicketsAndAgreementsReport, PurchasesReport and
            ' SeasonListingReport. Each is a separate class from similar names used elsewhere:
            ' PurchasesReport is not PurchasesByArticleReport (Kind10105), and SeasonListingReport
            ' is neither SeasonSalesListing (Kind1094) nor SeasonPurchaseListing (Kind1099).
            Case ReportKind.Kind149
                report = CreateReport(GetType(SalesReports.TicketsAndAgreementsReport), kind)
            Case ReportKind.Kind150
                report = CreateReport(GetType(SalesReports.PurchasesReport), kind)
            Case ReportKind.Kind151
                report = CreateReport(GetType(SalesReports.SeasonListingReport), kind)
            Case ReportKind.Kind152
                report = CreateReport(GetType(SalesReports.Report152), kind)
            Case ReportKind.Kind153
                report = CreateReport(GetType(SalesReports.Report153), kind)
            Case ReportKind.Kind154
                report = CreateReport(GetType(SalesReports.Report154), kind)
            Case ReportKind.Kind155
                report = CreateReport(GetType(SalesReports.Report155), kind)
            Case ReportKind.Kind156
                report = CreateReport(GetType(SalesReports.Report156), kind)
            Case ReportKind.Kind157
                report = CreateReport(GetType(SalesReports.Report157), kind)
            Case ReportKind.Kind158
                report = CreateReport(GetType(SalesReports.Report158), kind)
            Case ReportKind.Kind159
                report = CreateReport(GetType(SalesReports.Report159), kind)
            Case ReportKind.Kind160
                report = CreateReport(GetType(SalesReports.Report160), kind)
            Case ReportKind.Kind161
                report = CreateReport(GetType(SalesReports.Report161), kind)
            Case ReportKind.Kind162
                report = CreateReport(GetType(SalesReports.Report162), kind)
            Case ReportKind.Kind163
                report = CreateReport(GetType(SalesReports.Report163), kind)
            Case ReportKind.Kind164
                report = CreateReport(GetType(SalesReports.Report164), kind)
            ' Kind282 is tested between Kind164 and Kind165, and Kind311 two Cases later, between
            ' Kind165 and Kind166. Each keeps its own type and ID: Report282 with 282, and
            ' Report311 with 311.
            Case ReportKind.Kind282
                report = CreateReport(GetType(SalesReports.Report282), kind)
            Case ReportKind.Kind165
                report = CreateReport(GetType(SalesReports.Report165), kind)
            Case ReportKind.Kind311
                report = CreateReport(GetType(SalesReports.Report311), kind)
            Case ReportKind.Kind166
                report = CreateReport(GetType(SalesReports.Report166), kind)
            Case ReportKind.Kind167
                report = CreateReport(GetType(SalesReports.Report167), kind)
            Case ReportKind.Kind168
                report = CreateReport(GetType(SalesReports.Report168), kind)
            Case ReportKind.Kind169
                report = CreateReport(GetType(SalesReports.Report169), kind)
            Case ReportKind.Kind170
                report = CreateReport(GetType(SalesReports.Report170), kind)
            Case ReportKind.Kind171
                report = CreateReport(GetType(SalesReports.Report171), kind)
            ' SummaryByClientTerminal is built only for Kind172. A kind of 172 yields it with ID
            ' 172, and no other kind reaches this class.
            Case ReportKind.Kind172
                report = CreateReport(GetType(SalesReports.SummaryByClientTerminal), kind)
            Case ReportKind.Kind173
                report = CreateReport(GetType(SalesReports.LinesByPluDelivery), kind)
            Case ReportKind.Kind174
                report = CreateReport(GetType(SalesReports.Report174), kind)
            Case ReportKind.Kind175
                report = CreateReport(GetType(SalesReports.LinesByPluSubClient), kind)
            Case ReportKind.Kind176
                report = CreateReport(GetType(SalesReports.Report176), kind)
            Case ReportKind.Kind177
                report = CreateReport(GetType(SalesReports.Report177), kind)
            Case ReportKind.Kind178
                report = CreateReport(GetType(SalesReports.Report178), kind)
            Case ReportKind.Kind179
                report = CreateReport(GetType(SalesReports.Report179), kind)
            Case ReportKind.Kind180
                report = CreateReport(GetType(SalesReports.Report180), kind)
            Case ReportKind.Kind181
                report = CreateReport(GetType(SalesReports.Report181), kind)
            ' Kind333 is matched between Kind181 and Kind182. Its numeric neighbours are matched
            ' elsewhere and in different namespaces: Kind332 builds from SalesReports2 and Kind334
            ' from SalesReports.
            Case ReportKind.Kind333
                report = CreateReport(GetType(SalesReports.Report333), kind)
            Case ReportKind.Kind182
                report = CreateReport(GetType(SalesReports.Report182), kind)
            Case ReportKind.Kind183
                report = CreateReport(GetType(SalesReports.Report183), kind)
            Case ReportKind.Kind184
                report = CreateReport(GetType(SalesReports.Report184), kind)
            Case ReportKind.Kind185
                report = CreateReport(GetType(SalesReports.Report185), kind)
            Case ReportKind.Kind186
                report = CreateReport(GetType(SalesReports.Report186), kind)
            Case ReportKind.Kind187
                report = CreateReport(GetType(SalesReports.Report187), kind)
            Case ReportKind.Kind188
                report = CreateReport(GetType(SalesReports.Report188), kind)
            Case ReportKind.Kind189
                report = CreateReport(GetType(SalesReports.Report189), kind)
            Case ReportKind.Kind190
                report = CreateReport(GetType(SalesReports.Report190), kind)
            Case ReportKind.Kind191
                report = CreateReport(GetType(SalesReports.Report191), kind)
            Case ReportKind.Kind192
                report = CreateReport(GetType(SalesReports.Report192), kind)
            Case ReportKind.Kind193
                report = CreateReport(GetType(SalesReports.Report193), kind)
            Case ReportKind.Kind194
                report = CreateReport(GetType(SalesReports.Report194), kind)
            Case ReportKind.Kind195
                report = CreateReport(GetType(SalesReports.Report195), kind)
            Case ReportKind.Kind196
                report = CreateReport(GetType(SalesReports.Report196), kind)
            Case ReportKind.Kind197
                report = CreateReport(GetType(SalesReports.Report197), kind)
            Case ReportKind.Kind198
                report = CreateReport(GetType(SalesReports.Report198), kind)
            Case ReportKind.Kind199
                report = CreateReport(GetType(SalesReports.Report199), kind)
            Case ReportKind.Kind200
                report = CreateReport(GetType(SalesReports.Report200), kind)
            Case ReportKind.Kind201
                report = CreateReport(GetType(SalesReports.Report201), kind)
            Case ReportKind.Kind202
                report = CreateReport(GetType(SalesReports.Report202), kind)
            ' From Kind203 to Kind227 the types come from SalesReports2, not SalesReports. The
            ' namespace is part of the type, so each Case must keep its own qualifier.
            Case ReportKind.Kind203
                report = CreateReport(GetType(SalesReports2.Report203), kind)
            ' Kind204 and Kind205 build CommissionByDeliveryReport and CommissionByArticleReport,
            ' both from SalesReports2. They are two classes, and the listing carries ID 204 or 205
            ' depending on which kind matched.
            Case ReportKind.Kind204
                report = CreateReport(GetType(SalesReports2.CommissionByDeliveryReport), kind)
            Case ReportKind.Kind205
                report = CreateReport(GetType(SalesReports2.CommissionByArticleReport), kind)
            Case ReportKind.Kind206
                report = CreateReport(GetType(SalesReports2.Report206), kind)
            Case ReportKind.Kind207
                report = CreateReport(GetType(SalesReports2.Report207), kind)
            Case ReportKind.Kind208
                report = CreateReport(GetType(SalesReports2.Report208), kind)
            Case ReportKind.Kind209
                report = CreateReport(GetType(SalesReports2.Report209), kind)
            Case ReportKind.Kind210
                report = CreateReport(GetType(SalesReports2.Report210), kind)
            Case ReportKind.Kind211
                report = CreateReport(GetType(SalesReports2.Report211), kind)
            Case ReportKind.Kind212
                report = CreateReport(GetType(SalesReports2.Report212), kind)
            Case ReportKind.Kind213
                report = CreateReport(GetType(SalesReports2.Report213), kind)
            Case ReportKind.Kind214
                report = CreateReport(GetType(SalesReports2.Report214), kind)
            Case ReportKind.Kind215
                report = CreateReport(GetType(SalesReports2.Report215), kind)
            Case ReportKind.Kind216
                report = CreateReport(GetType(SalesReports2.Report216), kind)
            Case ReportKind.Kind217
                report = CreateReport(GetType(SalesReports2.Report217), kind)
            Case ReportKind.Kind218
                report = CreateReport(GetType(SalesReports2.Report218), kind)
            ' Kind297 is matched inside the SalesReports2 run, between Kind218 and Kind219, and
            ' builds SalesReports2.Report297. Its numeric neighbours Kind296 and Kind298 are
            ' matched elsewhere, and both take their types from SalesReports.
            Case ReportKind.Kind297
                report = CreateReport(GetType(SalesReports2.Report297), kind)
            Case ReportKind.Kind219
                report = CreateReport(GetType(SalesReports2.Report219), kind)
            Case ReportKind.Kind220
                report = CreateReport(GetType(SalesReports2.Report220), kind)
            Case ReportKind.Kind221
                report = CreateReport(GetType(SalesReports2.Report221), kind)
            Case ReportKind.Kind222
                report = CreateReport(GetType(SalesReports2.Report222), kind)
            Case ReportKind.Kind223
                report = CreateReport(GetType(SalesReports2.Report223), kind)
            Case ReportKind.Kind224
                report = CreateReport(GetType(SalesReports2.Report224), kind)
            Case ReportKind.Kind225
                report = CreateReport(GetType(SalesReports2.Report225), kind)
            ' Kind226 and Kind227 build ComparativePluReport and PluComparisonReport, two
            ' different SalesReports2 classes with similar names. A third,
            ' SalesReports.PluSalesComparisonReport, is reached through Kind1036. Swapping any two
            ' of these names changes which listing a kind prints, and there is no compile error
            ' because all three exist.
            Case ReportKind.Kind226
                report = CreateReport(GetType(SalesReports2.ComparativePluReport), kind)
            Case ReportKind.Kind227
                report = CreateReport(GetType(SalesReports2.PluComparisonReport), kind)
            ' From Kind228 the types come from SalesReports again, apart from the Cases below that
            ' name SalesReports2 explicitly.
            Case ReportKind.Kind228
                report = CreateReport(GetType(SalesReports.Report228), kind)
            Case ReportKind.Kind229
                report = CreateReport(GetType(SalesReports.Report229), kind)
            Case ReportKind.Kind230
                report = CreateReport(GetType(SalesReports.Report230), kind)
            Case ReportKind.Kind231
                report = CreateReport(GetType(SalesReports.Report231), kind)
            Case ReportKind.Kind232
                report = CreateReport(GetType(SalesReports.Report232), kind)
            Case ReportKind.Kind233
                report = CreateReport(GetType(SalesReports.Report233), kind)
            Case ReportKind.Kind234
                report = CreateReport(GetType(SalesReports.Report234), kind)
            Case ReportKind.Kind235
                report = CreateReport(GetType(SalesReports.Report235), kind)
            Case ReportKind.Kind236
                report = CreateReport(GetType(SalesReports.Report236), kind)
            Case ReportKind.Kind237
                report = CreateReport(GetType(SalesReports.Report237), kind)
            ' Kind345 is matched between Kind237 and Kind238. Kind343 and Kind344 come a few Cases
            ' later, between Kind240 and Kind241. All three take their types from SalesReports.
            Case ReportKind.Kind345
                report = CreateReport(GetType(SalesReports.Report345), kind)
            Case ReportKind.Kind238
                report = CreateReport(GetType(SalesReports.Report238), kind)
            Case ReportKind.Kind239
                report = CreateReport(GetType(SalesReports.Report239), kind)
            Case ReportKind.Kind240
                report = CreateReport(GetType(SalesReports.Report240), kind)
            Case ReportKind.Kind343
                report = CreateReport(GetType(SalesReports.Report343), kind)
            Case ReportKind.Kind344
                report = CreateReport(GetType(SalesReports.Report344), kind)
            Case ReportKind.Kind241
                report = CreateReport(GetType(SalesReports.Report241), kind)
            Case ReportKind.Kind242
                report = CreateReport(GetType(SalesReports.Report242), kind)
            Case ReportKind.Kind243
                report = CreateReport(GetType(SalesReports.Report243), kind)
            Case ReportKind.Kind244
                report = CreateReport(GetType(SalesReports.Report244), kind)
            Case ReportKind.Kind245
                report = CreateReport(GetType(SalesReports.Report245), kind)
            Case ReportKind.Kind246
                report = CreateReport(GetType(SalesReports.Report246), kind)
            ' Kind304 to Kind309 are matched here, after Kind246 and before the Kind247 block.
            ' Kind310 and Kind311 are matched much earlier, and Kind312 onward comes after
            ' Kind303. The three hundreds are therefore spread across several places in this
            ' Select.
            Case ReportKind.Kind304
                report = CreateReport(GetType(SalesReports.Report304), kind)
            Case ReportKind.Kind305
                report = CreateReport(GetType(SalesReports.Report305), kind)
            Case ReportKind.Kind306
                report = CreateReport(GetType(SalesReports.Report306), kind)
            Case ReportKind.Kind307
                report = CreateReport(GetType(SalesReports.Report307), kind)
            Case ReportKind.Kind308
                report = CreateReport(GetType(SalesReports.Report308), kind)
            Case ReportKind.Kind309
                report = CreateReport(GetType(SalesReports.Report309), kind)
            ' Kind247 to Kind260 take their types from SalesReports2. Several of these class names
            ' also exist in SalesReports as separate classes.
            Case ReportKind.Kind247
                report = CreateReport(GetType(SalesReports2.InvoiceSalesByDateReport), kind)
            Case ReportKind.Kind248
                report = CreateReport(GetType(SalesReports2.CustomerSalesReport), kind)
            Case ReportKind.Kind249
                ' SalesReports2.ArticleSalesReport is not the same class as
                ' SalesReports.ArticleSalesReport used for Kind1074. Dropping or changing the
                ' namespace would build the other listing.
                report = CreateReport(GetType(SalesReports.ArticleSalesReport), kind)
            Case ReportKind.Kind250
                report = CreateReport(GetType(SalesReports2.ClientFollowUpReport), kind)
            Case ReportKind.Kind251
                report = CreateReport(GetType(SalesReports2.ClientOperationsReport), kind)
            ' Kind281 is matched inside the Kind247 to Kind260 block and builds
            ' SalesReports2.ClientFollowupListing. That is a different class from
            ' ClientFollowUpReport, built for Kind250 two Cases above. Visual Basic ignores letter
            ' case in names, so the two differ only by their endings, Listing and Report.
            Case ReportKind.Kind281
                report = CreateReport(GetType(SalesReports2.ClientFollowupListing), kind)
            Case ReportKind.Kind252
                report = CreateReport(GetType(SalesReports2.ClientSalesReport), kind)
            Case ReportKind.Kind253
                report = CreateReport(GetType(SalesReports2.MonthlyConsumptionReport), kind)
            Case ReportKind.Kind254
                report = CreateReport(GetType(SalesReports2.ConsumptionDetailReport), kind)
            Case ReportKind.Kind255
                report = CreateReport(GetType(SalesReports2.ConsumptionSummaryReport), kind)
            Case ReportKind.Kind256
                ' SalesReports2.VatSummaryReport is a separate class from
                ' SalesReports.VatSummaryReport used for Kind1053. The qualifier decides which one
                ' is built.
                report = CreateReport(GetType(SalesReports2.VatSummaryReport), kind)
            Case ReportKind.Kind257
                report = CreateReport(GetType(SalesReports2.ClientProfitabilityReport), kind)
            Case ReportKind.Kind258
                report = CreateReport(GetType(SalesReports2.SeriesTerminalSummaryReport), kind)
            Case ReportKind.Kind259
                report = CreateReport(GetType(SalesReports2.PluConsumptionReport), kind)
            ' Kind260 builds SalesReports2.ArticleSalesReport2. Only the name written here decides
            ' which of the similarly named article sales types is built for 260, and the 2 suffix
            ' makes it a class of its own.
            Case ReportKind.Kind260
                report = CreateReport(GetType(SalesReports2.ArticleSalesReport2), kind)
            ' From Kind261 the types return to SalesReports until the next SalesReports2 Case.
            Case ReportKind.Kind261
                report = CreateReport(GetType(SalesReports.Report261), kind)
            Case ReportKind.Kind262
                report = CreateReport(GetType(SalesReports.Report262), kind)
            Case ReportKind.Kind263
                report = CreateReport(GetType(SalesReports.Report263), kind)
            ' Kind283 is tested between Kind263 and Kind264. A kind of 283 builds Report283 with
            ' ID 283, while Kind282 and Kind284 are matched in other places.
            Case ReportKind.Kind283
                report = CreateReport(GetType(SalesReports.Report283), kind)
            Case ReportKind.Kind264
                report = CreateReport(GetType(SalesReports.Report264), kind)
            Case ReportKind.Kind265
                report = CreateReport(GetType(SalesReports.Report265), kind)
            Case ReportKind.Kind266
                report = CreateReport(GetType(SalesReports.Report266), kind)
            Case ReportKind.Kind267
                report = CreateReport(GetType(SalesReports.Report267), kind)
            Case ReportKind.Kind268
                report = CreateReport(GetType(SalesReports.Report268), kind)
            Case ReportKind.Kind269
                report = CreateReport(GetType(SalesReports.Report269), kind)
            Case ReportKind.Kind270
                report = CreateReport(GetType(SalesReports.Report270), kind)
            Case ReportKind.Kind271
                report = CreateReport(GetType(SalesReports.Report271), kind)
            Case ReportKind.Kind272
                report = CreateReport(GetType(SalesReports.Report272), kind)
            Case ReportKind.Kind273
                report = CreateReport(GetType(SalesReports.Report273), kind)
            Case ReportKind.Kind274
                report = CreateReport(GetType(SalesReports.Report274), kind)
            Case ReportKind.Kind275
                report = CreateReport(GetType(SalesReports.Report275), kind)
            Case ReportKind.Kind276
                report = CreateReport(GetType(SalesReports.Report276), kind)
            ' Kind378 is matched here, between Kind276 and Kind277. Its place in the list has no
            ' effect on which type is built.
            Case ReportKind.Kind378
                report = CreateReport(GetType(SalesReports.LotTraceabilityReport), kind)
            Case ReportKind.Kind277
                report = CreateReport(GetType(SalesReports.Report277), kind)
            Case ReportKind.Kind278
                report = CreateReport(GetType(SalesReports.Report278), kind)
            Case ReportKind.Kind279
                report = CreateReport(GetType(SalesReports.Report279), kind)
            Case ReportKind.Kind280
                report = CreateReport(GetType(SalesReports.Report280), kind)
            ' Several numbers are missing from this run because they are matched earlier in the
            ' Select: 286 and 287, 290, 297 and 298. Their absence here does not send them to the
            ' Else or to Nothing.
            Case ReportKind.Kind284
                report = CreateReport(GetType(SalesReports.Report284), kind)
            Case ReportKind.Kind285
                report = CreateReport(GetType(SalesReports.Report285), kind)
            Case ReportKind.Kind288
                report = CreateReport(GetType(SalesReports.Report288), kind)
            Case ReportKind.Kind289
                report = CreateReport(GetType(SalesReports.Report289), kind)
            Case ReportKind.Kind291
                report = CreateReport(GetType(SalesReports.Report291), kind)
            Case ReportKind.Kind292
                report = CreateReport(GetType(SalesReports.Report292), kind)
            Case ReportKind.Kind293
                report = CreateReport(GetType(SalesReports.Report293), kind)
            Case ReportKind.Kind294
                report = CreateReport(GetType(SalesReports.Report294), kind)
            Case ReportKind.Kind295
                report = CreateReport(GetType(SalesReports.Report295), kind)
            Case ReportKind.Kind296
                report = CreateReport(GetType(SalesReports.Report296), kind)
            ' Kind299 and Kind300 use SalesReports2, while Kind301 to Kind303 just after them go
            ' back to SalesReports. The namespace changes from one Case to the next here.
            Case ReportKind.Kind299
                report = CreateReport(GetType(SalesReports2.Report299), kind)
            Case ReportKind.Kind300
                report = CreateReport(GetType(SalesReports2.Report300), kind)
            Case ReportKind.Kind301
                report = CreateReport(GetType(SalesReports.Report301), kind)
            Case ReportKind.Kind302
                report = CreateReport(GetType(SalesReports.Report302), kind)
            Case ReportKind.Kind303
                report = CreateReport(GetType(SalesReports.Report303), kind)
            ' Kind312 follows Kind303 directly because 304 to 311 are matched earlier. If any of
            ' those earlier Cases were removed, that number would reach the Else and, being below
            ' 2000, return Nothing.
            Case ReportKind.Kind312
                report = CreateReport(GetType(SalesReports.Report312), kind)
            Case ReportKind.Kind313
                report = CreateReport(GetType(SalesReports.Report313), kind)
            Case ReportKind.Kind314
                report = CreateReport(GetType(SalesReports.Report314), kind)
            Case ReportKind.Kind315
                report = CreateReport(GetType(SalesReports.Report315), kind)
            ' Kind316 to Kind318, Kind326, Kind327, Kind332 and Kind359 to Kind360 use
            ' SalesReports2. The Cases around them use SalesReports.
            Case ReportKind.Kind316
                report = CreateReport(GetType(SalesReports2.Report316), kind)
            Case ReportKind.Kind317
                report = CreateReport(GetType(SalesReports2.Report317), kind)
            Case ReportKind.Kind318
                report = CreateReport(GetType(SalesReports2.Report318), kind)
            Case ReportKind.Kind319
                report = CreateReport(GetType(SalesReports.Report319), kind)
            Case ReportKind.Kind320
                report = CreateReport(GetType(SalesReports.Report320), kind)
            Case ReportKind.Kind321
                report = CreateReport(GetType(SalesReports.Report321), kind)
            Case ReportKind.Kind322
                report = CreateReport(GetType(SalesReports.Report322), kind)
            Case ReportKind.Kind323
                report = CreateReport(GetType(SalesReports.Report323), kind)
            Case ReportKind.Kind324
                report = CreateReport(GetType(SalesReports.Report324), kind)
            Case ReportKind.Kind325
                report = CreateReport(GetType(SalesReports.Report325), kind)
            Case ReportKind.Kind326
                report = CreateReport(GetType(SalesReports2.Report326), kind)
            Case ReportKind.Kind327
                report = CreateReport(GetType(SalesReports2.Report327), kind)
            ' Kind331 follows Kind327 because 328, 329 and 330 have no Case anywhere. For example,
            ' a kind of 329 passes every Case, reaches the Else, fails the 2000 test and returns
            ' Nothing, while a kind of 331 builds Report331.
            Case ReportKind.Kind331
                report = CreateReport(GetType(SalesReports.Report331), kind)
            Case ReportKind.Kind332
                report = CreateReport(GetType(SalesReports2.Report332), kind)
            ' Kind335 builds SalesSublinesReport, and Kind376 further down builds
            ' DeliveryNoteSublinesReport. They are separate classes, each reached by a single
            ' kind.
            Case ReportKind.Kind335
                report = CreateReport(GetType(SalesReports.SalesSublinesReport), kind)
            Case ReportKind.Kind336
                report = CreateReport(GetType(SalesReports.Report336), kind)
            Case ReportKind.Kind337
                report = CreateReport(GetType(SalesReports.Report337), kind)
            Case ReportKind.Kind338
                report = CreateReport(GetType(SalesReports.Report338), kind)
            ' Kind341 follows Kind338 because Kind339 and Kind340 are matched near the top of the
            ' Select. Moving those two Cases down to this spot would not change any result.
            Case ReportKind.Kind341
                report = CreateReport(GetType(SalesReports.Report341), kind)
            Case ReportKind.Kind342
                report = CreateReport(GetType(SalesReports.Report342), kind)
            ' Kind346 follows Kind342 because Kind343 to Kind345 are matched earlier, among the
            ' Cases from Kind237 to Kind241.
            Case ReportKind.Kind346
                report = CreateReport(GetType(SalesReports.Report346), kind)
            Case ReportKind.Kind347
                report = CreateReport(GetType(SalesReports.Report347), kind)
            Case ReportKind.Kind348
                report = CreateReport(GetType(SalesReports.Report348), kind)
            Case ReportKind.Kind349
                report = CreateReport(GetType(SalesReports.Report349), kind)
            Case ReportKind.Kind350
                report = CreateReport(GetType(SalesReports.Report350), kind)
            ' Kind351 builds CashPaymentsReport. It is a separate class from CashByPaymentReport
            ' (Kind1031) and from the two PaymentSummaryReport classes reached through Kind10112
            ' and Kind10136.
            Case ReportKind.Kind351
                report = CreateReport(GetType(SalesReports.CashPaymentsReport), kind)
            Case ReportKind.Kind352
                report = CreateReport(GetType(SalesReports.Report352), kind)
            Case ReportKind.Kind353
                report = CreateReport(GetType(SalesReports.Report353), kind)
            Case ReportKind.Kind354
                report = CreateReport(GetType(SalesReports.Report354), kind)
            Case ReportKind.Kind355
                report = CreateReport(GetType(SalesReports.Report355), kind)
            ' Kind357 follows Kind355 because Kind356 is matched much earlier, between Kind115 and
            ' Kind116.
            Case ReportKind.Kind357
                report = CreateReport(GetType(SalesReports.Report357), kind)
            Case ReportKind.Kind358
                report = CreateReport(GetType(SalesReports.Report358), kind)
            ' Kind359 and Kind360 switch to SalesReports2, and the next Case, Kind364, goes back
            ' to SalesReports. In this stretch the qualifier has to be checked Case by Case rather
            ' than assumed from the neighbours.
            Case ReportKind.Kind359
                report = CreateReport(GetType(SalesReports2.Report359), kind)
            Case ReportKind.Kind360
                report = CreateReport(GetType(SalesReports2.Report360), kind)
            ' Kind364 is matched ahead of Kind361. Because the Cases are constants, it still runs
            ' only for its own value.
            Case ReportKind.Kind364
                report = CreateReport(GetType(SalesReports.Report364), kind)
            Case ReportKind.Kind361
                report = CreateReport(GetType(SalesReports.Report361), kind)
            Case ReportKind.Kind362
                report = CreateReport(GetType(SalesReports.Report362), kind)
            Case ReportKind.Kind363
                report = CreateReport(GetType(SalesReports.Report363), kind)
            ' Kind365 follows Kind363 because Kind364 is tested ahead of Kind361. From here to
            ' Kind374 the run is ascending and every type comes from SalesReports.
            Case ReportKind.Kind365
                report = CreateReport(GetType(SalesReports.Report365), kind)
            Case ReportKind.Kind366
                report = CreateReport(GetType(SalesReports.Report366), kind)
            Case ReportKind.Kind367
                report = CreateReport(GetType(SalesReports.Report367), kind)
            Case ReportKind.Kind368
                report = CreateReport(GetType(SalesReports.Report368), kind)
            Case ReportKind.Kind369
                report = CreateReport(GetType(SalesReports.Report369), kind)
            Case ReportKind.Kind370
                report = CreateReport(GetType(SalesReports.Report370), kind)
            Case ReportKind.Kind371
                report = CreateReport(GetType(SalesReports.Report371), kind)
            Case ReportKind.Kind372
                report = CreateReport(GetType(SalesReports.Report372), kind)
            Case ReportKind.Kind373
                report = CreateReport(GetType(SalesReports.Report373), kind)
            Case ReportKind.Kind374
                report = CreateReport(GetType(SalesReports.Report374), kind)
            ' Kind375 builds VatRegimeReport, one of several VAT classes reached by different
            ' kinds. The others are VatSummaryReport in two namespaces (Kind256 and Kind1053),
            ' VatSummaryReport2 (Kind1079), VatSummaryReport3 (Kind10152), VatBreakdownReport
            ' (Kind1091) and InvoiceVatBreakdownReport (Kind340). Each is reached by exactly one
            ' kind.
            Case ReportKind.Kind375
                report = CreateReport(GetType(SalesReports.VatRegimeReport), kind)
            Case ReportKind.Kind376
                report = CreateReport(GetType(SalesReports.DeliveryNoteSublinesReport), kind)
            Case ReportKind.Kind377
                report = CreateReport(GetType(SalesReports.Report377), kind)
            ' Kind379 follows Kind377 because Kind378 is matched earlier, between Kind276 and
            ' Kind277.
            Case ReportKind.Kind379
                report = CreateReport(GetType(SalesReports.Report379), kind)
            ' Kind380 to Kind386 use SalesReports2. Kind387 just after them is back in
            ' SalesReports.
            Case ReportKind.Kind380
                report = CreateReport(GetType(SalesReports2.Report380), kind)
            Case ReportKind.Kind381
                report = CreateReport(GetType(SalesReports2.Report381), kind)
            Case ReportKind.Kind382
                report = CreateReport(GetType(SalesReports2.Report382), kind)
            Case ReportKind.Kind383
                report = CreateReport(GetType(SalesReports2.Report383), kind)
            Case ReportKind.Kind384
                report = CreateReport(GetType(SalesReports2.Report384), kind)
            Case ReportKind.Kind385
                report = CreateReport(GetType(SalesReports2.Report385), kind)
            Case ReportKind.Kind386
                report = CreateReport(GetType(SalesReports2.Report386), kind)
            ' Kind387 is the highest Case below 1001. A kind of 388 passes it, reaches the Else
            ' and, being under 2000, returns Nothing. The same happens for every number up to
            ' 1000.
            Case ReportKind.Kind387
                report = CreateReport(GetType(SalesReports.SubstituteInvoiceReport), kind)
            ' The kinds from 1001 to 1099 all build types from SalesReports.
            Case ReportKind.Kind1001
                ' A kind of 1001 lies above the gap but still below 2000. Without this Case it
                ' would return Nothing rather than reach the custom path. With it, the result is a
                ' DepartmentHourlySalesReport whose ID is 1001.
                report = CreateReport(GetType(SalesReports.DepartmentHourlySalesReport), kind)
            Case ReportKind.Kind1002
                report = CreateReport(GetType(SalesReports.DepartmentSalesReport), kind)
            Case ReportKind.Kind1003
                report = CreateReport(GetType(SalesReports.ProductSalesReport), kind)
            Case ReportKind.Kind1004
                report = CreateReport(GetType(SalesReports.Report1004), kind)
            ' Kind1005 builds its type from SalesReports3, a third namespace alongside
            ' SalesReports and SalesReports2. From Kind1001 onward, Kind1027, Kind10101 and
            ' Kind10130 also take their types from SalesReports3; every other Case in that range
            ' uses SalesReports.
            Case ReportKind.Kind1005
                report = CreateReport(GetType(SalesReports3.CashCountReport), kind)
            Case ReportKind.Kind1006
                report = CreateReport(GetType(SalesReports.PluSalesReport), kind)
            Case ReportKind.Kind1007
                report = CreateReport(GetType(SalesReports.Report1007), kind)
            Case ReportKind.Kind1008
                report = CreateReport(GetType(SalesReports.DocumentLinesReport), kind)
            Case ReportKind.Kind1009
                report = CreateReport(GetType(SalesReports.Report1009), kind)
            Case ReportKind.Kind1010
                report = CreateReport(GetType(SalesReports.Report1010), kind)
            Case ReportKind.Kind1011
                report = CreateReport(GetType(SalesReports.SpecialDepartmentsReport), kind)
            Case ReportKind.Kind1012
                report = CreateReport(GetType(SalesReports.SpecialSalesListing), kind)
            Case ReportKind.Kind1013
                report = CreateReport(GetType(SalesReports.PlusArticleListing), kind)
            Case ReportKind.Kind1014
                report = CreateReport(GetType(SalesReports.PluSalesReport2), kind)
            Case ReportKind.Kind1015
                report = CreateReport(GetType(SalesReports.Report1015), kind)
            Case ReportKind.Kind1016
                report = CreateReport(GetType(SalesReports.Report1016), kind)
            Case ReportKind.Kind1017
                report = CreateReport(GetType(SalesReports.Report1017), kind)
            Case ReportKind.Kind1018
                report = CreateReport(GetType(SalesReports.TerminalDailySalesReport), kind)
            Case ReportKind.Kind1019
                report = CreateReport(GetType(SalesReports.Report1019), kind)
            Case ReportKind.Kind1020
                report = CreateReport(GetType(SalesReports.Report1020), kind)
            Case ReportKind.Kind1021
                report = CreateReport(GetType(SalesReports.Report1021), kind)
            Case ReportKind.Kind1022
                report = CreateReport(GetType(SalesReports.Report1022), kind)
            Case ReportKind.Kind1023
                report = CreateReport(GetType(SalesReports.Report1023), kind)
            Case ReportKind.Kind1024
                report = CreateReport(GetType(SalesReports.Report1024), kind)
            Case ReportKind.Kind1025
                report = CreateReport(GetType(SalesReports.Report1025), kind)
            Case ReportKind.Kind1026
                report = CreateReport(GetType(SalesReports.Report1026), kind)
            ' Kind1027 builds SalesReports3.DepartmentSalesReport2.
            ' SalesReports.DepartmentSalesReport (Kind1002), DepartmentSalesReport3 (Kind10114)
            ' and DepartmentSalesReport4 (Kind10154) are separate classes. The suffix and the
            ' namespace together pick the listing.
            Case ReportKind.Kind1027
                report = CreateReport(GetType(SalesReports3.DepartmentSalesReport2), kind)
            ' Kind1028 builds CashRegisterReport, Kind1041 builds CashRegisterReport2, and
            ' Kind10135 builds CashRegisterSummaryReport. Each of these kinds reaches exactly one
            ' of the three classes.
            Case ReportKind.Kind1028
                report = CreateReport(GetType(SalesReports.CashRegisterReport), kind)
            Case ReportKind.Kind1029
                report = CreateReport(GetType(SalesReports.Report1029), kind)
            Case ReportKind.Kind1030
                report = CreateReport(GetType(SalesReports.Report1030), kind)
            Case ReportKind.Kind1031
                report = CreateReport(GetType(SalesReports.CashByPaymentReport), kind)
            Case ReportKind.Kind1032
                report = CreateReport(GetType(SalesReports.Report1032), kind)
            Case ReportKind.Kind1033
                report = CreateReport(GetType(SalesReports.ArticleSalesByLocalReport), kind)
            Case ReportKind.Kind1034
                report = CreateReport(GetType(SalesReports.ArticleMonthlyReport), kind)
            Case ReportKind.Kind1035
                report = CreateReport(GetType(SalesReports.DepartmentMonthlyReport), kind)
            Case ReportKind.Kind1036
                report = CreateReport(GetType(SalesReports.PluSalesComparisonReport), kind)
            Case ReportKind.Kind1037
                report = CreateReport(GetType(SalesReports.Report1037), kind)
            Case ReportKind.Kind1038
                report = CreateReport(GetType(SalesReports.Report1038), kind)
            Case ReportKind.Kind1039
                report = CreateReport(GetType(SalesReports.Report1039), kind)
            Case ReportKind.Kind1040
                report = CreateReport(GetType(SalesReports.Report1040), kind)
            Case ReportKind.Kind1041
                report = CreateReport(GetType(SalesReports.CashRegisterReport2), kind)
            Case ReportKind.Kind1042
                report = CreateReport(GetType(SalesReports.Report1042), kind)
            Case ReportKind.Kind1043
                report = CreateReport(GetType(SalesReports.Report1043), kind)
            Case ReportKind.Kind1044
                report = CreateReport(GetType(SalesReports.Report1044), kind)
            Case ReportKind.Kind1045
                report = CreateReport(GetType(SalesReports.CashBoxListing), kind)
            Case ReportKind.Kind1046
                report = CreateReport(GetType(SalesReports.Report1046), kind)
            Case ReportKind.Kind1047
                report = CreateReport(GetType(SalesReports.DepartmentSalesListing), kind)
            Case ReportKind.Kind1048
                report = CreateReport(GetType(SalesReports.DepartmentVatReport), kind)
            Case ReportKind.Kind1049
                report = CreateReport(GetType(SalesReports.Report1049), kind)
            Case ReportKind.Kind1050
                report = CreateReport(GetType(SalesReports.TerminalDocumentReport), kind)
            Case ReportKind.Kind1051
                report = CreateReport(GetType(SalesReports.Report1051), kind)
            Case ReportKind.Kind1052
                report = CreateReport(GetType(SalesReports.Report1052), kind)
            Case ReportKind.Kind1053
                ' SalesReports.VatSummaryReport is not the SalesReports2 class of the same name
                ' used for Kind256.
                report = CreateReport(GetType(SalesReports.VatSummaryReport), kind)
            Case ReportKind.Kind1054
                report = CreateReport(GetType(SalesReports.Report1054), kind)
            Case ReportKind.Kind1055
                report = CreateReport(GetType(SalesReports.Report1055), kind)
            Case ReportKind.Kind1056
                report = CreateReport(GetType(SalesReports.Report1056), kind)
            Case ReportKind.Kind1057
                report = CreateReport(GetType(SalesReports.Report1057), kind)
            Case ReportKind.Kind1058
                report = CreateReport(GetType(SalesReports.Report1058), kind)
            Case ReportKind.Kind1059
                report = CreateReport(GetType(SalesReports.Report1059), kind)
            Case ReportKind.Kind1060
                report = CreateReport(GetType(SalesReports.DepartmentPluReport), kind)
            Case ReportKind.Kind1061
                report = CreateReport(GetType(SalesReports.TerminalWeeklyReport), kind)
            Case ReportKind.Kind1062
                report = CreateReport(GetType(SalesReports.ShiftTicketCountReport), kind)
            Case ReportKind.Kind1063
                report = CreateReport(GetType(SalesReports.ShiftGuestCountReport), kind)
            Case ReportKind.Kind1064
                report = CreateReport(GetType(SalesReports.DepartmentSalesPlusReport), kind)
            Case ReportKind.Kind1065
                report = CreateReport(GetType(SalesReports.PaymentMethodsReport), kind)
            Case ReportKind.Kind1066
                report = CreateReport(GetType(SalesReports.Report1066), kind)
            ' Kind1067 builds SalesReports.DepartmentPlusReport.
            ' SalesReports3.DepartmentPlusReport2, reached through Kind10130, is a different class
            ' in a different namespace. Kind1064 builds a third class, DepartmentSalesPlusReport.
            Case ReportKind.Kind1067
                report = CreateReport(GetType(SalesReports.DepartmentPlusReport), kind)
            Case ReportKind.Kind1068
                report = CreateReport(GetType(SalesReports.Report1068), kind)
            Case ReportKind.Kind1069
                report = CreateReport(GetType(SalesReports.Report1069), kind)
            Case ReportKind.Kind1070
                report = CreateReport(GetType(SalesReports.Report1070), kind)
            Case ReportKind.Kind1071
                report = CreateReport(GetType(SalesReports.Report1071), kind)
            Case ReportKind.Kind1072
                report = CreateReport(GetType(SalesReports.Report1072), kind)
            Case ReportKind.Kind1073
                report = CreateReport(GetType(SalesReports.Report1073), kind)
            Case ReportKind.Kind1074
                ' SalesReports.ArticleSalesReport is not the SalesReports2 class of the same name
                ' used for Kind249.
                report = CreateReport(GetType(SalesReports.ArticleSalesReport), kind)
            Case ReportKind.Kind1075
                report = CreateReport(GetType(SalesReports.Report1075), kind)
            Case ReportKind.Kind1076
                report = CreateReport(GetType(SalesReports.Report1076), kind)
            Case ReportKind.Kind1077
                report = CreateReport(GetType(SalesReports.Report1077), kind)
            Case ReportKind.Kind1078
                report = CreateReport(GetType(SalesReports.Report1078), kind)
            Case ReportKind.Kind1079
                report = CreateReport(GetType(SalesReports.VatSummaryReport2), kind)
            Case ReportKind.Kind1080
                report = CreateReport(GetType(SalesReports.Report1080), kind)
            Case ReportKind.Kind1081
                report = CreateReport(GetType(SalesReports.Report1081), kind)
            Case ReportKind.Kind1082
                report = CreateReport(GetType(SalesReports.Report1082), kind)
            Case ReportKind.Kind1083
                report = CreateReport(GetType(SalesReports.Report1083), kind)
            Case ReportKind.Kind1084
                report = CreateReport(GetType(SalesReports.Report1084), kind)
            Case ReportKind.Kind1085
                report = CreateReport(GetType(SalesReports.Report1085), kind)
            Case ReportKind.Kind1086
                report = CreateReport(GetType(SalesReports.Report1086), kind)
            Case ReportKind.Kind1087
                report = CreateReport(GetType(SalesReports.WeekdayOccupancyReport), kind)
            ' There is no Case for 1088, because ReportKind has no member with that value. A kind
            ' of 1088 reaches the Else and returns Nothing.
            Case ReportKind.Kind1089
                report = CreateReport(GetType(SalesReports.Report1089), kind)
            Case ReportKind.Kind1090
                report = CreateReport(GetType(SalesReports.Report1090), kind)
            Case ReportKind.Kind1091
                report = CreateReport(GetType(SalesReports.VatBreakdownReport), kind)
            Case ReportKind.Kind1092
                report = CreateReport(GetType(SalesReports.PluTyCListing), kind)
            Case ReportKind.Kind1093
                report = CreateReport(GetType(SalesReports.Report1093), kind)
            Case ReportKind.Kind1094
                report = CreateReport(GetType(SalesReports.SeasonSalesListing), kind)
            Case ReportKind.Kind1095
                report = CreateReport(GetType(SalesReports.DepartmentMonthlyUnits), kind)
            Case ReportKind.Kind1096
                report = CreateReport(GetType(SalesReports.FamilyMonthlyTotals), kind)
            Case ReportKind.Kind1097
                report = CreateReport(GetType(SalesReports.TerminalCashCountReport), kind)
            Case ReportKind.Kind1098
                report = CreateReport(GetType(SalesReports.LocalSalesReport), kind)
            ' Kind1099 is the highest Case in the thousands. A kind from 1100 to 1999 matches
            ' nothing, reaches the Else and returns Nothing. So 1100 gives Nothing, while 2000
            ' gives a custom listing built by number.
            Case ReportKind.Kind1099
                report = CreateReport(GetType(SalesReports.SeasonPurchaseListing), kind)
            ' Kind10100 to Kind10160 all lie above the 2000 threshold tested in the Else. Only
            ' these explicit Cases keep them off the custom path. Removing one of these Cases
            ' would send that number to CreateReport(Integer) instead of returning Nothing.
            Case ReportKind.Kind10100
                report = CreateReport(GetType(SalesReports.Report10100), kind)
            ' Kind10101 takes SalesReports3.DailySummaryReport. Without this Case, a kind of 10101
            ' would become a plain external listing with the file name CrListado10101.rpt instead
            ' of this class.
            Case ReportKind.Kind10101
                report = CreateReport(GetType(SalesReports3.DailySummaryReport), kind)
            Case ReportKind.Kind10102
                report = CreateReport(GetType(SalesReports.Report10102), kind)
            Case ReportKind.Kind10103
                report = CreateReport(GetType(SalesReports.Report10103), kind)
            Case ReportKind.Kind10104
                report = CreateReport(GetType(SalesReports.Report10104), kind)
            Case ReportKind.Kind10105
                report = CreateReport(GetType(SalesReports.PurchasesByArticleReport), kind)
            Case ReportKind.Kind10106
                report = CreateReport(GetType(SalesReports.Report10106), kind)
            Case ReportKind.Kind10107
                report = CreateReport(GetType(SalesReports.CashierShiftReport), kind)
            Case ReportKind.Kind10108
                report = CreateReport(GetType(SalesReports.Report10108), kind)
            Case ReportKind.Kind10109
                report = CreateReport(GetType(SalesReports.Report10109), kind)
            Case ReportKind.Kind10110
                report = CreateReport(GetType(SalesReports.Report10110), kind)
            Case ReportKind.Kind10111
                report = CreateReport(GetType(SalesReports.Report10111), kind)
            ' Kind10112 builds PaymentSummaryReport, Kind10136 builds PaymentSummaryReport2, and
            ' PaymentVatReport follows at Kind10151. All three are separate SalesReports classes,
            ' each tied to one kind.
            Case ReportKind.Kind10112
                report = CreateReport(GetType(SalesReports.PaymentSummaryReport), kind)
            ' Kind10113 builds CashDrawerReport. It is separate from CashBoxListing (Kind1045) and
            ' from the cash count classes reached by Kind36, Kind1005 and Kind1097.
            Case ReportKind.Kind10113
                report = CreateReport(GetType(SalesReports.CashDrawerReport), kind)
            Case ReportKind.Kind10114
                report = CreateReport(GetType(SalesReports.DepartmentSalesReport3), kind)
            Case ReportKind.Kind10115
                report = CreateReport(GetType(SalesReports.Report10115), kind)
            Case ReportKind.Kind10116
                report = CreateReport(GetType(SalesReports.Report10116), kind)
            Case ReportKind.Kind10117
                report = CreateReport(GetType(SalesReports.WeeklySalesSummary), kind)
            Case ReportKind.Kind10118
                report = CreateReport(GetType(SalesReports.Report10118), kind)
            Case ReportKind.Kind10119
                report = CreateReport(GetType(SalesReports.Report10119), kind)
            Case ReportKind.Kind10120
                report = CreateReport(GetType(SalesReports.Report10120), kind)
            ' Kind10121 and Kind10124 build PluByEmployeeReport and PluByDepartmentReport, and
            ' Kind10139 builds SalesByPluReport. Each of these names is reached only through its
            ' own kind.
            Case ReportKind.Kind10121
                report = CreateReport(GetType(SalesReports.PluByEmployeeReport), kind)
            Case ReportKind.Kind10122
                report = CreateReport(GetType(SalesReports.Report10122), kind)
            Case ReportKind.Kind10123
                report = CreateReport(GetType(SalesReports.Report10123), kind)
            Case ReportKind.Kind10124
                report = CreateReport(GetType(SalesReports.PluByDepartmentReport), kind)
            Case ReportKind.Kind10125
                report = CreateReport(GetType(SalesReports.InventoryValuationReport), kind)
            Case ReportKind.Kind10126
                report = CreateReport(GetType(SalesReports.Report10126), kind)
            Case ReportKind.Kind10127
                report = CreateReport(GetType(SalesReports.Report10127), kind)
            Case ReportKind.Kind10128
                report = CreateReport(GetType(SalesReports.Report10128), kind)
            Case ReportKind.Kind10129
                report = CreateReport(GetType(SalesReports.Report10129), kind)
            Case ReportKind.Kind10130
                report = CreateReport(GetType(SalesReports3.DepartmentPlusReport2), kind)
            Case ReportKind.Kind10131
                report = CreateReport(GetType(SalesReports.Report10131), kind)
            Case ReportKind.Kind10132
                report = CreateReport(GetType(SalesReports.CustomerYearlySalesReport), kind)
            Case ReportKind.Kind10133
                report = CreateReport(GetType(SalesReports.Report10133), kind)
            Case ReportKind.Kind10134
                report = CreateReport(GetType(SalesReports.Report10134), kind)
            Case ReportKind.Kind10135
                report = CreateReport(GetType(SalesReports.CashRegisterSummaryReport), kind)
            Case ReportKind.Kind10136
                report = CreateReport(GetType(SalesReports.PaymentSummaryReport2), kind)
            Case ReportKind.Kind10137
                report = CreateReport(GetType(SalesReports.Report10137), kind)
            Case ReportKind.Kind10138
                report = CreateReport(GetType(SalesReports.Report10138), kind)
            Case ReportKind.Kind10139
                report = CreateReport(GetType(SalesReports.SalesByPluReport), kind)
            Case ReportKind.Kind10140
                report = CreateReport(GetType(SalesReports.Report10140), kind)
            Case ReportKind.Kind10141
                report = CreateReport(GetType(SalesReports.TaxSummaryReport), kind)
            ' Kind10142 builds PosArticleSalesReport. The other article sales classes are separate
            ' types, each reached by one kind: ArticleSalesByLocalReport (Kind1033),
            ' ArticleSalesByGroupReport (Kind10146) and SalesReports2.ArticleSalesReport2
            ' (Kind260).
            Case ReportKind.Kind10142
                report = CreateReport(GetType(SalesReports.PosArticleSalesReport), kind)
            Case ReportKind.Kind10143
                report = CreateReport(GetType(SalesReports.Report10143), kind)
            Case ReportKind.Kind10144
                report = CreateReport(GetType(SalesReports.Report10144), kind)
            Case ReportKind.Kind10145
                report = CreateReport(GetType(SalesReports.Report10145), kind)
            Case ReportKind.Kind10146
                report = CreateReport(GetType(SalesReports.ArticleSalesByGroupReport), kind)
            Case ReportKind.Kind10147
                report = CreateReport(GetType(SalesReports.Report10147), kind)
            ' Kind10148 builds SalesReports.InvoiceVatSummaryReport, the class without the 2
            ' suffix; Kind88 builds the one with the suffix. A kind of 10148 comes back with ID
            ' 10148.
            Case ReportKind.Kind10148
                report = CreateReport(GetType(SalesReports.InvoiceVatSummaryReport), kind)
            Case ReportKind.Kind10149
                report = CreateReport(GetType(SalesReports.DocumentSummaryReport), kind)
            Case ReportKind.Kind10150
                report = CreateReport(GetType(SalesReports.Report10150), kind)
            Case ReportKind.Kind10151
                report = CreateReport(GetType(SalesReports.PaymentVatReport), kind)
            Case ReportKind.Kind10152
                report = CreateReport(GetType(SalesReports.VatSummaryReport3), kind)
            Case ReportKind.Kind10153
                report = CreateReport(GetType(SalesReports.Report10153), kind)
            Case ReportKind.Kind10154
                report = CreateReport(GetType(SalesReports.DepartmentSalesReport4), kind)
            Case ReportKind.Kind10155
                report = CreateReport(GetType(SalesReports.Report10155), kind)
            Case ReportKind.Kind10156
                report = CreateReport(GetType(SalesReports.StockListingReport), kind)
            Case ReportKind.Kind10157
                report = CreateReport(GetType(SalesReports.Report10157), kind)
            Case ReportKind.Kind10158
                report = CreateReport(GetType(SalesReports.Report10158), kind)
            Case ReportKind.Kind10159
                report = CreateReport(GetType(SalesReports.Report10159), kind)
            ' Kind10160 is the highest explicit Case. A kind of 10161 misses every Case and passes
            ' the 2000 test in the Else. It comes back as a plain external listing with ID 10161
            ' and the file name CrListado10161.rpt.
            Case ReportKind.Kind10160
                report = CreateReport(GetType(SalesReports.Report10160), kind)
            ' A ReportKind variable can hold any Integer, not only a declared member, so custom
            ' numbers such as 2500 arrive here even though they have no name. Declared members
            ' without a Case land here as well.
            Case Else
                ' Numbers reach this test only when no Case above matched. In practice that means
                ' 2000 to 10099 and anything above 10160. For example, 2000 and 2500 take the
                ' custom path, while 1500 and 388 fall through to Nothing.
                If CInt(kind) >= 2000 Then
                    ' The CInt makes the call resolve to the Integer overload. Passing kind itself
                    ' would call this method again with the same value, land here again and
                    ' recurse until the stack runs out.
                    report = CreateReport(CInt(kind))
                Else
                    ' Zero, negative numbers, the gaps 388 to 1000 and 1100 to 1999, 1088, and
                    ' members with no Case all end here. For example, Kind328 to Kind330 are
                    ' declared but have no Case, so they return Nothing.
                    report = Nothing
                End If
        End Select
        ' The result can be Nothing. Callers must check for it before using the listing.
        Return report
    End Function

    ''' <summary>
    ''' Builds the listing of the given type and marks it with the kind it was asked for.
    ''' </summary>
    Public Function CreateReport(ByVal reportType As Type, ByVal kind As ReportKind) As ReportUtilCRXI.zClsListadoCrystal
        ' Activator.CreateInstance calls the type's public constructor with no arguments and
        ' returns a new object on every call, so two requests for the same kind never share a
        ' listing. The failures are: a Nothing type raises ArgumentNullException, a type without
        ' such a constructor raises MissingMethodException, and an exception inside the
        ' constructor arrives wrapped in TargetInvocationException. An object that is not a
        ' zClsListadoCrystal makes CType raise InvalidCastException. None of these is caught here,
        ' so each reaches the caller.
        Dim report As ReportUtilCRXI.zClsListadoCrystal = CType(Activator.CreateInstance(reportType), ReportUtilCRXI.zClsListadoCrystal)
        ' ID is set after construction, so it replaces any value the constructor gave it. Nothing
        ' here checks that reportType and kind belong together; that pairing exists only in the
        ' Select Case of the ReportKind overload. A direct caller passing Report5 with Kind6 would
        ' get a Report5 whose ID is 6.
        report.ID = CInt(kind)
        ' Unlike the ReportKind overload, this method does not return Nothing. It either returns
        ' the new listing or throws one of the exceptions above.
        Return report
    End Function

    ''' <summary>
    ''' Builds a custom listing by number (2000 up): an external listing whose layout is
    ''' CrListado followed by the number, in the external listings' folder.
    ''' </summary>
    Public Function CreateReport(ByVal number As Integer) As ReportUtilCRXI.zClsListadoCrystal
        ' A plain zClsListadoCrystal is created directly, not a subclass and not through
        ' Activator. What this custom listing prints is chosen by the file name set below, not by
        ' a class.
        Dim report As New ReportUtilCRXI.zClsListadoCrystal
        ' ID is the requested number, for example 2500 for a request of 2500. Custom listings
        ' carry their number in the same field where typed listings carry their kind.
        report.ID = number
        ' EsListadoExterno is set to True only on this path. The Type overload never sets it, so
        ' typed listings keep whatever value their class gives them.
        report.EsListadoExterno = True
        ' The & operator turns the Integer into its decimal digits, so 2500 gives
        ' CrListado2500.rpt and 10161 gives CrListado10161.rpt. This method has no lower bound of
        ' its own; the 2000 floor exists only in the ReportKind overload's Else. Called directly,
        ' 5 yields CrListado5.rpt and -3 yields CrListado-3.rpt.
        report.FicheroCrystal = "CrListado" & number & ".rpt"
        Return report
    End Function

    ''' <summary>
    ''' The numeric values of the members drive CreateReport, both in the Case matching and in the
    ''' 2000 threshold of its Else. Renumbering a member changes which branch handles it. A new
    ''' member needs its own Case, or it returns Nothing below 2000 and is built by number from 2000
    ''' up.
    ''' </summary>
    Public Enum ReportKind
        ''' <summary>
        ''' No member has the value 0, yet 0 is what a ReportKind variable holds before it is
        ''' assigned. Passing such an unset value to CreateReport reaches the Else and returns
        ''' Nothing.
        ''' </summary>
        Kind1 = 1
        Kind2 = 2
        Kind3 = 3
        Kind4 = 4
        Kind5 = 5
        Kind6 = 6
        Kind7 = 7
        Kind8 = 8
        Kind9 = 9
        Kind10 = 10
        Kind11 = 11
        Kind12 = 12
        Kind13 = 13
        Kind14 = 14
        Kind15 = 15
        Kind16 = 16
        Kind17 = 17
        Kind18 = 18
        Kind19 = 19
        Kind20 = 20
        Kind21 = 21
        Kind22 = 22
        Kind23 = 23
        Kind24 = 24
        Kind25 = 25
        Kind26 = 26
        Kind27 = 27
        Kind28 = 28
        Kind29 = 29
        Kind30 = 30
        Kind31 = 31
        Kind32 = 32
        Kind33 = 33
        Kind34 = 34
        Kind35 = 35
        ''' <summary>
        ''' In CreateReport, Kind36 is tied to CashCountReport2, and its value 36 becomes that
        ''' listing's ID. The Case names the member, not the number, so renumbering Kind36 would
        ''' change the ID while still building the same class.
        ''' </summary>
        Kind36 = 36
        Kind37 = 37
        Kind38 = 38
        Kind39 = 39
        Kind40 = 40
        Kind41 = 41
        Kind42 = 42
        Kind43 = 43
        Kind44 = 44
        Kind45 = 45
        Kind46 = 46
        Kind47 = 47
        Kind48 = 48
        Kind49 = 49
        Kind50 = 50
        Kind51 = 51
        Kind52 = 52
        Kind53 = 53
        Kind54 = 54
        Kind55 = 55
        Kind56 = 56
        Kind57 = 57
        Kind58 = 58
        Kind59 = 59
        Kind60 = 60
        Kind61 = 61
        Kind62 = 62
        Kind63 = 63
        Kind64 = 64
        Kind65 = 65
        Kind66 = 66
        Kind67 = 67
        Kind68 = 68
        Kind69 = 69
        Kind70 = 70
        Kind71 = 71
        Kind72 = 72
        Kind73 = 73
        Kind74 = 74
        Kind75 = 75
        Kind76 = 76
        Kind77 = 77
        Kind78 = 78
        Kind79 = 79
        Kind80 = 80
        Kind81 = 81
        Kind82 = 82
        Kind83 = 83
        Kind84 = 84
        Kind85 = 85
        Kind86 = 86
        Kind87 = 87
        ''' <summary>
        ''' Member values must stay distinct. If another member were given 88, its Case and the Case
        ''' for Kind88 would test the same value. Only the one placed first in the Select would ever
        ''' run, and the other would never be reached.
        ''' </summary>
        Kind88 = 88
        Kind89 = 89
        Kind90 = 90
        Kind91 = 91
        Kind92 = 92
        Kind93 = 93
        Kind94 = 94
        Kind95 = 95
        Kind96 = 96
        Kind97 = 97
        Kind98 = 98
        Kind99 = 99
        Kind100 = 100
        Kind101 = 101
        Kind102 = 102
        Kind103 = 103
        Kind104 = 104
        Kind105 = 105
        Kind106 = 106
        Kind107 = 107
        Kind108 = 108
        Kind109 = 109
        Kind110 = 110
        Kind111 = 111
        Kind112 = 112
        Kind113 = 113
        Kind114 = 114
        Kind115 = 115
        Kind116 = 116
        Kind117 = 117
        Kind118 = 118
        Kind119 = 119
        Kind120 = 120
        Kind121 = 121
        Kind122 = 122
        Kind123 = 123
        Kind124 = 124
        Kind125 = 125
        Kind126 = 126
        Kind127 = 127
        Kind128 = 128
        Kind129 = 129
        Kind130 = 130
        Kind131 = 131
        Kind132 = 132
        Kind133 = 133
        Kind134 = 134
        Kind135 = 135
        Kind136 = 136
        Kind137 = 137
        Kind138 = 138
        Kind139 = 139
        Kind140 = 140
        Kind141 = 141
        Kind142 = 142
        Kind143 = 143
        Kind144 = 144
        Kind145 = 145
        Kind146 = 146
        Kind147 = 147
        Kind148 = 148
        Kind149 = 149
        Kind150 = 150
        Kind151 = 151
        Kind152 = 152
        Kind153 = 153
        Kind154 = 154
        Kind155 = 155
        Kind156 = 156
        Kind157 = 157
        Kind158 = 158
        Kind159 = 159
        Kind160 = 160
        Kind161 = 161
        Kind162 = 162
        Kind163 = 163
        Kind164 = 164
        Kind165 = 165
        Kind166 = 166
        Kind167 = 167
        Kind168 = 168
        Kind169 = 169
        Kind170 = 170
        Kind171 = 171
        Kind172 = 172
        Kind173 = 173
        Kind174 = 174
        Kind175 = 175
        Kind176 = 176
        Kind177 = 177
        Kind178 = 178
        Kind179 = 179
        Kind180 = 180
        Kind181 = 181
        Kind182 = 182
        Kind183 = 183
        Kind184 = 184
        Kind185 = 185
        Kind186 = 186
        Kind187 = 187
        Kind188 = 188
        Kind189 = 189
        Kind190 = 190
        Kind191 = 191
        Kind192 = 192
        Kind193 = 193
        Kind194 = 194
        Kind195 = 195
        Kind196 = 196
        Kind197 = 197
        Kind198 = 198
        Kind199 = 199
        Kind200 = 200
        Kind201 = 201
        Kind202 = 202
        Kind203 = 203
        Kind204 = 204
        Kind205 = 205
        Kind206 = 206
        Kind207 = 207
        Kind208 = 208
        Kind209 = 209
        Kind210 = 210
        Kind211 = 211
        Kind212 = 212
        Kind213 = 213
        Kind214 = 214
        Kind215 = 215
        Kind216 = 216
        Kind217 = 217
        Kind218 = 218
        Kind219 = 219
        Kind220 = 220
        Kind221 = 221
        Kind222 = 222
        Kind223 = 223
        Kind224 = 224
        Kind225 = 225
        Kind226 = 226
        Kind227 = 227
        Kind228 = 228
        Kind229 = 229
        Kind230 = 230
        Kind231 = 231
        Kind232 = 232
        Kind233 = 233
        Kind234 = 234
        Kind235 = 235
        Kind236 = 236
        Kind237 = 237
        Kind238 = 238
        Kind239 = 239
        Kind240 = 240
        Kind241 = 241
        Kind242 = 242
        Kind243 = 243
        Kind244 = 244
        Kind245 = 245
        Kind246 = 246
        Kind247 = 247
        Kind248 = 248
        Kind249 = 249
        Kind250 = 250
        Kind251 = 251
        Kind252 = 252
        Kind253 = 253
        Kind254 = 254
        Kind255 = 255
        Kind256 = 256
        Kind257 = 257
        Kind258 = 258
        Kind259 = 259
        Kind260 = 260
        Kind261 = 261
        Kind262 = 262
        Kind263 = 263
        Kind264 = 264
        Kind265 = 265
        Kind266 = 266
        Kind267 = 267
        Kind268 = 268
        Kind269 = 269
        Kind270 = 270
        Kind271 = 271
        Kind272 = 272
        Kind273 = 273
        Kind274 = 274
        Kind275 = 275
        Kind276 = 276
        Kind277 = 277
        Kind278 = 278
        Kind279 = 279
        Kind280 = 280
        Kind281 = 281
        Kind282 = 282
        Kind283 = 283
        Kind284 = 284
        Kind285 = 285
        Kind286 = 286
        Kind287 = 287
        Kind288 = 288
        Kind289 = 289
        Kind290 = 290
        Kind291 = 291
        Kind292 = 292
        Kind293 = 293
        Kind294 = 294
        Kind295 = 295
        Kind296 = 296
        Kind297 = 297
        Kind298 = 298
        Kind299 = 299
        Kind300 = 300
        Kind301 = 301
        Kind302 = 302
        Kind303 = 303
        Kind304 = 304
        Kind305 = 305
        Kind306 = 306
        Kind307 = 307
        Kind308 = 308
        Kind309 = 309
        Kind310 = 310
        Kind311 = 311
        Kind312 = 312
        Kind313 = 313
        Kind314 = 314
        Kind315 = 315
        Kind316 = 316
        Kind317 = 317
        Kind318 = 318
        Kind319 = 319
        Kind320 = 320
        Kind321 = 321
        Kind322 = 322
        Kind323 = 323
        Kind324 = 324
        Kind325 = 325
        Kind326 = 326
        Kind327 = 327
        ''' <summary>
        ''' Kind328, Kind329 and Kind330 are declared, but CreateReport has no Case for them, so it
        ''' returns Nothing for each.
        ''' </summary>
        Kind328 = 328
        Kind329 = 329
        Kind330 = 330
        Kind331 = 331
        Kind332 = 332
        Kind333 = 333
        Kind334 = 334
        Kind335 = 335
        Kind336 = 336
        Kind337 = 337
        Kind338 = 338
        Kind339 = 339
        Kind340 = 340
        Kind341 = 341
        Kind342 = 342
        Kind343 = 343
        Kind344 = 344
        Kind345 = 345
        Kind346 = 346
        Kind347 = 347
        Kind348 = 348
        Kind349 = 349
        Kind350 = 350
        Kind351 = 351
        Kind352 = 352
        Kind353 = 353
        Kind354 = 354
        Kind355 = 355
        Kind356 = 356
        Kind357 = 357
        Kind358 = 358
        Kind359 = 359
        Kind360 = 360
        Kind361 = 361
        Kind362 = 362
        Kind363 = 363
        Kind364 = 364
        Kind365 = 365
        Kind366 = 366
        Kind367 = 367
        Kind368 = 368
        Kind369 = 369
        Kind370 = 370
        Kind371 = 371
        Kind372 = 372
        Kind373 = 373
        Kind374 = 374
        Kind375 = 375
        Kind376 = 376
        Kind377 = 377
        Kind378 = 378
        Kind379 = 379
        Kind380 = 380
        Kind381 = 381
        Kind382 = 382
        Kind383 = 383
        Kind384 = 384
        Kind385 = 385
        Kind386 = 386
        ''' <summary>
        ''' 387 is the last value before the jump to 1001. CreateReport builds
        ''' SubstituteInvoiceReport for it.
        ''' </summary>
        Kind387 = 387
        ''' <summary>
        ''' The values jump from 387 to 1001, so nothing from 388 to 1000 is a declared member.
        ''' </summary>
        Kind1001 = 1001
        Kind1002 = 1002
        Kind1003 = 1003
        Kind1004 = 1004
        Kind1005 = 1005
        Kind1006 = 1006
        Kind1007 = 1007
        Kind1008 = 1008
        Kind1009 = 1009
        Kind1010 = 1010
        Kind1011 = 1011
        Kind1012 = 1012
        Kind1013 = 1013
        Kind1014 = 1014
        Kind1015 = 1015
        Kind1016 = 1016
        Kind1017 = 1017
        Kind1018 = 1018
        Kind1019 = 1019
        Kind1020 = 1020
        Kind1021 = 1021
        Kind1022 = 1022
        Kind1023 = 1023
        Kind1024 = 1024
        Kind1025 = 1025
        Kind1026 = 1026
        Kind1027 = 1027
        Kind1028 = 1028
        Kind1029 = 1029
        Kind1030 = 1030
        Kind1031 = 1031
        Kind1032 = 1032
        Kind1033 = 1033
        Kind1034 = 1034
        Kind1035 = 1035
        Kind1036 = 1036
        Kind1037 = 1037
        Kind1038 = 1038
        Kind1039 = 1039
        Kind1040 = 1040
        Kind1041 = 1041
        Kind1042 = 1042
        Kind1043 = 1043
        Kind1044 = 1044
        Kind1045 = 1045
        Kind1046 = 1046
        Kind1047 = 1047
        Kind1048 = 1048
        Kind1049 = 1049
        Kind1050 = 1050
        Kind1051 = 1051
        Kind1052 = 1052
        Kind1053 = 1053
        Kind1054 = 1054
        Kind1055 = 1055
        Kind1056 = 1056
        Kind1057 = 1057
        Kind1058 = 1058
        Kind1059 = 1059
        Kind1060 = 1060
        Kind1061 = 1061
        Kind1062 = 1062
        Kind1063 = 1063
        Kind1064 = 1064
        Kind1065 = 1065
        Kind1066 = 1066
        Kind1067 = 1067
        Kind1068 = 1068
        Kind1069 = 1069
        Kind1070 = 1070
        Kind1071 = 1071
        Kind1072 = 1072
        Kind1073 = 1073
        Kind1074 = 1074
        Kind1075 = 1075
        Kind1076 = 1076
        Kind1077 = 1077
        Kind1078 = 1078
        Kind1079 = 1079
        Kind1080 = 1080
        Kind1081 = 1081
        Kind1082 = 1082
        Kind1083 = 1083
        Kind1084 = 1084
        Kind1085 = 1085
        Kind1086 = 1086
        Kind1087 = 1087
        ''' <summary>
        ''' The sequence skips 1088, going from Kind1087 straight to Kind1089.
        ''' </summary>
        Kind1089 = 1089
        Kind1090 = 1090
        Kind1091 = 1091
        Kind1092 = 1092
        Kind1093 = 1093
        Kind1094 = 1094
        Kind1095 = 1095
        Kind1096 = 1096
        Kind1097 = 1097
        Kind1098 = 1098
        ''' <summary>
        ''' 1099 is the last declared value below the 2000 threshold. Every member from here down
        ''' gets a listing only through its own Case, because the Else returns Nothing for all of
        ''' them.
        ''' </summary>
        Kind1099 = 1099
        ''' <summary>
        ''' After Kind1099 the values continue at 10100, not 1100. That places Kind10100 to
        ''' Kind10160 above the 2000 threshold, so each needs its own Case to avoid the custom path.
        ''' </summary>
        Kind10100 = 10100
        Kind10101 = 10101
        Kind10102 = 10102
        Kind10103 = 10103
        Kind10104 = 10104
        Kind10105 = 10105
        Kind10106 = 10106
        Kind10107 = 10107
        Kind10108 = 10108
        Kind10109 = 10109
        Kind10110 = 10110
        Kind10111 = 10111
        Kind10112 = 10112
        Kind10113 = 10113
        Kind10114 = 10114
        Kind10115 = 10115
        Kind10116 = 10116
        Kind10117 = 10117
        Kind10118 = 10118
        Kind10119 = 10119
        Kind10120 = 10120
        Kind10121 = 10121
        Kind10122 = 10122
        Kind10123 = 10123
        Kind10124 = 10124
        Kind10125 = 10125
        Kind10126 = 10126
        Kind10127 = 10127
        Kind10128 = 10128
        Kind10129 = 10129
        Kind10130 = 10130
        Kind10131 = 10131
        Kind10132 = 10132
        Kind10133 = 10133
        Kind10134 = 10134
        Kind10135 = 10135
        Kind10136 = 10136
        Kind10137 = 10137
        Kind10138 = 10138
        Kind10139 = 10139
        Kind10140 = 10140
        Kind10141 = 10141
        Kind10142 = 10142
        Kind10143 = 10143
        Kind10144 = 10144
        Kind10145 = 10145
        Kind10146 = 10146
        Kind10147 = 10147
        Kind10148 = 10148
        Kind10149 = 10149
        Kind10150 = 10150
        Kind10151 = 10151
        Kind10152 = 10152
        Kind10153 = 10153
        Kind10154 = 10154
        Kind10155 = 10155
        Kind10156 = 10156
        Kind10157 = 10157
        Kind10158 = 10158
        Kind10159 = 10159
        ''' <summary>
        ''' 10160 is the highest declared value. Any integer above it converted to ReportKind, such
        ''' as 10161 or 20000, has no member and no Case, so CreateReport builds it by number in the
        ''' Else.
        ''' </summary>
        Kind10160 = 10160
        ''' <summary>
        ''' Kind2000 is the only declared member at or above the threshold without a Case. It is
        ''' built by number through the Integer overload, like any undeclared custom number from
        ''' 2000 up.
        ''' </summary>
        Kind2000 = 2000
    End Enum

End Module
