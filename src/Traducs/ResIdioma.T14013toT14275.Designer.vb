Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T14013() As String
            Get
                Return ResourceManager.GetString("T14013", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14014() As String
            Get
                Return ResourceManager.GetString("T14014", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14015() As String
            Get
                Return ResourceManager.GetString("T14015", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14016() As String
            Get
                Return ResourceManager.GetString("T14016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14017() As String
            Get
                Return ResourceManager.GetString("T14017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14018() As String
            Get
                Return ResourceManager.GetString("T14018", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14019() As String
            Get
                Return ResourceManager.GetString("T14019", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1402() As String
            Get
                Return ResourceManager.GetString("T1402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14020() As String
            Get
                Return ResourceManager.GetString("T14020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14021() As String
            Get
                Return ResourceManager.GetString("T14021", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14022() As String
            Get
                Return ResourceManager.GetString("T14022", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14023() As String
            Get
                Return ResourceManager.GetString("T14023", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14024() As String
            Get
                Return ResourceManager.GetString("T14024", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14025() As String
            Get
                Return ResourceManager.GetString("T14025", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14026() As String
            Get
                Return ResourceManager.GetString("T14026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14027() As String
            Get
                Return ResourceManager.GetString("T14027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14028() As String
            Get
                Return ResourceManager.GetString("T14028", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14029() As String
            Get
                Return ResourceManager.GetString("T14029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1403() As String
            Get
                Return ResourceManager.GetString("T1403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14030() As String
            Get
                Return ResourceManager.GetString("T14030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14031() As String
            Get
                Return ResourceManager.GetString("T14031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14032() As String
            Get
                Return ResourceManager.GetString("T14032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14033() As String
            Get
                Return ResourceManager.GetString("T14033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14034() As String
            Get
                Return ResourceManager.GetString("T14034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14035() As String
            Get
                Return ResourceManager.GetString("T14035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14036() As String
            Get
                Return ResourceManager.GetString("T14036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14037() As String
            Get
                Return ResourceManager.GetString("T14037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14038() As String
            Get
                Return ResourceManager.GetString("T14038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14039() As String
            Get
                Return ResourceManager.GetString("T14039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1404() As String
            Get
                Return ResourceManager.GetString("T1404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14040() As String
            Get
                Return ResourceManager.GetString("T14040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14041() As String
            Get
                Return ResourceManager.GetString("T14041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14042() As String
            Get
                Return ResourceManager.GetString("T14042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14043() As String
            Get
                Return ResourceManager.GetString("T14043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14044() As String
            Get
                Return ResourceManager.GetString("T14044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14045() As String
            Get
                Return ResourceManager.GetString("T14045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14046() As String
            Get
                Return ResourceManager.GetString("T14046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14047() As String
            Get
                Return ResourceManager.GetString("T14047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14048() As String
            Get
                Return ResourceManager.GetString("T14048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14049() As String
            Get
                Return ResourceManager.GetString("T14049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1405() As String
            Get
                Return ResourceManager.GetString("T1405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14050() As String
            Get
                Return ResourceManager.GetString("T14050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14051() As String
            Get
                Return ResourceManager.GetString("T14051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14052() As String
            Get
                Return ResourceManager.GetString("T14052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14053() As String
            Get
                Return ResourceManager.GetString("T14053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14054() As String
            Get
                Return ResourceManager.GetString("T14054", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14055() As String
            Get
                Return ResourceManager.GetString("T14055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14056() As String
            Get
                Return ResourceManager.GetString("T14056", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14057() As String
            Get
                Return ResourceManager.GetString("T14057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14058() As String
            Get
                Return ResourceManager.GetString("T14058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14059() As String
            Get
                Return ResourceManager.GetString("T14059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1406() As String
            Get
                Return ResourceManager.GetString("T1406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14060() As String
            Get
                Return ResourceManager.GetString("T14060", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14061() As String
            Get
                Return ResourceManager.GetString("T14061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14062() As String
            Get
                Return ResourceManager.GetString("T14062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14063() As String
            Get
                Return ResourceManager.GetString("T14063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14064() As String
            Get
                Return ResourceManager.GetString("T14064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14065() As String
            Get
                Return ResourceManager.GetString("T14065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14066() As String
            Get
                Return ResourceManager.GetString("T14066", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14067() As String
            Get
                Return ResourceManager.GetString("T14067", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14068() As String
            Get
                Return ResourceManager.GetString("T14068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14069() As String
            Get
                Return ResourceManager.GetString("T14069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1407() As String
            Get
                Return ResourceManager.GetString("T1407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14070() As String
            Get
                Return ResourceManager.GetString("T14070", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14071() As String
            Get
                Return ResourceManager.GetString("T14071", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14072() As String
            Get
                Return ResourceManager.GetString("T14072", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14074() As String
            Get
                Return ResourceManager.GetString("T14074", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14075() As String
            Get
                Return ResourceManager.GetString("T14075", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14076() As String
            Get
                Return ResourceManager.GetString("T14076", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14077() As String
            Get
                Return ResourceManager.GetString("T14077", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14078() As String
            Get
                Return ResourceManager.GetString("T14078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14079() As String
            Get
                Return ResourceManager.GetString("T14079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1408() As String
            Get
                Return ResourceManager.GetString("T1408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14080() As String
            Get
                Return ResourceManager.GetString("T14080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14081() As String
            Get
                Return ResourceManager.GetString("T14081", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14082() As String
            Get
                Return ResourceManager.GetString("T14082", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14083() As String
            Get
                Return ResourceManager.GetString("T14083", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14084() As String
            Get
                Return ResourceManager.GetString("T14084", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14085() As String
            Get
                Return ResourceManager.GetString("T14085", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14086() As String
            Get
                Return ResourceManager.GetString("T14086", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14087() As String
            Get
                Return ResourceManager.GetString("T14087", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14088() As String
            Get
                Return ResourceManager.GetString("T14088", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14089() As String
            Get
                Return ResourceManager.GetString("T14089", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1409() As String
            Get
                Return ResourceManager.GetString("T1409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14090() As String
            Get
                Return ResourceManager.GetString("T14090", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14091() As String
            Get
                Return ResourceManager.GetString("T14091", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14092() As String
            Get
                Return ResourceManager.GetString("T14092", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14093() As String
            Get
                Return ResourceManager.GetString("T14093", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14094() As String
            Get
                Return ResourceManager.GetString("T14094", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14095() As String
            Get
                Return ResourceManager.GetString("T14095", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14096() As String
            Get
                Return ResourceManager.GetString("T14096", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14097() As String
            Get
                Return ResourceManager.GetString("T14097", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14098() As String
            Get
                Return ResourceManager.GetString("T14098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14099() As String
            Get
                Return ResourceManager.GetString("T14099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T141() As String
            Get
                Return ResourceManager.GetString("T141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1410() As String
            Get
                Return ResourceManager.GetString("T1410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14100() As String
            Get
                Return ResourceManager.GetString("T14100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14101() As String
            Get
                Return ResourceManager.GetString("T14101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14102() As String
            Get
                Return ResourceManager.GetString("T14102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14103() As String
            Get
                Return ResourceManager.GetString("T14103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14105() As String
            Get
                Return ResourceManager.GetString("T14105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14106() As String
            Get
                Return ResourceManager.GetString("T14106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14107() As String
            Get
                Return ResourceManager.GetString("T14107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14108() As String
            Get
                Return ResourceManager.GetString("T14108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14109() As String
            Get
                Return ResourceManager.GetString("T14109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1411() As String
            Get
                Return ResourceManager.GetString("T1411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14110() As String
            Get
                Return ResourceManager.GetString("T14110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14111() As String
            Get
                Return ResourceManager.GetString("T14111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14112() As String
            Get
                Return ResourceManager.GetString("T14112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14113() As String
            Get
                Return ResourceManager.GetString("T14113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14114() As String
            Get
                Return ResourceManager.GetString("T14114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14115() As String
            Get
                Return ResourceManager.GetString("T14115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14116() As String
            Get
                Return ResourceManager.GetString("T14116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14117() As String
            Get
                Return ResourceManager.GetString("T14117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14118() As String
            Get
                Return ResourceManager.GetString("T14118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14119() As String
            Get
                Return ResourceManager.GetString("T14119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1412() As String
            Get
                Return ResourceManager.GetString("T1412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14120() As String
            Get
                Return ResourceManager.GetString("T14120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14121() As String
            Get
                Return ResourceManager.GetString("T14121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14122() As String
            Get
                Return ResourceManager.GetString("T14122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14123() As String
            Get
                Return ResourceManager.GetString("T14123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14124() As String
            Get
                Return ResourceManager.GetString("T14124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14125() As String
            Get
                Return ResourceManager.GetString("T14125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14126() As String
            Get
                Return ResourceManager.GetString("T14126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14127() As String
            Get
                Return ResourceManager.GetString("T14127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14128() As String
            Get
                Return ResourceManager.GetString("T14128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14129() As String
            Get
                Return ResourceManager.GetString("T14129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1413() As String
            Get
                Return ResourceManager.GetString("T1413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14130() As String
            Get
                Return ResourceManager.GetString("T14130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14131() As String
            Get
                Return ResourceManager.GetString("T14131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14132() As String
            Get
                Return ResourceManager.GetString("T14132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14133() As String
            Get
                Return ResourceManager.GetString("T14133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14134() As String
            Get
                Return ResourceManager.GetString("T14134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14135() As String
            Get
                Return ResourceManager.GetString("T14135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14136() As String
            Get
                Return ResourceManager.GetString("T14136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14137() As String
            Get
                Return ResourceManager.GetString("T14137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14138() As String
            Get
                Return ResourceManager.GetString("T14138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1414() As String
            Get
                Return ResourceManager.GetString("T1414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14140() As String
            Get
                Return ResourceManager.GetString("T14140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14141() As String
            Get
                Return ResourceManager.GetString("T14141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14142() As String
            Get
                Return ResourceManager.GetString("T14142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14143() As String
            Get
                Return ResourceManager.GetString("T14143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14144() As String
            Get
                Return ResourceManager.GetString("T14144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14145() As String
            Get
                Return ResourceManager.GetString("T14145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14146() As String
            Get
                Return ResourceManager.GetString("T14146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14147() As String
            Get
                Return ResourceManager.GetString("T14147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14148() As String
            Get
                Return ResourceManager.GetString("T14148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14149() As String
            Get
                Return ResourceManager.GetString("T14149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1415() As String
            Get
                Return ResourceManager.GetString("T1415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14150() As String
            Get
                Return ResourceManager.GetString("T14150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14151() As String
            Get
                Return ResourceManager.GetString("T14151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14152() As String
            Get
                Return ResourceManager.GetString("T14152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14153() As String
            Get
                Return ResourceManager.GetString("T14153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14154() As String
            Get
                Return ResourceManager.GetString("T14154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14155() As String
            Get
                Return ResourceManager.GetString("T14155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14156() As String
            Get
                Return ResourceManager.GetString("T14156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14157() As String
            Get
                Return ResourceManager.GetString("T14157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14158() As String
            Get
                Return ResourceManager.GetString("T14158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14159() As String
            Get
                Return ResourceManager.GetString("T14159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1416() As String
            Get
                Return ResourceManager.GetString("T1416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14160() As String
            Get
                Return ResourceManager.GetString("T14160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14161() As String
            Get
                Return ResourceManager.GetString("T14161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14162() As String
            Get
                Return ResourceManager.GetString("T14162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14163() As String
            Get
                Return ResourceManager.GetString("T14163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14164() As String
            Get
                Return ResourceManager.GetString("T14164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14165() As String
            Get
                Return ResourceManager.GetString("T14165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14166() As String
            Get
                Return ResourceManager.GetString("T14166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14167() As String
            Get
                Return ResourceManager.GetString("T14167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14168() As String
            Get
                Return ResourceManager.GetString("T14168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14169() As String
            Get
                Return ResourceManager.GetString("T14169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1417() As String
            Get
                Return ResourceManager.GetString("T1417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14170() As String
            Get
                Return ResourceManager.GetString("T14170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14171() As String
            Get
                Return ResourceManager.GetString("T14171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14172() As String
            Get
                Return ResourceManager.GetString("T14172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14173() As String
            Get
                Return ResourceManager.GetString("T14173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14174() As String
            Get
                Return ResourceManager.GetString("T14174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14175() As String
            Get
                Return ResourceManager.GetString("T14175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14176() As String
            Get
                Return ResourceManager.GetString("T14176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14177() As String
            Get
                Return ResourceManager.GetString("T14177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14178() As String
            Get
                Return ResourceManager.GetString("T14178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14179() As String
            Get
                Return ResourceManager.GetString("T14179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1418() As String
            Get
                Return ResourceManager.GetString("T1418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14180() As String
            Get
                Return ResourceManager.GetString("T14180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14181() As String
            Get
                Return ResourceManager.GetString("T14181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14182() As String
            Get
                Return ResourceManager.GetString("T14182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14183() As String
            Get
                Return ResourceManager.GetString("T14183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14184() As String
            Get
                Return ResourceManager.GetString("T14184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14185() As String
            Get
                Return ResourceManager.GetString("T14185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14186() As String
            Get
                Return ResourceManager.GetString("T14186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14187() As String
            Get
                Return ResourceManager.GetString("T14187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14188() As String
            Get
                Return ResourceManager.GetString("T14188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14189() As String
            Get
                Return ResourceManager.GetString("T14189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1419() As String
            Get
                Return ResourceManager.GetString("T1419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14190() As String
            Get
                Return ResourceManager.GetString("T14190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14191() As String
            Get
                Return ResourceManager.GetString("T14191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14192() As String
            Get
                Return ResourceManager.GetString("T14192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14193() As String
            Get
                Return ResourceManager.GetString("T14193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14194() As String
            Get
                Return ResourceManager.GetString("T14194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14195() As String
            Get
                Return ResourceManager.GetString("T14195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14196() As String
            Get
                Return ResourceManager.GetString("T14196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14197() As String
            Get
                Return ResourceManager.GetString("T14197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14198() As String
            Get
                Return ResourceManager.GetString("T14198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14199() As String
            Get
                Return ResourceManager.GetString("T14199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T142() As String
            Get
                Return ResourceManager.GetString("T142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1420() As String
            Get
                Return ResourceManager.GetString("T1420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14200() As String
            Get
                Return ResourceManager.GetString("T14200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14201() As String
            Get
                Return ResourceManager.GetString("T14201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14202() As String
            Get
                Return ResourceManager.GetString("T14202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14203() As String
            Get
                Return ResourceManager.GetString("T14203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14204() As String
            Get
                Return ResourceManager.GetString("T14204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14205() As String
            Get
                Return ResourceManager.GetString("T14205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14206() As String
            Get
                Return ResourceManager.GetString("T14206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14208() As String
            Get
                Return ResourceManager.GetString("T14208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14209() As String
            Get
                Return ResourceManager.GetString("T14209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1421() As String
            Get
                Return ResourceManager.GetString("T1421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14210() As String
            Get
                Return ResourceManager.GetString("T14210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14211() As String
            Get
                Return ResourceManager.GetString("T14211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14212() As String
            Get
                Return ResourceManager.GetString("T14212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14213() As String
            Get
                Return ResourceManager.GetString("T14213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14214() As String
            Get
                Return ResourceManager.GetString("T14214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14215() As String
            Get
                Return ResourceManager.GetString("T14215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14216() As String
            Get
                Return ResourceManager.GetString("T14216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14217() As String
            Get
                Return ResourceManager.GetString("T14217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14218() As String
            Get
                Return ResourceManager.GetString("T14218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14219() As String
            Get
                Return ResourceManager.GetString("T14219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1422() As String
            Get
                Return ResourceManager.GetString("T1422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14220() As String
            Get
                Return ResourceManager.GetString("T14220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14221() As String
            Get
                Return ResourceManager.GetString("T14221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14222() As String
            Get
                Return ResourceManager.GetString("T14222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14223() As String
            Get
                Return ResourceManager.GetString("T14223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14224() As String
            Get
                Return ResourceManager.GetString("T14224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14225() As String
            Get
                Return ResourceManager.GetString("T14225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14226() As String
            Get
                Return ResourceManager.GetString("T14226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14227() As String
            Get
                Return ResourceManager.GetString("T14227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14228() As String
            Get
                Return ResourceManager.GetString("T14228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14229() As String
            Get
                Return ResourceManager.GetString("T14229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1423() As String
            Get
                Return ResourceManager.GetString("T1423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14230() As String
            Get
                Return ResourceManager.GetString("T14230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14231() As String
            Get
                Return ResourceManager.GetString("T14231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14232() As String
            Get
                Return ResourceManager.GetString("T14232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14233() As String
            Get
                Return ResourceManager.GetString("T14233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14234() As String
            Get
                Return ResourceManager.GetString("T14234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14235() As String
            Get
                Return ResourceManager.GetString("T14235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14236() As String
            Get
                Return ResourceManager.GetString("T14236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14237() As String
            Get
                Return ResourceManager.GetString("T14237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14238() As String
            Get
                Return ResourceManager.GetString("T14238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14239() As String
            Get
                Return ResourceManager.GetString("T14239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1424() As String
            Get
                Return ResourceManager.GetString("T1424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14240() As String
            Get
                Return ResourceManager.GetString("T14240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14241() As String
            Get
                Return ResourceManager.GetString("T14241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14242() As String
            Get
                Return ResourceManager.GetString("T14242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14243() As String
            Get
                Return ResourceManager.GetString("T14243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14244() As String
            Get
                Return ResourceManager.GetString("T14244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14245() As String
            Get
                Return ResourceManager.GetString("T14245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14246() As String
            Get
                Return ResourceManager.GetString("T14246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14247() As String
            Get
                Return ResourceManager.GetString("T14247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14248() As String
            Get
                Return ResourceManager.GetString("T14248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14249() As String
            Get
                Return ResourceManager.GetString("T14249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1425() As String
            Get
                Return ResourceManager.GetString("T1425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14250() As String
            Get
                Return ResourceManager.GetString("T14250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14251() As String
            Get
                Return ResourceManager.GetString("T14251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14252() As String
            Get
                Return ResourceManager.GetString("T14252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14253() As String
            Get
                Return ResourceManager.GetString("T14253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14254() As String
            Get
                Return ResourceManager.GetString("T14254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14255() As String
            Get
                Return ResourceManager.GetString("T14255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14256() As String
            Get
                Return ResourceManager.GetString("T14256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14257() As String
            Get
                Return ResourceManager.GetString("T14257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14259() As String
            Get
                Return ResourceManager.GetString("T14259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1426() As String
            Get
                Return ResourceManager.GetString("T1426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14260() As String
            Get
                Return ResourceManager.GetString("T14260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14261() As String
            Get
                Return ResourceManager.GetString("T14261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14262() As String
            Get
                Return ResourceManager.GetString("T14262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14263() As String
            Get
                Return ResourceManager.GetString("T14263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14264() As String
            Get
                Return ResourceManager.GetString("T14264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14265() As String
            Get
                Return ResourceManager.GetString("T14265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14266() As String
            Get
                Return ResourceManager.GetString("T14266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14267() As String
            Get
                Return ResourceManager.GetString("T14267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14268() As String
            Get
                Return ResourceManager.GetString("T14268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14269() As String
            Get
                Return ResourceManager.GetString("T14269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1427() As String
            Get
                Return ResourceManager.GetString("T1427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14270() As String
            Get
                Return ResourceManager.GetString("T14270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14271() As String
            Get
                Return ResourceManager.GetString("T14271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14272() As String
            Get
                Return ResourceManager.GetString("T14272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14273() As String
            Get
                Return ResourceManager.GetString("T14273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14274() As String
            Get
                Return ResourceManager.GetString("T14274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14275() As String
            Get
                Return ResourceManager.GetString("T14275", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
