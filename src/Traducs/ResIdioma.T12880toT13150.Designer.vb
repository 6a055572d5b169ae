Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T12880() As String
            Get
                Return ResourceManager.GetString("T12880", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12881() As String
            Get
                Return ResourceManager.GetString("T12881", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12882() As String
            Get
                Return ResourceManager.GetString("T12882", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12883() As String
            Get
                Return ResourceManager.GetString("T12883", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12884() As String
            Get
                Return ResourceManager.GetString("T12884", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12885() As String
            Get
                Return ResourceManager.GetString("T12885", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12886() As String
            Get
                Return ResourceManager.GetString("T12886", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12887() As String
            Get
                Return ResourceManager.GetString("T12887", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12888() As String
            Get
                Return ResourceManager.GetString("T12888", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12889() As String
            Get
                Return ResourceManager.GetString("T12889", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1289() As String
            Get
                Return ResourceManager.GetString("T1289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12890() As String
            Get
                Return ResourceManager.GetString("T12890", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12891() As String
            Get
                Return ResourceManager.GetString("T12891", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12892() As String
            Get
                Return ResourceManager.GetString("T12892", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12893() As String
            Get
                Return ResourceManager.GetString("T12893", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12894() As String
            Get
                Return ResourceManager.GetString("T12894", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12895() As String
            Get
                Return ResourceManager.GetString("T12895", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12896() As String
            Get
                Return ResourceManager.GetString("T12896", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12897() As String
            Get
                Return ResourceManager.GetString("T12897", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12898() As String
            Get
                Return ResourceManager.GetString("T12898", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12899() As String
            Get
                Return ResourceManager.GetString("T12899", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T129() As String
            Get
                Return ResourceManager.GetString("T129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1290() As String
            Get
                Return ResourceManager.GetString("T1290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12900() As String
            Get
                Return ResourceManager.GetString("T12900", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12901() As String
            Get
                Return ResourceManager.GetString("T12901", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12902() As String
            Get
                Return ResourceManager.GetString("T12902", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12903() As String
            Get
                Return ResourceManager.GetString("T12903", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12904() As String
            Get
                Return ResourceManager.GetString("T12904", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12905() As String
            Get
                Return ResourceManager.GetString("T12905", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12906() As String
            Get
                Return ResourceManager.GetString("T12906", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12907() As String
            Get
                Return ResourceManager.GetString("T12907", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12908() As String
            Get
                Return ResourceManager.GetString("T12908", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12909() As String
            Get
                Return ResourceManager.GetString("T12909", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1291() As String
            Get
                Return ResourceManager.GetString("T1291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12910() As String
            Get
                Return ResourceManager.GetString("T12910", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12911() As String
            Get
                Return ResourceManager.GetString("T12911", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12912() As String
            Get
                Return ResourceManager.GetString("T12912", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12913() As String
            Get
                Return ResourceManager.GetString("T12913", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12914() As String
            Get
                Return ResourceManager.GetString("T12914", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12915() As String
            Get
                Return ResourceManager.GetString("T12915", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12916() As String
            Get
                Return ResourceManager.GetString("T12916", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12917() As String
            Get
                Return ResourceManager.GetString("T12917", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12918() As String
            Get
                Return ResourceManager.GetString("T12918", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12919() As String
            Get
                Return ResourceManager.GetString("T12919", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1292() As String
            Get
                Return ResourceManager.GetString("T1292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12920() As String
            Get
                Return ResourceManager.GetString("T12920", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12921() As String
            Get
                Return ResourceManager.GetString("T12921", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12922() As String
            Get
                Return ResourceManager.GetString("T12922", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12923() As String
            Get
                Return ResourceManager.GetString("T12923", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12924() As String
            Get
                Return ResourceManager.GetString("T12924", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12925() As String
            Get
                Return ResourceManager.GetString("T12925", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12926() As String
            Get
                Return ResourceManager.GetString("T12926", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12927() As String
            Get
                Return ResourceManager.GetString("T12927", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12928() As String
            Get
                Return ResourceManager.GetString("T12928", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12929() As String
            Get
                Return ResourceManager.GetString("T12929", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1293() As String
            Get
                Return ResourceManager.GetString("T1293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12930() As String
            Get
                Return ResourceManager.GetString("T12930", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12931() As String
            Get
                Return ResourceManager.GetString("T12931", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12932() As String
            Get
                Return ResourceManager.GetString("T12932", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12933() As String
            Get
                Return ResourceManager.GetString("T12933", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12934() As String
            Get
                Return ResourceManager.GetString("T12934", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12935() As String
            Get
                Return ResourceManager.GetString("T12935", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12936() As String
            Get
                Return ResourceManager.GetString("T12936", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12937() As String
            Get
                Return ResourceManager.GetString("T12937", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12938() As String
            Get
                Return ResourceManager.GetString("T12938", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12939() As String
            Get
                Return ResourceManager.GetString("T12939", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1294() As String
            Get
                Return ResourceManager.GetString("T1294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12940() As String
            Get
                Return ResourceManager.GetString("T12940", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12941() As String
            Get
                Return ResourceManager.GetString("T12941", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12942() As String
            Get
                Return ResourceManager.GetString("T12942", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12943() As String
            Get
                Return ResourceManager.GetString("T12943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12944() As String
            Get
                Return ResourceManager.GetString("T12944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12945() As String
            Get
                Return ResourceManager.GetString("T12945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12946() As String
            Get
                Return ResourceManager.GetString("T12946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12947() As String
            Get
                Return ResourceManager.GetString("T12947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12948() As String
            Get
                Return ResourceManager.GetString("T12948", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12949() As String
            Get
                Return ResourceManager.GetString("T12949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1295() As String
            Get
                Return ResourceManager.GetString("T1295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12950() As String
            Get
                Return ResourceManager.GetString("T12950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12951() As String
            Get
                Return ResourceManager.GetString("T12951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12952() As String
            Get
                Return ResourceManager.GetString("T12952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12953() As String
            Get
                Return ResourceManager.GetString("T12953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12954() As String
            Get
                Return ResourceManager.GetString("T12954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12955() As String
            Get
                Return ResourceManager.GetString("T12955", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12956() As String
            Get
                Return ResourceManager.GetString("T12956", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12957() As String
            Get
                Return ResourceManager.GetString("T12957", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12958() As String
            Get
                Return ResourceManager.GetString("T12958", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12959() As String
            Get
                Return ResourceManager.GetString("T12959", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1296() As String
            Get
                Return ResourceManager.GetString("T1296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12960() As String
            Get
                Return ResourceManager.GetString("T12960", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12961() As String
            Get
                Return ResourceManager.GetString("T12961", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12962() As String
            Get
                Return ResourceManager.GetString("T12962", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12963() As String
            Get
                Return ResourceManager.GetString("T12963", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12964() As String
            Get
                Return ResourceManager.GetString("T12964", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12965() As String
            Get
                Return ResourceManager.GetString("T12965", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12966() As String
            Get
                Return ResourceManager.GetString("T12966", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12967() As String
            Get
                Return ResourceManager.GetString("T12967", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12968() As String
            Get
                Return ResourceManager.GetString("T12968", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12969() As String
            Get
                Return ResourceManager.GetString("T12969", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1297() As String
            Get
                Return ResourceManager.GetString("T1297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12970() As String
            Get
                Return ResourceManager.GetString("T12970", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12971() As String
            Get
                Return ResourceManager.GetString("T12971", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12972() As String
            Get
                Return ResourceManager.GetString("T12972", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12973() As String
            Get
                Return ResourceManager.GetString("T12973", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12974() As String
            Get
                Return ResourceManager.GetString("T12974", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12975() As String
            Get
                Return ResourceManager.GetString("T12975", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12976() As String
            Get
                Return ResourceManager.GetString("T12976", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12977() As String
            Get
                Return ResourceManager.GetString("T12977", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12978() As String
            Get
                Return ResourceManager.GetString("T12978", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12979() As String
            Get
                Return ResourceManager.GetString("T12979", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1298() As String
            Get
                Return ResourceManager.GetString("T1298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12980() As String
            Get
                Return ResourceManager.GetString("T12980", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12981() As String
            Get
                Return ResourceManager.GetString("T12981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12982() As String
            Get
                Return ResourceManager.GetString("T12982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12983() As String
            Get
                Return ResourceManager.GetString("T12983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12984() As String
            Get
                Return ResourceManager.GetString("T12984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12985() As String
            Get
                Return ResourceManager.GetString("T12985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12986() As String
            Get
                Return ResourceManager.GetString("T12986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12987() As String
            Get
                Return ResourceManager.GetString("T12987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12988() As String
            Get
                Return ResourceManager.GetString("T12988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12989() As String
            Get
                Return ResourceManager.GetString("T12989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1299() As String
            Get
                Return ResourceManager.GetString("T1299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12990() As String
            Get
                Return ResourceManager.GetString("T12990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12992() As String
            Get
                Return ResourceManager.GetString("T12992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12993() As String
            Get
                Return ResourceManager.GetString("T12993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12994() As String
            Get
                Return ResourceManager.GetString("T12994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12995() As String
            Get
                Return ResourceManager.GetString("T12995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12996() As String
            Get
                Return ResourceManager.GetString("T12996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12997() As String
            Get
                Return ResourceManager.GetString("T12997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12998() As String
            Get
                Return ResourceManager.GetString("T12998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12999() As String
            Get
                Return ResourceManager.GetString("T12999", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13() As String
            Get
                Return ResourceManager.GetString("T13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T130() As String
            Get
                Return ResourceManager.GetString("T130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1300() As String
            Get
                Return ResourceManager.GetString("T1300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13002() As String
            Get
                Return ResourceManager.GetString("T13002", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13005() As String
            Get
                Return ResourceManager.GetString("T13005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13006() As String
            Get
                Return ResourceManager.GetString("T13006", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13007() As String
            Get
                Return ResourceManager.GetString("T13007", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13009() As String
            Get
                Return ResourceManager.GetString("T13009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1301() As String
            Get
                Return ResourceManager.GetString("T1301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13010() As String
            Get
                Return ResourceManager.GetString("T13010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13011() As String
            Get
                Return ResourceManager.GetString("T13011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13012() As String
            Get
                Return ResourceManager.GetString("T13012", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13013() As String
            Get
                Return ResourceManager.GetString("T13013", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13014() As String
            Get
                Return ResourceManager.GetString("T13014", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13015() As String
            Get
                Return ResourceManager.GetString("T13015", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13016() As String
            Get
                Return ResourceManager.GetString("T13016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13017() As String
            Get
                Return ResourceManager.GetString("T13017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13018() As String
            Get
                Return ResourceManager.GetString("T13018", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13019() As String
            Get
                Return ResourceManager.GetString("T13019", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13020() As String
            Get
                Return ResourceManager.GetString("T13020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13021() As String
            Get
                Return ResourceManager.GetString("T13021", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13022() As String
            Get
                Return ResourceManager.GetString("T13022", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13023() As String
            Get
                Return ResourceManager.GetString("T13023", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13024() As String
            Get
                Return ResourceManager.GetString("T13024", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13025() As String
            Get
                Return ResourceManager.GetString("T13025", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13026() As String
            Get
                Return ResourceManager.GetString("T13026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13027() As String
            Get
                Return ResourceManager.GetString("T13027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13028() As String
            Get
                Return ResourceManager.GetString("T13028", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13029() As String
            Get
                Return ResourceManager.GetString("T13029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13030() As String
            Get
                Return ResourceManager.GetString("T13030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13031() As String
            Get
                Return ResourceManager.GetString("T13031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13032() As String
            Get
                Return ResourceManager.GetString("T13032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13033() As String
            Get
                Return ResourceManager.GetString("T13033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13034() As String
            Get
                Return ResourceManager.GetString("T13034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13035() As String
            Get
                Return ResourceManager.GetString("T13035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13036() As String
            Get
                Return ResourceManager.GetString("T13036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13037() As String
            Get
                Return ResourceManager.GetString("T13037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13038() As String
            Get
                Return ResourceManager.GetString("T13038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13039() As String
            Get
                Return ResourceManager.GetString("T13039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13040() As String
            Get
                Return ResourceManager.GetString("T13040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13042() As String
            Get
                Return ResourceManager.GetString("T13042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13043() As String
            Get
                Return ResourceManager.GetString("T13043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13044() As String
            Get
                Return ResourceManager.GetString("T13044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13045() As String
            Get
                Return ResourceManager.GetString("T13045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13046() As String
            Get
                Return ResourceManager.GetString("T13046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13047() As String
            Get
                Return ResourceManager.GetString("T13047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13049() As String
            Get
                Return ResourceManager.GetString("T13049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1305() As String
            Get
                Return ResourceManager.GetString("T1305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13050() As String
            Get
                Return ResourceManager.GetString("T13050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13051() As String
            Get
                Return ResourceManager.GetString("T13051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13052() As String
            Get
                Return ResourceManager.GetString("T13052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13053() As String
            Get
                Return ResourceManager.GetString("T13053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13054() As String
            Get
                Return ResourceManager.GetString("T13054", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13055() As String
            Get
                Return ResourceManager.GetString("T13055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13056() As String
            Get
                Return ResourceManager.GetString("T13056", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13057() As String
            Get
                Return ResourceManager.GetString("T13057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13058() As String
            Get
                Return ResourceManager.GetString("T13058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13059() As String
            Get
                Return ResourceManager.GetString("T13059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1306() As String
            Get
                Return ResourceManager.GetString("T1306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13060() As String
            Get
                Return ResourceManager.GetString("T13060", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13061() As String
            Get
                Return ResourceManager.GetString("T13061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13062() As String
            Get
                Return ResourceManager.GetString("T13062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13063() As String
            Get
                Return ResourceManager.GetString("T13063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13064() As String
            Get
                Return ResourceManager.GetString("T13064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13065() As String
            Get
                Return ResourceManager.GetString("T13065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13066() As String
            Get
                Return ResourceManager.GetString("T13066", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13068() As String
            Get
                Return ResourceManager.GetString("T13068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13069() As String
            Get
                Return ResourceManager.GetString("T13069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1307() As String
            Get
                Return ResourceManager.GetString("T1307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13070() As String
            Get
                Return ResourceManager.GetString("T13070", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13071() As String
            Get
                Return ResourceManager.GetString("T13071", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13072() As String
            Get
                Return ResourceManager.GetString("T13072", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13073() As String
            Get
                Return ResourceManager.GetString("T13073", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13074() As String
            Get
                Return ResourceManager.GetString("T13074", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13075() As String
            Get
                Return ResourceManager.GetString("T13075", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13076() As String
            Get
                Return ResourceManager.GetString("T13076", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13077() As String
            Get
                Return ResourceManager.GetString("T13077", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13078() As String
            Get
                Return ResourceManager.GetString("T13078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13079() As String
            Get
                Return ResourceManager.GetString("T13079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1308() As String
            Get
                Return ResourceManager.GetString("T1308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13080() As String
            Get
                Return ResourceManager.GetString("T13080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13081() As String
            Get
                Return ResourceManager.GetString("T13081", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13082() As String
            Get
                Return ResourceManager.GetString("T13082", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13083() As String
            Get
                Return ResourceManager.GetString("T13083", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13084() As String
            Get
                Return ResourceManager.GetString("T13084", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13085() As String
            Get
                Return ResourceManager.GetString("T13085", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13086() As String
            Get
                Return ResourceManager.GetString("T13086", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13087() As String
            Get
                Return ResourceManager.GetString("T13087", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13088() As String
            Get
                Return ResourceManager.GetString("T13088", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13089() As String
            Get
                Return ResourceManager.GetString("T13089", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1309() As String
            Get
                Return ResourceManager.GetString("T1309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13090() As String
            Get
                Return ResourceManager.GetString("T13090", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13091() As String
            Get
                Return ResourceManager.GetString("T13091", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13092() As String
            Get
                Return ResourceManager.GetString("T13092", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13093() As String
            Get
                Return ResourceManager.GetString("T13093", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13094() As String
            Get
                Return ResourceManager.GetString("T13094", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13095() As String
            Get
                Return ResourceManager.GetString("T13095", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13096() As String
            Get
                Return ResourceManager.GetString("T13096", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13097() As String
            Get
                Return ResourceManager.GetString("T13097", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13098() As String
            Get
                Return ResourceManager.GetString("T13098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13099() As String
            Get
                Return ResourceManager.GetString("T13099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T131() As String
            Get
                Return ResourceManager.GetString("T131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1310() As String
            Get
                Return ResourceManager.GetString("T1310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13100() As String
            Get
                Return ResourceManager.GetString("T13100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13101() As String
            Get
                Return ResourceManager.GetString("T13101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13102() As String
            Get
                Return ResourceManager.GetString("T13102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13103() As String
            Get
                Return ResourceManager.GetString("T13103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13104() As String
            Get
                Return ResourceManager.GetString("T13104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13105() As String
            Get
                Return ResourceManager.GetString("T13105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13108() As String
            Get
                Return ResourceManager.GetString("T13108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1311() As String
            Get
                Return ResourceManager.GetString("T1311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13111() As String
            Get
                Return ResourceManager.GetString("T13111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13112() As String
            Get
                Return ResourceManager.GetString("T13112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13113() As String
            Get
                Return ResourceManager.GetString("T13113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13114() As String
            Get
                Return ResourceManager.GetString("T13114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13115() As String
            Get
                Return ResourceManager.GetString("T13115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13116() As String
            Get
                Return ResourceManager.GetString("T13116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13117() As String
            Get
                Return ResourceManager.GetString("T13117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13118() As String
            Get
                Return ResourceManager.GetString("T13118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13119() As String
            Get
                Return ResourceManager.GetString("T13119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1312() As String
            Get
                Return ResourceManager.GetString("T1312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13120() As String
            Get
                Return ResourceManager.GetString("T13120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13121() As String
            Get
                Return ResourceManager.GetString("T13121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13122() As String
            Get
                Return ResourceManager.GetString("T13122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13123() As String
            Get
                Return ResourceManager.GetString("T13123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13124() As String
            Get
                Return ResourceManager.GetString("T13124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13125() As String
            Get
                Return ResourceManager.GetString("T13125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13126() As String
            Get
                Return ResourceManager.GetString("T13126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13127() As String
            Get
                Return ResourceManager.GetString("T13127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13128() As String
            Get
                Return ResourceManager.GetString("T13128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13129() As String
            Get
                Return ResourceManager.GetString("T13129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1313() As String
            Get
                Return ResourceManager.GetString("T1313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13130() As String
            Get
                Return ResourceManager.GetString("T13130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13131() As String
            Get
                Return ResourceManager.GetString("T13131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13132() As String
            Get
                Return ResourceManager.GetString("T13132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13133() As String
            Get
                Return ResourceManager.GetString("T13133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13134() As String
            Get
                Return ResourceManager.GetString("T13134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13135() As String
            Get
                Return ResourceManager.GetString("T13135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13136() As String
            Get
                Return ResourceManager.GetString("T13136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13137() As String
            Get
                Return ResourceManager.GetString("T13137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13138() As String
            Get
                Return ResourceManager.GetString("T13138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13139() As String
            Get
                Return ResourceManager.GetString("T13139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1314() As String
            Get
                Return ResourceManager.GetString("T1314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13140() As String
            Get
                Return ResourceManager.GetString("T13140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13141() As String
            Get
                Return ResourceManager.GetString("T13141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13142() As String
            Get
                Return ResourceManager.GetString("T13142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13143() As String
            Get
                Return ResourceManager.GetString("T13143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13144() As String
            Get
                Return ResourceManager.GetString("T13144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13145() As String
            Get
                Return ResourceManager.GetString("T13145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13146() As String
            Get
                Return ResourceManager.GetString("T13146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13147() As String
            Get
                Return ResourceManager.GetString("T13147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13148() As String
            Get
                Return ResourceManager.GetString("T13148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13149() As String
            Get
                Return ResourceManager.GetString("T13149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1315() As String
            Get
                Return ResourceManager.GetString("T1315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13150() As String
            Get
                Return ResourceManager.GetString("T13150", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
