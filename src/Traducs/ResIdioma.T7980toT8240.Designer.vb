Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T7980() As String
            Get
                Return ResourceManager.GetString("T7980", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7981() As String
            Get
                Return ResourceManager.GetString("T7981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7982() As String
            Get
                Return ResourceManager.GetString("T7982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7983() As String
            Get
                Return ResourceManager.GetString("T7983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7984() As String
            Get
                Return ResourceManager.GetString("T7984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7985() As String
            Get
                Return ResourceManager.GetString("T7985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7986() As String
            Get
                Return ResourceManager.GetString("T7986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7987() As String
            Get
                Return ResourceManager.GetString("T7987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7988() As String
            Get
                Return ResourceManager.GetString("T7988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7989() As String
            Get
                Return ResourceManager.GetString("T7989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T799() As String
            Get
                Return ResourceManager.GetString("T799", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7990() As String
            Get
                Return ResourceManager.GetString("T7990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7991() As String
            Get
                Return ResourceManager.GetString("T7991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7992() As String
            Get
                Return ResourceManager.GetString("T7992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7993() As String
            Get
                Return ResourceManager.GetString("T7993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7994() As String
            Get
                Return ResourceManager.GetString("T7994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7995() As String
            Get
                Return ResourceManager.GetString("T7995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7996() As String
            Get
                Return ResourceManager.GetString("T7996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7997() As String
            Get
                Return ResourceManager.GetString("T7997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7998() As String
            Get
                Return ResourceManager.GetString("T7998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8() As String
            Get
                Return ResourceManager.GetString("T8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T80() As String
            Get
                Return ResourceManager.GetString("T80", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T800() As String
            Get
                Return ResourceManager.GetString("T800", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8000() As String
            Get
                Return ResourceManager.GetString("T8000", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8001() As String
            Get
                Return ResourceManager.GetString("T8001", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8002() As String
            Get
                Return ResourceManager.GetString("T8002", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8003() As String
            Get
                Return ResourceManager.GetString("T8003", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8004() As String
            Get
                Return ResourceManager.GetString("T8004", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8005() As String
            Get
                Return ResourceManager.GetString("T8005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8006() As String
            Get
                Return ResourceManager.GetString("T8006", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8007() As String
            Get
                Return ResourceManager.GetString("T8007", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8008() As String
            Get
                Return ResourceManager.GetString("T8008", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8009() As String
            Get
                Return ResourceManager.GetString("T8009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T801() As String
            Get
                Return ResourceManager.GetString("T801", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8010() As String
            Get
                Return ResourceManager.GetString("T8010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8011() As String
            Get
                Return ResourceManager.GetString("T8011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8013() As String
            Get
                Return ResourceManager.GetString("T8013", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8014() As String
            Get
                Return ResourceManager.GetString("T8014", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8015() As String
            Get
                Return ResourceManager.GetString("T8015", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8016() As String
            Get
                Return ResourceManager.GetString("T8016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8017() As String
            Get
                Return ResourceManager.GetString("T8017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8018() As String
            Get
                Return ResourceManager.GetString("T8018", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8019() As String
            Get
                Return ResourceManager.GetString("T8019", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T802() As String
            Get
                Return ResourceManager.GetString("T802", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8020() As String
            Get
                Return ResourceManager.GetString("T8020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8021() As String
            Get
                Return ResourceManager.GetString("T8021", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8023() As String
            Get
                Return ResourceManager.GetString("T8023", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8024() As String
            Get
                Return ResourceManager.GetString("T8024", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8025() As String
            Get
                Return ResourceManager.GetString("T8025", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8026() As String
            Get
                Return ResourceManager.GetString("T8026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8027() As String
            Get
                Return ResourceManager.GetString("T8027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8028() As String
            Get
                Return ResourceManager.GetString("T8028", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8029() As String
            Get
                Return ResourceManager.GetString("T8029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T803() As String
            Get
                Return ResourceManager.GetString("T803", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8030() As String
            Get
                Return ResourceManager.GetString("T8030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8031() As String
            Get
                Return ResourceManager.GetString("T8031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8032() As String
            Get
                Return ResourceManager.GetString("T8032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8033() As String
            Get
                Return ResourceManager.GetString("T8033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8034() As String
            Get
                Return ResourceManager.GetString("T8034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8035() As String
            Get
                Return ResourceManager.GetString("T8035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8036() As String
            Get
                Return ResourceManager.GetString("T8036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8037() As String
            Get
                Return ResourceManager.GetString("T8037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8038() As String
            Get
                Return ResourceManager.GetString("T8038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8039() As String
            Get
                Return ResourceManager.GetString("T8039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T804() As String
            Get
                Return ResourceManager.GetString("T804", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8040() As String
            Get
                Return ResourceManager.GetString("T8040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8041() As String
            Get
                Return ResourceManager.GetString("T8041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8042() As String
            Get
                Return ResourceManager.GetString("T8042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8043() As String
            Get
                Return ResourceManager.GetString("T8043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8044() As String
            Get
                Return ResourceManager.GetString("T8044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8045() As String
            Get
                Return ResourceManager.GetString("T8045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8046() As String
            Get
                Return ResourceManager.GetString("T8046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8047() As String
            Get
                Return ResourceManager.GetString("T8047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8048() As String
            Get
                Return ResourceManager.GetString("T8048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8049() As String
            Get
                Return ResourceManager.GetString("T8049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T805() As String
            Get
                Return ResourceManager.GetString("T805", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8050() As String
            Get
                Return ResourceManager.GetString("T8050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8051() As String
            Get
                Return ResourceManager.GetString("T8051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8052() As String
            Get
                Return ResourceManager.GetString("T8052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8053() As String
            Get
                Return ResourceManager.GetString("T8053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8054() As String
            Get
                Return ResourceManager.GetString("T8054", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8055() As String
            Get
                Return ResourceManager.GetString("T8055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8056() As String
            Get
                Return ResourceManager.GetString("T8056", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8057() As String
            Get
                Return ResourceManager.GetString("T8057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8058() As String
            Get
                Return ResourceManager.GetString("T8058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8059() As String
            Get
                Return ResourceManager.GetString("T8059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T806() As String
            Get
                Return ResourceManager.GetString("T806", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8060() As String
            Get
                Return ResourceManager.GetString("T8060", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8061() As String
            Get
                Return ResourceManager.GetString("T8061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8062() As String
            Get
                Return ResourceManager.GetString("T8062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8063() As String
            Get
                Return ResourceManager.GetString("T8063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8064() As String
            Get
                Return ResourceManager.GetString("T8064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8065() As String
            Get
                Return ResourceManager.GetString("T8065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8066() As String
            Get
                Return ResourceManager.GetString("T8066", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8067() As String
            Get
                Return ResourceManager.GetString("T8067", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8068() As String
            Get
                Return ResourceManager.GetString("T8068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8069() As String
            Get
                Return ResourceManager.GetString("T8069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T807() As String
            Get
                Return ResourceManager.GetString("T807", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8070() As String
            Get
                Return ResourceManager.GetString("T8070", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8071() As String
            Get
                Return ResourceManager.GetString("T8071", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8072() As String
            Get
                Return ResourceManager.GetString("T8072", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8073() As String
            Get
                Return ResourceManager.GetString("T8073", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8074() As String
            Get
                Return ResourceManager.GetString("T8074", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8075() As String
            Get
                Return ResourceManager.GetString("T8075", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8076() As String
            Get
                Return ResourceManager.GetString("T8076", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8077() As String
            Get
                Return ResourceManager.GetString("T8077", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8078() As String
            Get
                Return ResourceManager.GetString("T8078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8079() As String
            Get
                Return ResourceManager.GetString("T8079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T808() As String
            Get
                Return ResourceManager.GetString("T808", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8080() As String
            Get
                Return ResourceManager.GetString("T8080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8081() As String
            Get
                Return ResourceManager.GetString("T8081", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8082() As String
            Get
                Return ResourceManager.GetString("T8082", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8083() As String
            Get
                Return ResourceManager.GetString("T8083", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8084() As String
            Get
                Return ResourceManager.GetString("T8084", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8085() As String
            Get
                Return ResourceManager.GetString("T8085", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8086() As String
            Get
                Return ResourceManager.GetString("T8086", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8087() As String
            Get
                Return ResourceManager.GetString("T8087", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8088() As String
            Get
                Return ResourceManager.GetString("T8088", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8089() As String
            Get
                Return ResourceManager.GetString("T8089", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T809() As String
            Get
                Return ResourceManager.GetString("T809", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8090() As String
            Get
                Return ResourceManager.GetString("T8090", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8091() As String
            Get
                Return ResourceManager.GetString("T8091", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8092() As String
            Get
                Return ResourceManager.GetString("T8092", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8093() As String
            Get
                Return ResourceManager.GetString("T8093", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8094() As String
            Get
                Return ResourceManager.GetString("T8094", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8095() As String
            Get
                Return ResourceManager.GetString("T8095", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8096() As String
            Get
                Return ResourceManager.GetString("T8096", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8097() As String
            Get
                Return ResourceManager.GetString("T8097", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8098() As String
            Get
                Return ResourceManager.GetString("T8098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8099() As String
            Get
                Return ResourceManager.GetString("T8099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T81() As String
            Get
                Return ResourceManager.GetString("T81", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T810() As String
            Get
                Return ResourceManager.GetString("T810", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8100() As String
            Get
                Return ResourceManager.GetString("T8100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8101() As String
            Get
                Return ResourceManager.GetString("T8101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8102() As String
            Get
                Return ResourceManager.GetString("T8102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8103() As String
            Get
                Return ResourceManager.GetString("T8103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8104() As String
            Get
                Return ResourceManager.GetString("T8104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8105() As String
            Get
                Return ResourceManager.GetString("T8105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8106() As String
            Get
                Return ResourceManager.GetString("T8106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8107() As String
            Get
                Return ResourceManager.GetString("T8107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8108() As String
            Get
                Return ResourceManager.GetString("T8108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8109() As String
            Get
                Return ResourceManager.GetString("T8109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T811() As String
            Get
                Return ResourceManager.GetString("T811", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8110() As String
            Get
                Return ResourceManager.GetString("T8110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8111() As String
            Get
                Return ResourceManager.GetString("T8111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8112() As String
            Get
                Return ResourceManager.GetString("T8112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8113() As String
            Get
                Return ResourceManager.GetString("T8113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8114() As String
            Get
                Return ResourceManager.GetString("T8114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8115() As String
            Get
                Return ResourceManager.GetString("T8115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8116() As String
            Get
                Return ResourceManager.GetString("T8116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8117() As String
            Get
                Return ResourceManager.GetString("T8117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8118() As String
            Get
                Return ResourceManager.GetString("T8118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8119() As String
            Get
                Return ResourceManager.GetString("T8119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T812() As String
            Get
                Return ResourceManager.GetString("T812", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8120() As String
            Get
                Return ResourceManager.GetString("T8120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8121() As String
            Get
                Return ResourceManager.GetString("T8121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8122() As String
            Get
                Return ResourceManager.GetString("T8122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8123() As String
            Get
                Return ResourceManager.GetString("T8123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8124() As String
            Get
                Return ResourceManager.GetString("T8124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8125() As String
            Get
                Return ResourceManager.GetString("T8125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8126() As String
            Get
                Return ResourceManager.GetString("T8126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8127() As String
            Get
                Return ResourceManager.GetString("T8127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8128() As String
            Get
                Return ResourceManager.GetString("T8128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8129() As String
            Get
                Return ResourceManager.GetString("T8129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T813() As String
            Get
                Return ResourceManager.GetString("T813", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8130() As String
            Get
                Return ResourceManager.GetString("T8130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8131() As String
            Get
                Return ResourceManager.GetString("T8131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8132() As String
            Get
                Return ResourceManager.GetString("T8132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8133() As String
            Get
                Return ResourceManager.GetString("T8133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8134() As String
            Get
                Return ResourceManager.GetString("T8134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8135() As String
            Get
                Return ResourceManager.GetString("T8135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8136() As String
            Get
                Return ResourceManager.GetString("T8136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8137() As String
            Get
                Return ResourceManager.GetString("T8137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8138() As String
            Get
                Return ResourceManager.GetString("T8138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8139() As String
            Get
                Return ResourceManager.GetString("T8139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T814() As String
            Get
                Return ResourceManager.GetString("T814", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8140() As String
            Get
                Return ResourceManager.GetString("T8140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8141() As String
            Get
                Return ResourceManager.GetString("T8141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8142() As String
            Get
                Return ResourceManager.GetString("T8142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8143() As String
            Get
                Return ResourceManager.GetString("T8143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8144() As String
            Get
                Return ResourceManager.GetString("T8144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8145() As String
            Get
                Return ResourceManager.GetString("T8145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8146() As String
            Get
                Return ResourceManager.GetString("T8146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8147() As String
            Get
                Return ResourceManager.GetString("T8147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8148() As String
            Get
                Return ResourceManager.GetString("T8148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8149() As String
            Get
                Return ResourceManager.GetString("T8149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T815() As String
            Get
                Return ResourceManager.GetString("T815", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8150() As String
            Get
                Return ResourceManager.GetString("T8150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8151() As String
            Get
                Return ResourceManager.GetString("T8151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8152() As String
            Get
                Return ResourceManager.GetString("T8152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8153() As String
            Get
                Return ResourceManager.GetString("T8153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8154() As String
            Get
                Return ResourceManager.GetString("T8154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8155() As String
            Get
                Return ResourceManager.GetString("T8155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8156() As String
            Get
                Return ResourceManager.GetString("T8156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8157() As String
            Get
                Return ResourceManager.GetString("T8157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8158() As String
            Get
                Return ResourceManager.GetString("T8158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8159() As String
            Get
                Return ResourceManager.GetString("T8159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T816() As String
            Get
                Return ResourceManager.GetString("T816", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8160() As String
            Get
                Return ResourceManager.GetString("T8160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8161() As String
            Get
                Return ResourceManager.GetString("T8161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8162() As String
            Get
                Return ResourceManager.GetString("T8162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8163() As String
            Get
                Return ResourceManager.GetString("T8163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8164() As String
            Get
                Return ResourceManager.GetString("T8164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8165() As String
            Get
                Return ResourceManager.GetString("T8165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8166() As String
            Get
                Return ResourceManager.GetString("T8166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8167() As String
            Get
                Return ResourceManager.GetString("T8167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8168() As String
            Get
                Return ResourceManager.GetString("T8168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8169() As String
            Get
                Return ResourceManager.GetString("T8169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T817() As String
            Get
                Return ResourceManager.GetString("T817", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8170() As String
            Get
                Return ResourceManager.GetString("T8170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8171() As String
            Get
                Return ResourceManager.GetString("T8171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8172() As String
            Get
                Return ResourceManager.GetString("T8172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8173() As String
            Get
                Return ResourceManager.GetString("T8173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8174() As String
            Get
                Return ResourceManager.GetString("T8174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8175() As String
            Get
                Return ResourceManager.GetString("T8175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8176() As String
            Get
                Return ResourceManager.GetString("T8176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8177() As String
            Get
                Return ResourceManager.GetString("T8177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8178() As String
            Get
                Return ResourceManager.GetString("T8178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8179() As String
            Get
                Return ResourceManager.GetString("T8179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T818() As String
            Get
                Return ResourceManager.GetString("T818", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8180() As String
            Get
                Return ResourceManager.GetString("T8180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8181() As String
            Get
                Return ResourceManager.GetString("T8181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8182() As String
            Get
                Return ResourceManager.GetString("T8182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8183() As String
            Get
                Return ResourceManager.GetString("T8183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8184() As String
            Get
                Return ResourceManager.GetString("T8184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8185() As String
            Get
                Return ResourceManager.GetString("T8185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8186() As String
            Get
                Return ResourceManager.GetString("T8186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8187() As String
            Get
                Return ResourceManager.GetString("T8187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8188() As String
            Get
                Return ResourceManager.GetString("T8188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8189() As String
            Get
                Return ResourceManager.GetString("T8189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T819() As String
            Get
                Return ResourceManager.GetString("T819", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8190() As String
            Get
                Return ResourceManager.GetString("T8190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8191() As String
            Get
                Return ResourceManager.GetString("T8191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8192() As String
            Get
                Return ResourceManager.GetString("T8192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8193() As String
            Get
                Return ResourceManager.GetString("T8193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8194() As String
            Get
                Return ResourceManager.GetString("T8194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8195() As String
            Get
                Return ResourceManager.GetString("T8195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8196() As String
            Get
                Return ResourceManager.GetString("T8196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8197() As String
            Get
                Return ResourceManager.GetString("T8197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8198() As String
            Get
                Return ResourceManager.GetString("T8198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8199() As String
            Get
                Return ResourceManager.GetString("T8199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T82() As String
            Get
                Return ResourceManager.GetString("T82", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T820() As String
            Get
                Return ResourceManager.GetString("T820", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8200() As String
            Get
                Return ResourceManager.GetString("T8200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8201() As String
            Get
                Return ResourceManager.GetString("T8201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8202() As String
            Get
                Return ResourceManager.GetString("T8202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8203() As String
            Get
                Return ResourceManager.GetString("T8203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8204() As String
            Get
                Return ResourceManager.GetString("T8204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8205() As String
            Get
                Return ResourceManager.GetString("T8205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8206() As String
            Get
                Return ResourceManager.GetString("T8206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8207() As String
            Get
                Return ResourceManager.GetString("T8207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8208() As String
            Get
                Return ResourceManager.GetString("T8208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8209() As String
            Get
                Return ResourceManager.GetString("T8209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T821() As String
            Get
                Return ResourceManager.GetString("T821", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8211() As String
            Get
                Return ResourceManager.GetString("T8211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8212() As String
            Get
                Return ResourceManager.GetString("T8212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8213() As String
            Get
                Return ResourceManager.GetString("T8213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8214() As String
            Get
                Return ResourceManager.GetString("T8214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8215() As String
            Get
                Return ResourceManager.GetString("T8215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8216() As String
            Get
                Return ResourceManager.GetString("T8216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8217() As String
            Get
                Return ResourceManager.GetString("T8217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8218() As String
            Get
                Return ResourceManager.GetString("T8218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8219() As String
            Get
                Return ResourceManager.GetString("T8219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T822() As String
            Get
                Return ResourceManager.GetString("T822", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8220() As String
            Get
                Return ResourceManager.GetString("T8220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8221() As String
            Get
                Return ResourceManager.GetString("T8221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8222() As String
            Get
                Return ResourceManager.GetString("T8222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8223() As String
            Get
                Return ResourceManager.GetString("T8223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8224() As String
            Get
                Return ResourceManager.GetString("T8224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8225() As String
            Get
                Return ResourceManager.GetString("T8225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8226() As String
            Get
                Return ResourceManager.GetString("T8226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8227() As String
            Get
                Return ResourceManager.GetString("T8227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8228() As String
            Get
                Return ResourceManager.GetString("T8228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8229() As String
            Get
                Return ResourceManager.GetString("T8229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T823() As String
            Get
                Return ResourceManager.GetString("T823", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8230() As String
            Get
                Return ResourceManager.GetString("T8230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8231() As String
            Get
                Return ResourceManager.GetString("T8231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8232() As String
            Get
                Return ResourceManager.GetString("T8232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8233() As String
            Get
                Return ResourceManager.GetString("T8233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8234() As String
            Get
                Return ResourceManager.GetString("T8234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8235() As String
            Get
                Return ResourceManager.GetString("T8235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8236() As String
            Get
                Return ResourceManager.GetString("T8236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8237() As String
            Get
                Return ResourceManager.GetString("T8237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8238() As String
            Get
                Return ResourceManager.GetString("T8238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8239() As String
            Get
                Return ResourceManager.GetString("T8239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T824() As String
            Get
                Return ResourceManager.GetString("T824", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8240() As String
            Get
                Return ResourceManager.GetString("T8240", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
