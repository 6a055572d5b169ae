Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T11045() As String
            Get
                Return ResourceManager.GetString("T11045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11046() As String
            Get
                Return ResourceManager.GetString("T11046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11047() As String
            Get
                Return ResourceManager.GetString("T11047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11048() As String
            Get
                Return ResourceManager.GetString("T11048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11049() As String
            Get
                Return ResourceManager.GetString("T11049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1105() As String
            Get
                Return ResourceManager.GetString("T1105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11050() As String
            Get
                Return ResourceManager.GetString("T11050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11051() As String
            Get
                Return ResourceManager.GetString("T11051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11052() As String
            Get
                Return ResourceManager.GetString("T11052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11053() As String
            Get
                Return ResourceManager.GetString("T11053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11054() As String
            Get
                Return ResourceManager.GetString("T11054", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11055() As String
            Get
                Return ResourceManager.GetString("T11055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11056() As String
            Get
                Return ResourceManager.GetString("T11056", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11057() As String
            Get
                Return ResourceManager.GetString("T11057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11058() As String
            Get
                Return ResourceManager.GetString("T11058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11059() As String
            Get
                Return ResourceManager.GetString("T11059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1106() As String
            Get
                Return ResourceManager.GetString("T1106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11060() As String
            Get
                Return ResourceManager.GetString("T11060", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11061() As String
            Get
                Return ResourceManager.GetString("T11061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11062() As String
            Get
                Return ResourceManager.GetString("T11062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11063() As String
            Get
                Return ResourceManager.GetString("T11063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11064() As String
            Get
                Return ResourceManager.GetString("T11064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11065() As String
            Get
                Return ResourceManager.GetString("T11065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11066() As String
            Get
                Return ResourceManager.GetString("T11066", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11067() As String
            Get
                Return ResourceManager.GetString("T11067", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11068() As String
            Get
                Return ResourceManager.GetString("T11068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11069() As String
            Get
                Return ResourceManager.GetString("T11069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1107() As String
            Get
                Return ResourceManager.GetString("T1107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11070() As String
            Get
                Return ResourceManager.GetString("T11070", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11071() As String
            Get
                Return ResourceManager.GetString("T11071", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11072() As String
            Get
                Return ResourceManager.GetString("T11072", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11073() As String
            Get
                Return ResourceManager.GetString("T11073", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11074() As String
            Get
                Return ResourceManager.GetString("T11074", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11075() As String
            Get
                Return ResourceManager.GetString("T11075", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11076() As String
            Get
                Return ResourceManager.GetString("T11076", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11077() As String
            Get
                Return ResourceManager.GetString("T11077", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11078() As String
            Get
                Return ResourceManager.GetString("T11078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11079() As String
            Get
                Return ResourceManager.GetString("T11079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1108() As String
            Get
                Return ResourceManager.GetString("T1108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11080() As String
            Get
                Return ResourceManager.GetString("T11080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11081() As String
            Get
                Return ResourceManager.GetString("T11081", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11082() As String
            Get
                Return ResourceManager.GetString("T11082", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11083() As String
            Get
                Return ResourceManager.GetString("T11083", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11084() As String
            Get
                Return ResourceManager.GetString("T11084", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11085() As String
            Get
                Return ResourceManager.GetString("T11085", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11086() As String
            Get
                Return ResourceManager.GetString("T11086", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11087() As String
            Get
                Return ResourceManager.GetString("T11087", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11088() As String
            Get
                Return ResourceManager.GetString("T11088", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11089() As String
            Get
                Return ResourceManager.GetString("T11089", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1109() As String
            Get
                Return ResourceManager.GetString("T1109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11090() As String
            Get
                Return ResourceManager.GetString("T11090", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11091() As String
            Get
                Return ResourceManager.GetString("T11091", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11092() As String
            Get
                Return ResourceManager.GetString("T11092", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11093() As String
            Get
                Return ResourceManager.GetString("T11093", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11094() As String
            Get
                Return ResourceManager.GetString("T11094", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11095() As String
            Get
                Return ResourceManager.GetString("T11095", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11096() As String
            Get
                Return ResourceManager.GetString("T11096", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11097() As String
            Get
                Return ResourceManager.GetString("T11097", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11098() As String
            Get
                Return ResourceManager.GetString("T11098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11099() As String
            Get
                Return ResourceManager.GetString("T11099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T111() As String
            Get
                Return ResourceManager.GetString("T111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1110() As String
            Get
                Return ResourceManager.GetString("T1110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11100() As String
            Get
                Return ResourceManager.GetString("T11100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11101() As String
            Get
                Return ResourceManager.GetString("T11101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11102() As String
            Get
                Return ResourceManager.GetString("T11102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11103() As String
            Get
                Return ResourceManager.GetString("T11103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11104() As String
            Get
                Return ResourceManager.GetString("T11104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11105() As String
            Get
                Return ResourceManager.GetString("T11105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11106() As String
            Get
                Return ResourceManager.GetString("T11106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11107() As String
            Get
                Return ResourceManager.GetString("T11107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11108() As String
            Get
                Return ResourceManager.GetString("T11108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11109() As String
            Get
                Return ResourceManager.GetString("T11109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1111() As String
            Get
                Return ResourceManager.GetString("T1111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11110() As String
            Get
                Return ResourceManager.GetString("T11110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11111() As String
            Get
                Return ResourceManager.GetString("T11111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11112() As String
            Get
                Return ResourceManager.GetString("T11112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11113() As String
            Get
                Return ResourceManager.GetString("T11113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11114() As String
            Get
                Return ResourceManager.GetString("T11114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11115() As String
            Get
                Return ResourceManager.GetString("T11115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11116() As String
            Get
                Return ResourceManager.GetString("T11116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11117() As String
            Get
                Return ResourceManager.GetString("T11117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11118() As String
            Get
                Return ResourceManager.GetString("T11118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11119() As String
            Get
                Return ResourceManager.GetString("T11119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1112() As String
            Get
                Return ResourceManager.GetString("T1112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11120() As String
            Get
                Return ResourceManager.GetString("T11120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11121() As String
            Get
                Return ResourceManager.GetString("T11121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11122() As String
            Get
                Return ResourceManager.GetString("T11122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11123() As String
            Get
                Return ResourceManager.GetString("T11123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11124() As String
            Get
                Return ResourceManager.GetString("T11124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11125() As String
            Get
                Return ResourceManager.GetString("T11125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11126() As String
            Get
                Return ResourceManager.GetString("T11126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11127() As String
            Get
                Return ResourceManager.GetString("T11127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11128() As String
            Get
                Return ResourceManager.GetString("T11128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11129() As String
            Get
                Return ResourceManager.GetString("T11129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1113() As String
            Get
                Return ResourceManager.GetString("T1113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11130() As String
            Get
                Return ResourceManager.GetString("T11130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11131() As String
            Get
                Return ResourceManager.GetString("T11131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11132() As String
            Get
                Return ResourceManager.GetString("T11132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11133() As String
            Get
                Return ResourceManager.GetString("T11133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11134() As String
            Get
                Return ResourceManager.GetString("T11134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11135() As String
            Get
                Return ResourceManager.GetString("T11135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11136() As String
            Get
                Return ResourceManager.GetString("T11136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11137() As String
            Get
                Return ResourceManager.GetString("T11137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11138() As String
            Get
                Return ResourceManager.GetString("T11138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11139() As String
            Get
                Return ResourceManager.GetString("T11139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1114() As String
            Get
                Return ResourceManager.GetString("T1114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11140() As String
            Get
                Return ResourceManager.GetString("T11140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11141() As String
            Get
                Return ResourceManager.GetString("T11141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11142() As String
            Get
                Return ResourceManager.GetString("T11142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11143() As String
            Get
                Return ResourceManager.GetString("T11143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11144() As String
            Get
                Return ResourceManager.GetString("T11144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11145() As String
            Get
                Return ResourceManager.GetString("T11145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11146() As String
            Get
                Return ResourceManager.GetString("T11146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11147() As String
            Get
                Return ResourceManager.GetString("T11147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11148() As String
            Get
                Return ResourceManager.GetString("T11148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11149() As String
            Get
                Return ResourceManager.GetString("T11149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1115() As String
            Get
                Return ResourceManager.GetString("T1115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11150() As String
            Get
                Return ResourceManager.GetString("T11150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11151() As String
            Get
                Return ResourceManager.GetString("T11151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11152() As String
            Get
                Return ResourceManager.GetString("T11152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11153() As String
            Get
                Return ResourceManager.GetString("T11153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11154() As String
            Get
                Return ResourceManager.GetString("T11154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11155() As String
            Get
                Return ResourceManager.GetString("T11155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11156() As String
            Get
                Return ResourceManager.GetString("T11156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11157() As String
            Get
                Return ResourceManager.GetString("T11157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11158() As String
            Get
                Return ResourceManager.GetString("T11158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11159() As String
            Get
                Return ResourceManager.GetString("T11159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1116() As String
            Get
                Return ResourceManager.GetString("T1116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11160() As String
            Get
                Return ResourceManager.GetString("T11160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11161() As String
            Get
                Return ResourceManager.GetString("T11161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11163() As String
            Get
                Return ResourceManager.GetString("T11163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11164() As String
            Get
                Return ResourceManager.GetString("T11164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11165() As String
            Get
                Return ResourceManager.GetString("T11165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11166() As String
            Get
                Return ResourceManager.GetString("T11166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11167() As String
            Get
                Return ResourceManager.GetString("T11167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11168() As String
            Get
                Return ResourceManager.GetString("T11168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11169() As String
            Get
                Return ResourceManager.GetString("T11169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1117() As String
            Get
                Return ResourceManager.GetString("T1117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11170() As String
            Get
                Return ResourceManager.GetString("T11170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11171() As String
            Get
                Return ResourceManager.GetString("T11171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11172() As String
            Get
                Return ResourceManager.GetString("T11172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11173() As String
            Get
                Return ResourceManager.GetString("T11173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11174() As String
            Get
                Return ResourceManager.GetString("T11174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11176() As String
            Get
                Return ResourceManager.GetString("T11176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11177() As String
            Get
                Return ResourceManager.GetString("T11177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11178() As String
            Get
                Return ResourceManager.GetString("T11178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11179() As String
            Get
                Return ResourceManager.GetString("T11179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1118() As String
            Get
                Return ResourceManager.GetString("T1118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11180() As String
            Get
                Return ResourceManager.GetString("T11180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11181() As String
            Get
                Return ResourceManager.GetString("T11181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11182() As String
            Get
                Return ResourceManager.GetString("T11182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11183() As String
            Get
                Return ResourceManager.GetString("T11183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11184() As String
            Get
                Return ResourceManager.GetString("T11184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11185() As String
            Get
                Return ResourceManager.GetString("T11185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11186() As String
            Get
                Return ResourceManager.GetString("T11186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11187() As String
            Get
                Return ResourceManager.GetString("T11187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11188() As String
            Get
                Return ResourceManager.GetString("T11188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11189() As String
            Get
                Return ResourceManager.GetString("T11189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1119() As String
            Get
                Return ResourceManager.GetString("T1119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11190() As String
            Get
                Return ResourceManager.GetString("T11190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11191() As String
            Get
                Return ResourceManager.GetString("T11191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11192() As String
            Get
                Return ResourceManager.GetString("T11192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11193() As String
            Get
                Return ResourceManager.GetString("T11193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11194() As String
            Get
                Return ResourceManager.GetString("T11194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11195() As String
            Get
                Return ResourceManager.GetString("T11195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11196() As String
            Get
                Return ResourceManager.GetString("T11196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11197() As String
            Get
                Return ResourceManager.GetString("T11197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11198() As String
            Get
                Return ResourceManager.GetString("T11198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11199() As String
            Get
                Return ResourceManager.GetString("T11199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T112() As String
            Get
                Return ResourceManager.GetString("T112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1120() As String
            Get
                Return ResourceManager.GetString("T1120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11200() As String
            Get
                Return ResourceManager.GetString("T11200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11201() As String
            Get
                Return ResourceManager.GetString("T11201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11202() As String
            Get
                Return ResourceManager.GetString("T11202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11203() As String
            Get
                Return ResourceManager.GetString("T11203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11204() As String
            Get
                Return ResourceManager.GetString("T11204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11205() As String
            Get
                Return ResourceManager.GetString("T11205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11206() As String
            Get
                Return ResourceManager.GetString("T11206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11207() As String
            Get
                Return ResourceManager.GetString("T11207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11208() As String
            Get
                Return ResourceManager.GetString("T11208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11209() As String
            Get
                Return ResourceManager.GetString("T11209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1121() As String
            Get
                Return ResourceManager.GetString("T1121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11210() As String
            Get
                Return ResourceManager.GetString("T11210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11211() As String
            Get
                Return ResourceManager.GetString("T11211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11212() As String
            Get
                Return ResourceManager.GetString("T11212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11213() As String
            Get
                Return ResourceManager.GetString("T11213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11214() As String
            Get
                Return ResourceManager.GetString("T11214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11215() As String
            Get
                Return ResourceManager.GetString("T11215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11216() As String
            Get
                Return ResourceManager.GetString("T11216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11217() As String
            Get
                Return ResourceManager.GetString("T11217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11218() As String
            Get
                Return ResourceManager.GetString("T11218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11219() As String
            Get
                Return ResourceManager.GetString("T11219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1122() As String
            Get
                Return ResourceManager.GetString("T1122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11220() As String
            Get
                Return ResourceManager.GetString("T11220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11221() As String
            Get
                Return ResourceManager.GetString("T11221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11222() As String
            Get
                Return ResourceManager.GetString("T11222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11223() As String
            Get
                Return ResourceManager.GetString("T11223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11224() As String
            Get
                Return ResourceManager.GetString("T11224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11225() As String
            Get
                Return ResourceManager.GetString("T11225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11226() As String
            Get
                Return ResourceManager.GetString("T11226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11227() As String
            Get
                Return ResourceManager.GetString("T11227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11228() As String
            Get
                Return ResourceManager.GetString("T11228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11229() As String
            Get
                Return ResourceManager.GetString("T11229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1123() As String
            Get
                Return ResourceManager.GetString("T1123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11230() As String
            Get
                Return ResourceManager.GetString("T11230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11231() As String
            Get
                Return ResourceManager.GetString("T11231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11232() As String
            Get
                Return ResourceManager.GetString("T11232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11233() As String
            Get
                Return ResourceManager.GetString("T11233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11234() As String
            Get
                Return ResourceManager.GetString("T11234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11235() As String
            Get
                Return ResourceManager.GetString("T11235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11236() As String
            Get
                Return ResourceManager.GetString("T11236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11237() As String
            Get
                Return ResourceManager.GetString("T11237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11238() As String
            Get
                Return ResourceManager.GetString("T11238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11239() As String
            Get
                Return ResourceManager.GetString("T11239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1124() As String
            Get
                Return ResourceManager.GetString("T1124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11240() As String
            Get
                Return ResourceManager.GetString("T11240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11241() As String
            Get
                Return ResourceManager.GetString("T11241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11242() As String
            Get
                Return ResourceManager.GetString("T11242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11243() As String
            Get
                Return ResourceManager.GetString("T11243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11244() As String
            Get
                Return ResourceManager.GetString("T11244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11245() As String
            Get
                Return ResourceManager.GetString("T11245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11246() As String
            Get
                Return ResourceManager.GetString("T11246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11247() As String
            Get
                Return ResourceManager.GetString("T11247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11248() As String
            Get
                Return ResourceManager.GetString("T11248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11249() As String
            Get
                Return ResourceManager.GetString("T11249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1125() As String
            Get
                Return ResourceManager.GetString("T1125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11250() As String
            Get
                Return ResourceManager.GetString("T11250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11251() As String
            Get
                Return ResourceManager.GetString("T11251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11252() As String
            Get
                Return ResourceManager.GetString("T11252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11253() As String
            Get
                Return ResourceManager.GetString("T11253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11254() As String
            Get
                Return ResourceManager.GetString("T11254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11255() As String
            Get
                Return ResourceManager.GetString("T11255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11256() As String
            Get
                Return ResourceManager.GetString("T11256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11257() As String
            Get
                Return ResourceManager.GetString("T11257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11258() As String
            Get
                Return ResourceManager.GetString("T11258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11259() As String
            Get
                Return ResourceManager.GetString("T11259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1126() As String
            Get
                Return ResourceManager.GetString("T1126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11260() As String
            Get
                Return ResourceManager.GetString("T11260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11261() As String
            Get
                Return ResourceManager.GetString("T11261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11262() As String
            Get
                Return ResourceManager.GetString("T11262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11263() As String
            Get
                Return ResourceManager.GetString("T11263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11264() As String
            Get
                Return ResourceManager.GetString("T11264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11265() As String
            Get
                Return ResourceManager.GetString("T11265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11266() As String
            Get
                Return ResourceManager.GetString("T11266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11267() As String
            Get
                Return ResourceManager.GetString("T11267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11268() As String
            Get
                Return ResourceManager.GetString("T11268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11269() As String
            Get
                Return ResourceManager.GetString("T11269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1127() As String
            Get
                Return ResourceManager.GetString("T1127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11270() As String
            Get
                Return ResourceManager.GetString("T11270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11272() As String
            Get
                Return ResourceManager.GetString("T11272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11273() As String
            Get
                Return ResourceManager.GetString("T11273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11274() As String
            Get
                Return ResourceManager.GetString("T11274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11275() As String
            Get
                Return ResourceManager.GetString("T11275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11276() As String
            Get
                Return ResourceManager.GetString("T11276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11277() As String
            Get
                Return ResourceManager.GetString("T11277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11278() As String
            Get
                Return ResourceManager.GetString("T11278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11279() As String
            Get
                Return ResourceManager.GetString("T11279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1128() As String
            Get
                Return ResourceManager.GetString("T1128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11280() As String
            Get
                Return ResourceManager.GetString("T11280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11281() As String
            Get
                Return ResourceManager.GetString("T11281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11282() As String
            Get
                Return ResourceManager.GetString("T11282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11283() As String
            Get
                Return ResourceManager.GetString("T11283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11284() As String
            Get
                Return ResourceManager.GetString("T11284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11285() As String
            Get
                Return ResourceManager.GetString("T11285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11286() As String
            Get
                Return ResourceManager.GetString("T11286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11287() As String
            Get
                Return ResourceManager.GetString("T11287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11288() As String
            Get
                Return ResourceManager.GetString("T11288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11289() As String
            Get
                Return ResourceManager.GetString("T11289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1129() As String
            Get
                Return ResourceManager.GetString("T1129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11290() As String
            Get
                Return ResourceManager.GetString("T11290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11291() As String
            Get
                Return ResourceManager.GetString("T11291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11292() As String
            Get
                Return ResourceManager.GetString("T11292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11293() As String
            Get
                Return ResourceManager.GetString("T11293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11294() As String
            Get
                Return ResourceManager.GetString("T11294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11295() As String
            Get
                Return ResourceManager.GetString("T11295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11296() As String
            Get
                Return ResourceManager.GetString("T11296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11297() As String
            Get
                Return ResourceManager.GetString("T11297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11298() As String
            Get
                Return ResourceManager.GetString("T11298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11299() As String
            Get
                Return ResourceManager.GetString("T11299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T113() As String
            Get
                Return ResourceManager.GetString("T113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1130() As String
            Get
                Return ResourceManager.GetString("T1130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11300() As String
            Get
                Return ResourceManager.GetString("T11300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11301() As String
            Get
                Return ResourceManager.GetString("T11301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11302() As String
            Get
                Return ResourceManager.GetString("T11302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11303() As String
            Get
                Return ResourceManager.GetString("T11303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11304() As String
            Get
                Return ResourceManager.GetString("T11304", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
