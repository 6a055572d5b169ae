Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T13151() As String
            Get
                Return ResourceManager.GetString("T13151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13152() As String
            Get
                Return ResourceManager.GetString("T13152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13153() As String
            Get
                Return ResourceManager.GetString("T13153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13154() As String
            Get
                Return ResourceManager.GetString("T13154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13155() As String
            Get
                Return ResourceManager.GetString("T13155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13156() As String
            Get
                Return ResourceManager.GetString("T13156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13157() As String
            Get
                Return ResourceManager.GetString("T13157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13158() As String
            Get
                Return ResourceManager.GetString("T13158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13159() As String
            Get
                Return ResourceManager.GetString("T13159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1316() As String
            Get
                Return ResourceManager.GetString("T1316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13160() As String
            Get
                Return ResourceManager.GetString("T13160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13161() As String
            Get
                Return ResourceManager.GetString("T13161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13162() As String
            Get
                Return ResourceManager.GetString("T13162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13163() As String
            Get
                Return ResourceManager.GetString("T13163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13164() As String
            Get
                Return ResourceManager.GetString("T13164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13165() As String
            Get
                Return ResourceManager.GetString("T13165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13166() As String
            Get
                Return ResourceManager.GetString("T13166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13167() As String
            Get
                Return ResourceManager.GetString("T13167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13168() As String
            Get
                Return ResourceManager.GetString("T13168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13169() As String
            Get
                Return ResourceManager.GetString("T13169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1317() As String
            Get
                Return ResourceManager.GetString("T1317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13170() As String
            Get
                Return ResourceManager.GetString("T13170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13171() As String
            Get
                Return ResourceManager.GetString("T13171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13172() As String
            Get
                Return ResourceManager.GetString("T13172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13173() As String
            Get
                Return ResourceManager.GetString("T13173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13174() As String
            Get
                Return ResourceManager.GetString("T13174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13175() As String
            Get
                Return ResourceManager.GetString("T13175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13176() As String
            Get
                Return ResourceManager.GetString("T13176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13178() As String
            Get
                Return ResourceManager.GetString("T13178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13179() As String
            Get
                Return ResourceManager.GetString("T13179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1318() As String
            Get
                Return ResourceManager.GetString("T1318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13180() As String
            Get
                Return ResourceManager.GetString("T13180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13181() As String
            Get
                Return ResourceManager.GetString("T13181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13182() As String
            Get
                Return ResourceManager.GetString("T13182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13183() As String
            Get
                Return ResourceManager.GetString("T13183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13184() As String
            Get
                Return ResourceManager.GetString("T13184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13185() As String
            Get
                Return ResourceManager.GetString("T13185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13186() As String
            Get
                Return ResourceManager.GetString("T13186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13187() As String
            Get
                Return ResourceManager.GetString("T13187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13188() As String
            Get
                Return ResourceManager.GetString("T13188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13189() As String
            Get
                Return ResourceManager.GetString("T13189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1319() As String
            Get
                Return ResourceManager.GetString("T1319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13190() As String
            Get
                Return ResourceManager.GetString("T13190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13191() As String
            Get
                Return ResourceManager.GetString("T13191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13192() As String
            Get
                Return ResourceManager.GetString("T13192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13193() As String
            Get
                Return ResourceManager.GetString("T13193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13194() As String
            Get
                Return ResourceManager.GetString("T13194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13195() As String
            Get
                Return ResourceManager.GetString("T13195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13196() As String
            Get
                Return ResourceManager.GetString("T13196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13197() As String
            Get
                Return ResourceManager.GetString("T13197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13198() As String
            Get
                Return ResourceManager.GetString("T13198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13199() As String
            Get
                Return ResourceManager.GetString("T13199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T132() As String
            Get
                Return ResourceManager.GetString("T132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1320() As String
            Get
                Return ResourceManager.GetString("T1320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13200() As String
            Get
                Return ResourceManager.GetString("T13200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13201() As String
            Get
                Return ResourceManager.GetString("T13201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13202() As String
            Get
                Return ResourceManager.GetString("T13202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13203() As String
            Get
                Return ResourceManager.GetString("T13203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13204() As String
            Get
                Return ResourceManager.GetString("T13204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13205() As String
            Get
                Return ResourceManager.GetString("T13205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13206() As String
            Get
                Return ResourceManager.GetString("T13206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13207() As String
            Get
                Return ResourceManager.GetString("T13207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13208() As String
            Get
                Return ResourceManager.GetString("T13208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13209() As String
            Get
                Return ResourceManager.GetString("T13209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1321() As String
            Get
                Return ResourceManager.GetString("T1321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13210() As String
            Get
                Return ResourceManager.GetString("T13210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13211() As String
            Get
                Return ResourceManager.GetString("T13211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13212() As String
            Get
                Return ResourceManager.GetString("T13212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13213() As String
            Get
                Return ResourceManager.GetString("T13213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13214() As String
            Get
                Return ResourceManager.GetString("T13214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13215() As String
            Get
                Return ResourceManager.GetString("T13215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13216() As String
            Get
                Return ResourceManager.GetString("T13216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13217() As String
            Get
                Return ResourceManager.GetString("T13217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13218() As String
            Get
                Return ResourceManager.GetString("T13218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13219() As String
            Get
                Return ResourceManager.GetString("T13219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1322() As String
            Get
                Return ResourceManager.GetString("T1322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13220() As String
            Get
                Return ResourceManager.GetString("T13220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13221() As String
            Get
                Return ResourceManager.GetString("T13221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13222() As String
            Get
                Return ResourceManager.GetString("T13222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13223() As String
            Get
                Return ResourceManager.GetString("T13223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13224() As String
            Get
                Return ResourceManager.GetString("T13224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13225() As String
            Get
                Return ResourceManager.GetString("T13225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13226() As String
            Get
                Return ResourceManager.GetString("T13226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13227() As String
            Get
                Return ResourceManager.GetString("T13227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13228() As String
            Get
                Return ResourceManager.GetString("T13228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13229() As String
            Get
                Return ResourceManager.GetString("T13229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1323() As String
            Get
                Return ResourceManager.GetString("T1323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13230() As String
            Get
                Return ResourceManager.GetString("T13230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13231() As String
            Get
                Return ResourceManager.GetString("T13231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13232() As String
            Get
                Return ResourceManager.GetString("T13232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13233() As String
            Get
                Return ResourceManager.GetString("T13233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13234() As String
            Get
                Return ResourceManager.GetString("T13234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13235() As String
            Get
                Return ResourceManager.GetString("T13235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13236() As String
            Get
                Return ResourceManager.GetString("T13236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13237() As String
            Get
                Return ResourceManager.GetString("T13237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13238() As String
            Get
                Return ResourceManager.GetString("T13238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13239() As String
            Get
                Return ResourceManager.GetString("T13239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1324() As String
            Get
                Return ResourceManager.GetString("T1324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13240() As String
            Get
                Return ResourceManager.GetString("T13240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13241() As String
            Get
                Return ResourceManager.GetString("T13241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13242() As String
            Get
                Return ResourceManager.GetString("T13242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13243() As String
            Get
                Return ResourceManager.GetString("T13243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13244() As String
            Get
                Return ResourceManager.GetString("T13244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13245() As String
            Get
                Return ResourceManager.GetString("T13245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13246() As String
            Get
                Return ResourceManager.GetString("T13246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13247() As String
            Get
                Return ResourceManager.GetString("T13247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13248() As String
            Get
                Return ResourceManager.GetString("T13248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13249() As String
            Get
                Return ResourceManager.GetString("T13249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1325() As String
            Get
                Return ResourceManager.GetString("T1325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13250() As String
            Get
                Return ResourceManager.GetString("T13250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13251() As String
            Get
                Return ResourceManager.GetString("T13251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13252() As String
            Get
                Return ResourceManager.GetString("T13252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13253() As String
            Get
                Return ResourceManager.GetString("T13253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13254() As String
            Get
                Return ResourceManager.GetString("T13254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13255() As String
            Get
                Return ResourceManager.GetString("T13255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13256() As String
            Get
                Return ResourceManager.GetString("T13256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13257() As String
            Get
                Return ResourceManager.GetString("T13257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13258() As String
            Get
                Return ResourceManager.GetString("T13258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13259() As String
            Get
                Return ResourceManager.GetString("T13259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1326() As String
            Get
                Return ResourceManager.GetString("T1326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13260() As String
            Get
                Return ResourceManager.GetString("T13260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13261() As String
            Get
                Return ResourceManager.GetString("T13261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13262() As String
            Get
                Return ResourceManager.GetString("T13262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13263() As String
            Get
                Return ResourceManager.GetString("T13263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13264() As String
            Get
                Return ResourceManager.GetString("T13264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13265() As String
            Get
                Return ResourceManager.GetString("T13265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13266() As String
            Get
                Return ResourceManager.GetString("T13266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13267() As String
            Get
                Return ResourceManager.GetString("T13267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13268() As String
            Get
                Return ResourceManager.GetString("T13268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13269() As String
            Get
                Return ResourceManager.GetString("T13269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1327() As String
            Get
                Return ResourceManager.GetString("T1327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13270() As String
            Get
                Return ResourceManager.GetString("T13270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13271() As String
            Get
                Return ResourceManager.GetString("T13271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13272() As String
            Get
                Return ResourceManager.GetString("T13272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13273() As String
            Get
                Return ResourceManager.GetString("T13273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13274() As String
            Get
                Return ResourceManager.GetString("T13274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13275() As String
            Get
                Return ResourceManager.GetString("T13275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13276() As String
            Get
                Return ResourceManager.GetString("T13276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13277() As String
            Get
                Return ResourceManager.GetString("T13277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13278() As String
            Get
                Return ResourceManager.GetString("T13278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13279() As String
            Get
                Return ResourceManager.GetString("T13279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1328() As String
            Get
                Return ResourceManager.GetString("T1328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13280() As String
            Get
                Return ResourceManager.GetString("T13280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13281() As String
            Get
                Return ResourceManager.GetString("T13281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13283() As String
            Get
                Return ResourceManager.GetString("T13283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13284() As String
            Get
                Return ResourceManager.GetString("T13284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13285() As String
            Get
                Return ResourceManager.GetString("T13285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13286() As String
            Get
                Return ResourceManager.GetString("T13286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13287() As String
            Get
                Return ResourceManager.GetString("T13287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13288() As String
            Get
                Return ResourceManager.GetString("T13288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13289() As String
            Get
                Return ResourceManager.GetString("T13289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1329() As String
            Get
                Return ResourceManager.GetString("T1329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13290() As String
            Get
                Return ResourceManager.GetString("T13290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13291() As String
            Get
                Return ResourceManager.GetString("T13291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13292() As String
            Get
                Return ResourceManager.GetString("T13292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13293() As String
            Get
                Return ResourceManager.GetString("T13293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13294() As String
            Get
                Return ResourceManager.GetString("T13294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13295() As String
            Get
                Return ResourceManager.GetString("T13295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13296() As String
            Get
                Return ResourceManager.GetString("T13296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13297() As String
            Get
                Return ResourceManager.GetString("T13297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13298() As String
            Get
                Return ResourceManager.GetString("T13298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13299() As String
            Get
                Return ResourceManager.GetString("T13299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T133() As String
            Get
                Return ResourceManager.GetString("T133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1330() As String
            Get
                Return ResourceManager.GetString("T1330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13300() As String
            Get
                Return ResourceManager.GetString("T13300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13301() As String
            Get
                Return ResourceManager.GetString("T13301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13302() As String
            Get
                Return ResourceManager.GetString("T13302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13303() As String
            Get
                Return ResourceManager.GetString("T13303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13304() As String
            Get
                Return ResourceManager.GetString("T13304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13305() As String
            Get
                Return ResourceManager.GetString("T13305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13306() As String
            Get
                Return ResourceManager.GetString("T13306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13307() As String
            Get
                Return ResourceManager.GetString("T13307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13308() As String
            Get
                Return ResourceManager.GetString("T13308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13309() As String
            Get
                Return ResourceManager.GetString("T13309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1331() As String
            Get
                Return ResourceManager.GetString("T1331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13310() As String
            Get
                Return ResourceManager.GetString("T13310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13311() As String
            Get
                Return ResourceManager.GetString("T13311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13312() As String
            Get
                Return ResourceManager.GetString("T13312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13313() As String
            Get
                Return ResourceManager.GetString("T13313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13314() As String
            Get
                Return ResourceManager.GetString("T13314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13315() As String
            Get
                Return ResourceManager.GetString("T13315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13316() As String
            Get
                Return ResourceManager.GetString("T13316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13317() As String
            Get
                Return ResourceManager.GetString("T13317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13318() As String
            Get
                Return ResourceManager.GetString("T13318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13319() As String
            Get
                Return ResourceManager.GetString("T13319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1332() As String
            Get
                Return ResourceManager.GetString("T1332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13320() As String
            Get
                Return ResourceManager.GetString("T13320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13321() As String
            Get
                Return ResourceManager.GetString("T13321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13322() As String
            Get
                Return ResourceManager.GetString("T13322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13323() As String
            Get
                Return ResourceManager.GetString("T13323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13324() As String
            Get
                Return ResourceManager.GetString("T13324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13325() As String
            Get
                Return ResourceManager.GetString("T13325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13326() As String
            Get
                Return ResourceManager.GetString("T13326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13327() As String
            Get
                Return ResourceManager.GetString("T13327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13328() As String
            Get
                Return ResourceManager.GetString("T13328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13329() As String
            Get
                Return ResourceManager.GetString("T13329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1333() As String
            Get
                Return ResourceManager.GetString("T1333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13330() As String
            Get
                Return ResourceManager.GetString("T13330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13331() As String
            Get
                Return ResourceManager.GetString("T13331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13332() As String
            Get
                Return ResourceManager.GetString("T13332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13333() As String
            Get
                Return ResourceManager.GetString("T13333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13334() As String
            Get
                Return ResourceManager.GetString("T13334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13335() As String
            Get
                Return ResourceManager.GetString("T13335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13336() As String
            Get
                Return ResourceManager.GetString("T13336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13337() As String
            Get
                Return ResourceManager.GetString("T13337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13338() As String
            Get
                Return ResourceManager.GetString("T13338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13339() As String
            Get
                Return ResourceManager.GetString("T13339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1334() As String
            Get
                Return ResourceManager.GetString("T1334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13340() As String
            Get
                Return ResourceManager.GetString("T13340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13341() As String
            Get
                Return ResourceManager.GetString("T13341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13342() As String
            Get
                Return ResourceManager.GetString("T13342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13343() As String
            Get
                Return ResourceManager.GetString("T13343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13344() As String
            Get
                Return ResourceManager.GetString("T13344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13345() As String
            Get
                Return ResourceManager.GetString("T13345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13346() As String
            Get
                Return ResourceManager.GetString("T13346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13347() As String
            Get
                Return ResourceManager.GetString("T13347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13348() As String
            Get
                Return ResourceManager.GetString("T13348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13349() As String
            Get
                Return ResourceManager.GetString("T13349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1335() As String
            Get
                Return ResourceManager.GetString("T1335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13350() As String
            Get
                Return ResourceManager.GetString("T13350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13351() As String
            Get
                Return ResourceManager.GetString("T13351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13352() As String
            Get
                Return ResourceManager.GetString("T13352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13353() As String
            Get
                Return ResourceManager.GetString("T13353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13354() As String
            Get
                Return ResourceManager.GetString("T13354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13355() As String
            Get
                Return ResourceManager.GetString("T13355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13356() As String
            Get
                Return ResourceManager.GetString("T13356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13357() As String
            Get
                Return ResourceManager.GetString("T13357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13358() As String
            Get
                Return ResourceManager.GetString("T13358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13359() As String
            Get
                Return ResourceManager.GetString("T13359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1336() As String
            Get
                Return ResourceManager.GetString("T1336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13361() As String
            Get
                Return ResourceManager.GetString("T13361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13362() As String
            Get
                Return ResourceManager.GetString("T13362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13363() As String
            Get
                Return ResourceManager.GetString("T13363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13364() As String
            Get
                Return ResourceManager.GetString("T13364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13365() As String
            Get
                Return ResourceManager.GetString("T13365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13366() As String
            Get
                Return ResourceManager.GetString("T13366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13367() As String
            Get
                Return ResourceManager.GetString("T13367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13368() As String
            Get
                Return ResourceManager.GetString("T13368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13369() As String
            Get
                Return ResourceManager.GetString("T13369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1337() As String
            Get
                Return ResourceManager.GetString("T1337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13370() As String
            Get
                Return ResourceManager.GetString("T13370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13371() As String
            Get
                Return ResourceManager.GetString("T13371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13372() As String
            Get
                Return ResourceManager.GetString("T13372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13373() As String
            Get
                Return ResourceManager.GetString("T13373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13374() As String
            Get
                Return ResourceManager.GetString("T13374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13375() As String
            Get
                Return ResourceManager.GetString("T13375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13376() As String
            Get
                Return ResourceManager.GetString("T13376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13377() As String
            Get
                Return ResourceManager.GetString("T13377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13378() As String
            Get
                Return ResourceManager.GetString("T13378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13379() As String
            Get
                Return ResourceManager.GetString("T13379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13380() As String
            Get
                Return ResourceManager.GetString("T13380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13381() As String
            Get
                Return ResourceManager.GetString("T13381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13382() As String
            Get
                Return ResourceManager.GetString("T13382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13383() As String
            Get
                Return ResourceManager.GetString("T13383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13384() As String
            Get
                Return ResourceManager.GetString("T13384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13385() As String
            Get
                Return ResourceManager.GetString("T13385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13386() As String
            Get
                Return ResourceManager.GetString("T13386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13387() As String
            Get
                Return ResourceManager.GetString("T13387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13388() As String
            Get
                Return ResourceManager.GetString("T13388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13389() As String
            Get
                Return ResourceManager.GetString("T13389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13390() As String
            Get
                Return ResourceManager.GetString("T13390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13391() As String
            Get
                Return ResourceManager.GetString("T13391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13392() As String
            Get
                Return ResourceManager.GetString("T13392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13393() As String
            Get
                Return ResourceManager.GetString("T13393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13394() As String
            Get
                Return ResourceManager.GetString("T13394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13395() As String
            Get
                Return ResourceManager.GetString("T13395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13396() As String
            Get
                Return ResourceManager.GetString("T13396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13397() As String
            Get
                Return ResourceManager.GetString("T13397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13398() As String
            Get
                Return ResourceManager.GetString("T13398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13399() As String
            Get
                Return ResourceManager.GetString("T13399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T134() As String
            Get
                Return ResourceManager.GetString("T134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13400() As String
            Get
                Return ResourceManager.GetString("T13400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13401() As String
            Get
                Return ResourceManager.GetString("T13401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13402() As String
            Get
                Return ResourceManager.GetString("T13402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13403() As String
            Get
                Return ResourceManager.GetString("T13403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13404() As String
            Get
                Return ResourceManager.GetString("T13404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13405() As String
            Get
                Return ResourceManager.GetString("T13405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13406() As String
            Get
                Return ResourceManager.GetString("T13406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13407() As String
            Get
                Return ResourceManager.GetString("T13407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13408() As String
            Get
                Return ResourceManager.GetString("T13408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13409() As String
            Get
                Return ResourceManager.GetString("T13409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13410() As String
            Get
                Return ResourceManager.GetString("T13410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13411() As String
            Get
                Return ResourceManager.GetString("T13411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13412() As String
            Get
                Return ResourceManager.GetString("T13412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13413() As String
            Get
                Return ResourceManager.GetString("T13413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13414() As String
            Get
                Return ResourceManager.GetString("T13414", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
