Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T12102() As String
            Get
                Return ResourceManager.GetString("T12102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12103() As String
            Get
                Return ResourceManager.GetString("T12103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12104() As String
            Get
                Return ResourceManager.GetString("T12104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12105() As String
            Get
                Return ResourceManager.GetString("T12105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12106() As String
            Get
                Return ResourceManager.GetString("T12106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12107() As String
            Get
                Return ResourceManager.GetString("T12107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12108() As String
            Get
                Return ResourceManager.GetString("T12108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12109() As String
            Get
                Return ResourceManager.GetString("T12109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1211() As String
            Get
                Return ResourceManager.GetString("T1211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12110() As String
            Get
                Return ResourceManager.GetString("T12110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12111() As String
            Get
                Return ResourceManager.GetString("T12111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12112() As String
            Get
                Return ResourceManager.GetString("T12112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12113() As String
            Get
                Return ResourceManager.GetString("T12113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12114() As String
            Get
                Return ResourceManager.GetString("T12114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12115() As String
            Get
                Return ResourceManager.GetString("T12115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12116() As String
            Get
                Return ResourceManager.GetString("T12116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12117() As String
            Get
                Return ResourceManager.GetString("T12117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12118() As String
            Get
                Return ResourceManager.GetString("T12118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12119() As String
            Get
                Return ResourceManager.GetString("T12119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1212() As String
            Get
                Return ResourceManager.GetString("T1212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12120() As String
            Get
                Return ResourceManager.GetString("T12120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12121() As String
            Get
                Return ResourceManager.GetString("T12121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12122() As String
            Get
                Return ResourceManager.GetString("T12122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12123() As String
            Get
                Return ResourceManager.GetString("T12123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12124() As String
            Get
                Return ResourceManager.GetString("T12124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12125() As String
            Get
                Return ResourceManager.GetString("T12125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12126() As String
            Get
                Return ResourceManager.GetString("T12126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12127() As String
            Get
                Return ResourceManager.GetString("T12127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12128() As String
            Get
                Return ResourceManager.GetString("T12128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12129() As String
            Get
                Return ResourceManager.GetString("T12129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1213() As String
            Get
                Return ResourceManager.GetString("T1213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12130() As String
            Get
                Return ResourceManager.GetString("T12130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12131() As String
            Get
                Return ResourceManager.GetString("T12131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12132() As String
            Get
                Return ResourceManager.GetString("T12132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12133() As String
            Get
                Return ResourceManager.GetString("T12133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12134() As String
            Get
                Return ResourceManager.GetString("T12134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12135() As String
            Get
                Return ResourceManager.GetString("T12135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12136() As String
            Get
                Return ResourceManager.GetString("T12136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12137() As String
            Get
                Return ResourceManager.GetString("T12137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12138() As String
            Get
                Return ResourceManager.GetString("T12138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12139() As String
            Get
                Return ResourceManager.GetString("T12139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1214() As String
            Get
                Return ResourceManager.GetString("T1214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12140() As String
            Get
                Return ResourceManager.GetString("T12140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12141() As String
            Get
                Return ResourceManager.GetString("T12141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12142() As String
            Get
                Return ResourceManager.GetString("T12142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12143() As String
            Get
                Return ResourceManager.GetString("T12143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12144() As String
            Get
                Return ResourceManager.GetString("T12144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12145() As String
            Get
                Return ResourceManager.GetString("T12145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12146() As String
            Get
                Return ResourceManager.GetString("T12146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12147() As String
            Get
                Return ResourceManager.GetString("T12147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12148() As String
            Get
                Return ResourceManager.GetString("T12148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12149() As String
            Get
                Return ResourceManager.GetString("T12149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1215() As String
            Get
                Return ResourceManager.GetString("T1215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12150() As String
            Get
                Return ResourceManager.GetString("T12150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12151() As String
            Get
                Return ResourceManager.GetString("T12151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12152() As String
            Get
                Return ResourceManager.GetString("T12152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12153() As String
            Get
                Return ResourceManager.GetString("T12153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12154() As String
            Get
                Return ResourceManager.GetString("T12154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12155() As String
            Get
                Return ResourceManager.GetString("T12155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12156() As String
            Get
                Return ResourceManager.GetString("T12156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12157() As String
            Get
                Return ResourceManager.GetString("T12157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12158() As String
            Get
                Return ResourceManager.GetString("T12158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12159() As String
            Get
                Return ResourceManager.GetString("T12159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1216() As String
            Get
                Return ResourceManager.GetString("T1216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12160() As String
            Get
                Return ResourceManager.GetString("T12160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12161() As String
            Get
                Return ResourceManager.GetString("T12161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12162() As String
            Get
                Return ResourceManager.GetString("T12162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12163() As String
            Get
                Return ResourceManager.GetString("T12163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12164() As String
            Get
                Return ResourceManager.GetString("T12164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12165() As String
            Get
                Return ResourceManager.GetString("T12165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12166() As String
            Get
                Return ResourceManager.GetString("T12166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12167() As String
            Get
                Return ResourceManager.GetString("T12167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12168() As String
            Get
                Return ResourceManager.GetString("T12168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12169() As String
            Get
                Return ResourceManager.GetString("T12169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1217() As String
            Get
                Return ResourceManager.GetString("T1217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12170() As String
            Get
                Return ResourceManager.GetString("T12170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12171() As String
            Get
                Return ResourceManager.GetString("T12171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12172() As String
            Get
                Return ResourceManager.GetString("T12172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12173() As String
            Get
                Return ResourceManager.GetString("T12173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12174() As String
            Get
                Return ResourceManager.GetString("T12174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12175() As String
            Get
                Return ResourceManager.GetString("T12175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12176() As String
            Get
                Return ResourceManager.GetString("T12176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12177() As String
            Get
                Return ResourceManager.GetString("T12177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12178() As String
            Get
                Return ResourceManager.GetString("T12178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12179() As String
            Get
                Return ResourceManager.GetString("T12179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1218() As String
            Get
                Return ResourceManager.GetString("T1218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12180() As String
            Get
                Return ResourceManager.GetString("T12180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12181() As String
            Get
                Return ResourceManager.GetString("T12181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12182() As String
            Get
                Return ResourceManager.GetString("T12182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12183() As String
            Get
                Return ResourceManager.GetString("T12183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12184() As String
            Get
                Return ResourceManager.GetString("T12184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12185() As String
            Get
                Return ResourceManager.GetString("T12185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12186() As String
            Get
                Return ResourceManager.GetString("T12186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12187() As String
            Get
                Return ResourceManager.GetString("T12187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12188() As String
            Get
                Return ResourceManager.GetString("T12188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12189() As String
            Get
                Return ResourceManager.GetString("T12189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1219() As String
            Get
                Return ResourceManager.GetString("T1219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12190() As String
            Get
                Return ResourceManager.GetString("T12190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12191() As String
            Get
                Return ResourceManager.GetString("T12191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12192() As String
            Get
                Return ResourceManager.GetString("T12192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12193() As String
            Get
                Return ResourceManager.GetString("T12193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12194() As String
            Get
                Return ResourceManager.GetString("T12194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12195() As String
            Get
                Return ResourceManager.GetString("T12195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12196() As String
            Get
                Return ResourceManager.GetString("T12196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12197() As String
            Get
                Return ResourceManager.GetString("T12197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12198() As String
            Get
                Return ResourceManager.GetString("T12198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12199() As String
            Get
                Return ResourceManager.GetString("T12199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T122() As String
            Get
                Return ResourceManager.GetString("T122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1220() As String
            Get
                Return ResourceManager.GetString("T1220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12200() As String
            Get
                Return ResourceManager.GetString("T12200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12201() As String
            Get
                Return ResourceManager.GetString("T12201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12202() As String
            Get
                Return ResourceManager.GetString("T12202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12203() As String
            Get
                Return ResourceManager.GetString("T12203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12204() As String
            Get
                Return ResourceManager.GetString("T12204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12205() As String
            Get
                Return ResourceManager.GetString("T12205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12206() As String
            Get
                Return ResourceManager.GetString("T12206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12207() As String
            Get
                Return ResourceManager.GetString("T12207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12208() As String
            Get
                Return ResourceManager.GetString("T12208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12209() As String
            Get
                Return ResourceManager.GetString("T12209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1221() As String
            Get
                Return ResourceManager.GetString("T1221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12210() As String
            Get
                Return ResourceManager.GetString("T12210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12211() As String
            Get
                Return ResourceManager.GetString("T12211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12212() As String
            Get
                Return ResourceManager.GetString("T12212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12213() As String
            Get
                Return ResourceManager.GetString("T12213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12214() As String
            Get
                Return ResourceManager.GetString("T12214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12215() As String
            Get
                Return ResourceManager.GetString("T12215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12216() As String
            Get
                Return ResourceManager.GetString("T12216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12217() As String
            Get
                Return ResourceManager.GetString("T12217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12218() As String
            Get
                Return ResourceManager.GetString("T12218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12219() As String
            Get
                Return ResourceManager.GetString("T12219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1222() As String
            Get
                Return ResourceManager.GetString("T1222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12220() As String
            Get
                Return ResourceManager.GetString("T12220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12221() As String
            Get
                Return ResourceManager.GetString("T12221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12222() As String
            Get
                Return ResourceManager.GetString("T12222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12223() As String
            Get
                Return ResourceManager.GetString("T12223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12224() As String
            Get
                Return ResourceManager.GetString("T12224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12225() As String
            Get
                Return ResourceManager.GetString("T12225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12226() As String
            Get
                Return ResourceManager.GetString("T12226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12227() As String
            Get
                Return ResourceManager.GetString("T12227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12228() As String
            Get
                Return ResourceManager.GetString("T12228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12229() As String
            Get
                Return ResourceManager.GetString("T12229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1223() As String
            Get
                Return ResourceManager.GetString("T1223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12230() As String
            Get
                Return ResourceManager.GetString("T12230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12231() As String
            Get
                Return ResourceManager.GetString("T12231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12232() As String
            Get
                Return ResourceManager.GetString("T12232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12233() As String
            Get
                Return ResourceManager.GetString("T12233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12234() As String
            Get
                Return ResourceManager.GetString("T12234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12235() As String
            Get
                Return ResourceManager.GetString("T12235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12236() As String
            Get
                Return ResourceManager.GetString("T12236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12237() As String
            Get
                Return ResourceManager.GetString("T12237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12238() As String
            Get
                Return ResourceManager.GetString("T12238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12239() As String
            Get
                Return ResourceManager.GetString("T12239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1224() As String
            Get
                Return ResourceManager.GetString("T1224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12240() As String
            Get
                Return ResourceManager.GetString("T12240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12241() As String
            Get
                Return ResourceManager.GetString("T12241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12242() As String
            Get
                Return ResourceManager.GetString("T12242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12243() As String
            Get
                Return ResourceManager.GetString("T12243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12244() As String
            Get
                Return ResourceManager.GetString("T12244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12245() As String
            Get
                Return ResourceManager.GetString("T12245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12246() As String
            Get
                Return ResourceManager.GetString("T12246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12247() As String
            Get
                Return ResourceManager.GetString("T12247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12248() As String
            Get
                Return ResourceManager.GetString("T12248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12249() As String
            Get
                Return ResourceManager.GetString("T12249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1225() As String
            Get
                Return ResourceManager.GetString("T1225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12250() As String
            Get
                Return ResourceManager.GetString("T12250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12251() As String
            Get
                Return ResourceManager.GetString("T12251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12252() As String
            Get
                Return ResourceManager.GetString("T12252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12253() As String
            Get
                Return ResourceManager.GetString("T12253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12254() As String
            Get
                Return ResourceManager.GetString("T12254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12255() As String
            Get
                Return ResourceManager.GetString("T12255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12256() As String
            Get
                Return ResourceManager.GetString("T12256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12257() As String
            Get
                Return ResourceManager.GetString("T12257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12258() As String
            Get
                Return ResourceManager.GetString("T12258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12259() As String
            Get
                Return ResourceManager.GetString("T12259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1226() As String
            Get
                Return ResourceManager.GetString("T1226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12260() As String
            Get
                Return ResourceManager.GetString("T12260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12261() As String
            Get
                Return ResourceManager.GetString("T12261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12262() As String
            Get
                Return ResourceManager.GetString("T12262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12263() As String
            Get
                Return ResourceManager.GetString("T12263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12264() As String
            Get
                Return ResourceManager.GetString("T12264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12265() As String
            Get
                Return ResourceManager.GetString("T12265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12266() As String
            Get
                Return ResourceManager.GetString("T12266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12267() As String
            Get
                Return ResourceManager.GetString("T12267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12268() As String
            Get
                Return ResourceManager.GetString("T12268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12269() As String
            Get
                Return ResourceManager.GetString("T12269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1227() As String
            Get
                Return ResourceManager.GetString("T1227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12270() As String
            Get
                Return ResourceManager.GetString("T12270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12271() As String
            Get
                Return ResourceManager.GetString("T12271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12272() As String
            Get
                Return ResourceManager.GetString("T12272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12273() As String
            Get
                Return ResourceManager.GetString("T12273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12274() As String
            Get
                Return ResourceManager.GetString("T12274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12275() As String
            Get
                Return ResourceManager.GetString("T12275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12276() As String
            Get
                Return ResourceManager.GetString("T12276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12277() As String
            Get
                Return ResourceManager.GetString("T12277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12278() As String
            Get
                Return ResourceManager.GetString("T12278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12279() As String
            Get
                Return ResourceManager.GetString("T12279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1228() As String
            Get
                Return ResourceManager.GetString("T1228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12280() As String
            Get
                Return ResourceManager.GetString("T12280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12281() As String
            Get
                Return ResourceManager.GetString("T12281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12282() As String
            Get
                Return ResourceManager.GetString("T12282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12283() As String
            Get
                Return ResourceManager.GetString("T12283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12284() As String
            Get
                Return ResourceManager.GetString("T12284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12285() As String
            Get
                Return ResourceManager.GetString("T12285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12286() As String
            Get
                Return ResourceManager.GetString("T12286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12287() As String
            Get
                Return ResourceManager.GetString("T12287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12288() As String
            Get
                Return ResourceManager.GetString("T12288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12289() As String
            Get
                Return ResourceManager.GetString("T12289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1229() As String
            Get
                Return ResourceManager.GetString("T1229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12290() As String
            Get
                Return ResourceManager.GetString("T12290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12291() As String
            Get
                Return ResourceManager.GetString("T12291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12292() As String
            Get
                Return ResourceManager.GetString("T12292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12293() As String
            Get
                Return ResourceManager.GetString("T12293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12294() As String
            Get
                Return ResourceManager.GetString("T12294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12295() As String
            Get
                Return ResourceManager.GetString("T12295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12296() As String
            Get
                Return ResourceManager.GetString("T12296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12297() As String
            Get
                Return ResourceManager.GetString("T12297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12298() As String
            Get
                Return ResourceManager.GetString("T12298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12299() As String
            Get
                Return ResourceManager.GetString("T12299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T123() As String
            Get
                Return ResourceManager.GetString("T123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1230() As String
            Get
                Return ResourceManager.GetString("T1230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12300() As String
            Get
                Return ResourceManager.GetString("T12300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12301() As String
            Get
                Return ResourceManager.GetString("T12301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12302() As String
            Get
                Return ResourceManager.GetString("T12302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12303() As String
            Get
                Return ResourceManager.GetString("T12303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12304() As String
            Get
                Return ResourceManager.GetString("T12304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12305() As String
            Get
                Return ResourceManager.GetString("T12305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12306() As String
            Get
                Return ResourceManager.GetString("T12306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12307() As String
            Get
                Return ResourceManager.GetString("T12307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12308() As String
            Get
                Return ResourceManager.GetString("T12308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12309() As String
            Get
                Return ResourceManager.GetString("T12309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1231() As String
            Get
                Return ResourceManager.GetString("T1231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12310() As String
            Get
                Return ResourceManager.GetString("T12310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12311() As String
            Get
                Return ResourceManager.GetString("T12311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12312() As String
            Get
                Return ResourceManager.GetString("T12312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12313() As String
            Get
                Return ResourceManager.GetString("T12313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12314() As String
            Get
                Return ResourceManager.GetString("T12314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12315() As String
            Get
                Return ResourceManager.GetString("T12315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12316() As String
            Get
                Return ResourceManager.GetString("T12316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12317() As String
            Get
                Return ResourceManager.GetString("T12317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12318() As String
            Get
                Return ResourceManager.GetString("T12318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12319() As String
            Get
                Return ResourceManager.GetString("T12319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1232() As String
            Get
                Return ResourceManager.GetString("T1232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12320() As String
            Get
                Return ResourceManager.GetString("T12320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12321() As String
            Get
                Return ResourceManager.GetString("T12321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12322() As String
            Get
                Return ResourceManager.GetString("T12322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12323() As String
            Get
                Return ResourceManager.GetString("T12323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12324() As String
            Get
                Return ResourceManager.GetString("T12324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12325() As String
            Get
                Return ResourceManager.GetString("T12325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12326() As String
            Get
                Return ResourceManager.GetString("T12326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12327() As String
            Get
                Return ResourceManager.GetString("T12327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12328() As String
            Get
                Return ResourceManager.GetString("T12328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12329() As String
            Get
                Return ResourceManager.GetString("T12329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1233() As String
            Get
                Return ResourceManager.GetString("T1233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12330() As String
            Get
                Return ResourceManager.GetString("T12330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12331() As String
            Get
                Return ResourceManager.GetString("T12331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12332() As String
            Get
                Return ResourceManager.GetString("T12332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12333() As String
            Get
                Return ResourceManager.GetString("T12333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12334() As String
            Get
                Return ResourceManager.GetString("T12334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12335() As String
            Get
                Return ResourceManager.GetString("T12335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12336() As String
            Get
                Return ResourceManager.GetString("T12336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12337() As String
            Get
                Return ResourceManager.GetString("T12337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12338() As String
            Get
                Return ResourceManager.GetString("T12338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12339() As String
            Get
                Return ResourceManager.GetString("T12339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1234() As String
            Get
                Return ResourceManager.GetString("T1234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12340() As String
            Get
                Return ResourceManager.GetString("T12340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12341() As String
            Get
                Return ResourceManager.GetString("T12341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12342() As String
            Get
                Return ResourceManager.GetString("T12342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12343() As String
            Get
                Return ResourceManager.GetString("T12343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12344() As String
            Get
                Return ResourceManager.GetString("T12344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12345() As String
            Get
                Return ResourceManager.GetString("T12345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12346() As String
            Get
                Return ResourceManager.GetString("T12346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12347() As String
            Get
                Return ResourceManager.GetString("T12347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12348() As String
            Get
                Return ResourceManager.GetString("T12348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12349() As String
            Get
                Return ResourceManager.GetString("T12349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1235() As String
            Get
                Return ResourceManager.GetString("T1235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12350() As String
            Get
                Return ResourceManager.GetString("T12350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12351() As String
            Get
                Return ResourceManager.GetString("T12351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12352() As String
            Get
                Return ResourceManager.GetString("T12352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12353() As String
            Get
                Return ResourceManager.GetString("T12353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12354() As String
            Get
                Return ResourceManager.GetString("T12354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12355() As String
            Get
                Return ResourceManager.GetString("T12355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12356() As String
            Get
                Return ResourceManager.GetString("T12356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12357() As String
            Get
                Return ResourceManager.GetString("T12357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12358() As String
            Get
                Return ResourceManager.GetString("T12358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12359() As String
            Get
                Return ResourceManager.GetString("T12359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1236() As String
            Get
                Return ResourceManager.GetString("T1236", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
