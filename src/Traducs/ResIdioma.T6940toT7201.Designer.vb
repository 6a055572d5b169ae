Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T6940() As String
            Get
                Return ResourceManager.GetString("T6940", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6941() As String
            Get
                Return ResourceManager.GetString("T6941", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6942() As String
            Get
                Return ResourceManager.GetString("T6942", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6943() As String
            Get
                Return ResourceManager.GetString("T6943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6944() As String
            Get
                Return ResourceManager.GetString("T6944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6945() As String
            Get
                Return ResourceManager.GetString("T6945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6946() As String
            Get
                Return ResourceManager.GetString("T6946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6947() As String
            Get
                Return ResourceManager.GetString("T6947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6948() As String
            Get
                Return ResourceManager.GetString("T6948", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6949() As String
            Get
                Return ResourceManager.GetString("T6949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T695() As String
            Get
                Return ResourceManager.GetString("T695", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6950() As String
            Get
                Return ResourceManager.GetString("T6950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6951() As String
            Get
                Return ResourceManager.GetString("T6951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6952() As String
            Get
                Return ResourceManager.GetString("T6952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6953() As String
            Get
                Return ResourceManager.GetString("T6953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6954() As String
            Get
                Return ResourceManager.GetString("T6954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6955() As String
            Get
                Return ResourceManager.GetString("T6955", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6956() As String
            Get
                Return ResourceManager.GetString("T6956", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6957() As String
            Get
                Return ResourceManager.GetString("T6957", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6958() As String
            Get
                Return ResourceManager.GetString("T6958", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6959() As String
            Get
                Return ResourceManager.GetString("T6959", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T696() As String
            Get
                Return ResourceManager.GetString("T696", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6960() As String
            Get
                Return ResourceManager.GetString("T6960", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6961() As String
            Get
                Return ResourceManager.GetString("T6961", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6962() As String
            Get
                Return ResourceManager.GetString("T6962", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6963() As String
            Get
                Return ResourceManager.GetString("T6963", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6964() As String
            Get
                Return ResourceManager.GetString("T6964", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6965() As String
            Get
                Return ResourceManager.GetString("T6965", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6966() As String
            Get
                Return ResourceManager.GetString("T6966", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6967() As String
            Get
                Return ResourceManager.GetString("T6967", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6968() As String
            Get
                Return ResourceManager.GetString("T6968", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6969() As String
            Get
                Return ResourceManager.GetString("T6969", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T697() As String
            Get
                Return ResourceManager.GetString("T697", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6970() As String
            Get
                Return ResourceManager.GetString("T6970", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6971() As String
            Get
                Return ResourceManager.GetString("T6971", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6972() As String
            Get
                Return ResourceManager.GetString("T6972", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6973() As String
            Get
                Return ResourceManager.GetString("T6973", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6974() As String
            Get
                Return ResourceManager.GetString("T6974", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6975() As String
            Get
                Return ResourceManager.GetString("T6975", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6976() As String
            Get
                Return ResourceManager.GetString("T6976", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6977() As String
            Get
                Return ResourceManager.GetString("T6977", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6978() As String
            Get
                Return ResourceManager.GetString("T6978", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6979() As String
            Get
                Return ResourceManager.GetString("T6979", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T698() As String
            Get
                Return ResourceManager.GetString("T698", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6981() As String
            Get
                Return ResourceManager.GetString("T6981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6982() As String
            Get
                Return ResourceManager.GetString("T6982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6983() As String
            Get
                Return ResourceManager.GetString("T6983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6984() As String
            Get
                Return ResourceManager.GetString("T6984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6985() As String
            Get
                Return ResourceManager.GetString("T6985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6986() As String
            Get
                Return ResourceManager.GetString("T6986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6987() As String
            Get
                Return ResourceManager.GetString("T6987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6988() As String
            Get
                Return ResourceManager.GetString("T6988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6989() As String
            Get
                Return ResourceManager.GetString("T6989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T699() As String
            Get
                Return ResourceManager.GetString("T699", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6990() As String
            Get
                Return ResourceManager.GetString("T6990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6991() As String
            Get
                Return ResourceManager.GetString("T6991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6992() As String
            Get
                Return ResourceManager.GetString("T6992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6993() As String
            Get
                Return ResourceManager.GetString("T6993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6994() As String
            Get
                Return ResourceManager.GetString("T6994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6995() As String
            Get
                Return ResourceManager.GetString("T6995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6996() As String
            Get
                Return ResourceManager.GetString("T6996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6997() As String
            Get
                Return ResourceManager.GetString("T6997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6998() As String
            Get
                Return ResourceManager.GetString("T6998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6999() As String
            Get
                Return ResourceManager.GetString("T6999", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7() As String
            Get
                Return ResourceManager.GetString("T7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T70() As String
            Get
                Return ResourceManager.GetString("T70", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T700() As String
            Get
                Return ResourceManager.GetString("T700", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7000() As String
            Get
                Return ResourceManager.GetString("T7000", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7001() As String
            Get
                Return ResourceManager.GetString("T7001", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7002() As String
            Get
                Return ResourceManager.GetString("T7002", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7003() As String
            Get
                Return ResourceManager.GetString("T7003", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7004() As String
            Get
                Return ResourceManager.GetString("T7004", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7005() As String
            Get
                Return ResourceManager.GetString("T7005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7006() As String
            Get
                Return ResourceManager.GetString("T7006", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7007() As String
            Get
                Return ResourceManager.GetString("T7007", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7008() As String
            Get
                Return ResourceManager.GetString("T7008", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7009() As String
            Get
                Return ResourceManager.GetString("T7009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T701() As String
            Get
                Return ResourceManager.GetString("T701", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7010() As String
            Get
                Return ResourceManager.GetString("T7010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7011() As String
            Get
                Return ResourceManager.GetString("T7011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7012() As String
            Get
                Return ResourceManager.GetString("T7012", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7013() As String
            Get
                Return ResourceManager.GetString("T7013", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7014() As String
            Get
                Return ResourceManager.GetString("T7014", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7015() As String
            Get
                Return ResourceManager.GetString("T7015", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7016() As String
            Get
                Return ResourceManager.GetString("T7016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7017() As String
            Get
                Return ResourceManager.GetString("T7017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7018() As String
            Get
                Return ResourceManager.GetString("T7018", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7019() As String
            Get
                Return ResourceManager.GetString("T7019", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T702() As String
            Get
                Return ResourceManager.GetString("T702", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7020() As String
            Get
                Return ResourceManager.GetString("T7020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7021() As String
            Get
                Return ResourceManager.GetString("T7021", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7022() As String
            Get
                Return ResourceManager.GetString("T7022", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7023() As String
            Get
                Return ResourceManager.GetString("T7023", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7024() As String
            Get
                Return ResourceManager.GetString("T7024", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7025() As String
            Get
                Return ResourceManager.GetString("T7025", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7026() As String
            Get
                Return ResourceManager.GetString("T7026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7027() As String
            Get
                Return ResourceManager.GetString("T7027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7028() As String
            Get
                Return ResourceManager.GetString("T7028", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7029() As String
            Get
                Return ResourceManager.GetString("T7029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T703() As String
            Get
                Return ResourceManager.GetString("T703", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7030() As String
            Get
                Return ResourceManager.GetString("T7030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7031() As String
            Get
                Return ResourceManager.GetString("T7031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7032() As String
            Get
                Return ResourceManager.GetString("T7032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7033() As String
            Get
                Return ResourceManager.GetString("T7033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7034() As String
            Get
                Return ResourceManager.GetString("T7034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7035() As String
            Get
                Return ResourceManager.GetString("T7035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7036() As String
            Get
                Return ResourceManager.GetString("T7036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7037() As String
            Get
                Return ResourceManager.GetString("T7037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7038() As String
            Get
                Return ResourceManager.GetString("T7038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7039() As String
            Get
                Return ResourceManager.GetString("T7039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T704() As String
            Get
                Return ResourceManager.GetString("T704", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7040() As String
            Get
                Return ResourceManager.GetString("T7040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7041() As String
            Get
                Return ResourceManager.GetString("T7041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7042() As String
            Get
                Return ResourceManager.GetString("T7042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7043() As String
            Get
                Return ResourceManager.GetString("T7043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7044() As String
            Get
                Return ResourceManager.GetString("T7044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7045() As String
            Get
                Return ResourceManager.GetString("T7045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7046() As String
            Get
                Return ResourceManager.GetString("T7046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7047() As String
            Get
                Return ResourceManager.GetString("T7047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7048() As String
            Get
                Return ResourceManager.GetString("T7048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7049() As String
            Get
                Return ResourceManager.GetString("T7049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T705() As String
            Get
                Return ResourceManager.GetString("T705", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7050() As String
            Get
                Return ResourceManager.GetString("T7050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7051() As String
            Get
                Return ResourceManager.GetString("T7051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7053() As String
            Get
                Return ResourceManager.GetString("T7053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7054() As String
            Get
                Return ResourceManager.GetString("T7054", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7055() As String
            Get
                Return ResourceManager.GetString("T7055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7056() As String
            Get
                Return ResourceManager.GetString("T7056", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7057() As String
            Get
                Return ResourceManager.GetString("T7057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7058() As String
            Get
                Return ResourceManager.GetString("T7058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7059() As String
            Get
                Return ResourceManager.GetString("T7059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T706() As String
            Get
                Return ResourceManager.GetString("T706", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7060() As String
            Get
                Return ResourceManager.GetString("T7060", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7061() As String
            Get
                Return ResourceManager.GetString("T7061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7062() As String
            Get
                Return ResourceManager.GetString("T7062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7063() As String
            Get
                Return ResourceManager.GetString("T7063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7064() As String
            Get
                Return ResourceManager.GetString("T7064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7065() As String
            Get
                Return ResourceManager.GetString("T7065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7067() As String
            Get
                Return ResourceManager.GetString("T7067", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7068() As String
            Get
                Return ResourceManager.GetString("T7068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7069() As String
            Get
                Return ResourceManager.GetString("T7069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T707() As String
            Get
                Return ResourceManager.GetString("T707", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7071() As String
            Get
                Return ResourceManager.GetString("T7071", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7072() As String
            Get
                Return ResourceManager.GetString("T7072", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7073() As String
            Get
                Return ResourceManager.GetString("T7073", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7074() As String
            Get
                Return ResourceManager.GetString("T7074", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7075() As String
            Get
                Return ResourceManager.GetString("T7075", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7076() As String
            Get
                Return ResourceManager.GetString("T7076", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7077() As String
            Get
                Return ResourceManager.GetString("T7077", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7078() As String
            Get
                Return ResourceManager.GetString("T7078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7079() As String
            Get
                Return ResourceManager.GetString("T7079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T708() As String
            Get
                Return ResourceManager.GetString("T708", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7080() As String
            Get
                Return ResourceManager.GetString("T7080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7081() As String
            Get
                Return ResourceManager.GetString("T7081", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7082() As String
            Get
                Return ResourceManager.GetString("T7082", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7083() As String
            Get
                Return ResourceManager.GetString("T7083", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7084() As String
            Get
                Return ResourceManager.GetString("T7084", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7085() As String
            Get
                Return ResourceManager.GetString("T7085", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7086() As String
            Get
                Return ResourceManager.GetString("T7086", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7087() As String
            Get
                Return ResourceManager.GetString("T7087", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7088() As String
            Get
                Return ResourceManager.GetString("T7088", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7089() As String
            Get
                Return ResourceManager.GetString("T7089", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T709() As String
            Get
                Return ResourceManager.GetString("T709", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7090() As String
            Get
                Return ResourceManager.GetString("T7090", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7091() As String
            Get
                Return ResourceManager.GetString("T7091", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7092() As String
            Get
                Return ResourceManager.GetString("T7092", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7093() As String
            Get
                Return ResourceManager.GetString("T7093", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7094() As String
            Get
                Return ResourceManager.GetString("T7094", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7095() As String
            Get
                Return ResourceManager.GetString("T7095", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7096() As String
            Get
                Return ResourceManager.GetString("T7096", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7097() As String
            Get
                Return ResourceManager.GetString("T7097", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7098() As String
            Get
                Return ResourceManager.GetString("T7098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7099() As String
            Get
                Return ResourceManager.GetString("T7099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T71() As String
            Get
                Return ResourceManager.GetString("T71", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T710() As String
            Get
                Return ResourceManager.GetString("T710", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7100() As String
            Get
                Return ResourceManager.GetString("T7100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7101() As String
            Get
                Return ResourceManager.GetString("T7101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7102() As String
            Get
                Return ResourceManager.GetString("T7102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7103() As String
            Get
                Return ResourceManager.GetString("T7103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7104() As String
            Get
                Return ResourceManager.GetString("T7104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7105() As String
            Get
                Return ResourceManager.GetString("T7105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7106() As String
            Get
                Return ResourceManager.GetString("T7106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7107() As String
            Get
                Return ResourceManager.GetString("T7107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7108() As String
            Get
                Return ResourceManager.GetString("T7108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7109() As String
            Get
                Return ResourceManager.GetString("T7109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T711() As String
            Get
                Return ResourceManager.GetString("T711", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7110() As String
            Get
                Return ResourceManager.GetString("T7110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7111() As String
            Get
                Return ResourceManager.GetString("T7111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7112() As String
            Get
                Return ResourceManager.GetString("T7112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7113() As String
            Get
                Return ResourceManager.GetString("T7113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7114() As String
            Get
                Return ResourceManager.GetString("T7114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7115() As String
            Get
                Return ResourceManager.GetString("T7115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7116() As String
            Get
                Return ResourceManager.GetString("T7116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7117() As String
            Get
                Return ResourceManager.GetString("T7117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7118() As String
            Get
                Return ResourceManager.GetString("T7118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7119() As String
            Get
                Return ResourceManager.GetString("T7119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T712() As String
            Get
                Return ResourceManager.GetString("T712", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7120() As String
            Get
                Return ResourceManager.GetString("T7120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7121() As String
            Get
                Return ResourceManager.GetString("T7121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7122() As String
            Get
                Return ResourceManager.GetString("T7122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7123() As String
            Get
                Return ResourceManager.GetString("T7123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7124() As String
            Get
                Return ResourceManager.GetString("T7124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7125() As String
            Get
                Return ResourceManager.GetString("T7125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7126() As String
            Get
                Return ResourceManager.GetString("T7126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7127() As String
            Get
                Return ResourceManager.GetString("T7127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7128() As String
            Get
                Return ResourceManager.GetString("T7128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7129() As String
            Get
                Return ResourceManager.GetString("T7129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T713() As String
            Get
                Return ResourceManager.GetString("T713", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7130() As String
            Get
                Return ResourceManager.GetString("T7130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7131() As String
            Get
                Return ResourceManager.GetString("T7131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7132() As String
            Get
                Return ResourceManager.GetString("T7132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7133() As String
            Get
                Return ResourceManager.GetString("T7133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7134() As String
            Get
                Return ResourceManager.GetString("T7134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7135() As String
            Get
                Return ResourceManager.GetString("T7135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7136() As String
            Get
                Return ResourceManager.GetString("T7136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7137() As String
            Get
                Return ResourceManager.GetString("T7137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7138() As String
            Get
                Return ResourceManager.GetString("T7138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7139() As String
            Get
                Return ResourceManager.GetString("T7139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T714() As String
            Get
                Return ResourceManager.GetString("T714", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7140() As String
            Get
                Return ResourceManager.GetString("T7140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7141() As String
            Get
                Return ResourceManager.GetString("T7141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7142() As String
            Get
                Return ResourceManager.GetString("T7142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7143() As String
            Get
                Return ResourceManager.GetString("T7143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7144() As String
            Get
                Return ResourceManager.GetString("T7144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7145() As String
            Get
                Return ResourceManager.GetString("T7145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7147() As String
            Get
                Return ResourceManager.GetString("T7147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7148() As String
            Get
                Return ResourceManager.GetString("T7148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7149() As String
            Get
                Return ResourceManager.GetString("T7149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T715() As String
            Get
                Return ResourceManager.GetString("T715", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7150() As String
            Get
                Return ResourceManager.GetString("T7150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7151() As String
            Get
                Return ResourceManager.GetString("T7151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7152() As String
            Get
                Return ResourceManager.GetString("T7152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7153() As String
            Get
                Return ResourceManager.GetString("T7153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7154() As String
            Get
                Return ResourceManager.GetString("T7154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7155() As String
            Get
                Return ResourceManager.GetString("T7155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7156() As String
            Get
                Return ResourceManager.GetString("T7156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7157() As String
            Get
                Return ResourceManager.GetString("T7157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7158() As String
            Get
                Return ResourceManager.GetString("T7158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7159() As String
            Get
                Return ResourceManager.GetString("T7159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T716() As String
            Get
                Return ResourceManager.GetString("T716", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7160() As String
            Get
                Return ResourceManager.GetString("T7160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7161() As String
            Get
                Return ResourceManager.GetString("T7161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7162() As String
            Get
                Return ResourceManager.GetString("T7162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7163() As String
            Get
                Return ResourceManager.GetString("T7163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7164() As String
            Get
                Return ResourceManager.GetString("T7164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7165() As String
            Get
                Return ResourceManager.GetString("T7165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7166() As String
            Get
                Return ResourceManager.GetString("T7166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7167() As String
            Get
                Return ResourceManager.GetString("T7167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7168() As String
            Get
                Return ResourceManager.GetString("T7168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7169() As String
            Get
                Return ResourceManager.GetString("T7169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T717() As String
            Get
                Return ResourceManager.GetString("T717", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7170() As String
            Get
                Return ResourceManager.GetString("T7170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7171() As String
            Get
                Return ResourceManager.GetString("T7171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7172() As String
            Get
                Return ResourceManager.GetString("T7172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7173() As String
            Get
                Return ResourceManager.GetString("T7173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7174() As String
            Get
                Return ResourceManager.GetString("T7174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7175() As String
            Get
                Return ResourceManager.GetString("T7175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7176() As String
            Get
                Return ResourceManager.GetString("T7176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7177() As String
            Get
                Return ResourceManager.GetString("T7177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7178() As String
            Get
                Return ResourceManager.GetString("T7178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7179() As String
            Get
                Return ResourceManager.GetString("T7179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T718() As String
            Get
                Return ResourceManager.GetString("T718", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7180() As String
            Get
                Return ResourceManager.GetString("T7180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7181() As String
            Get
                Return ResourceManager.GetString("T7181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7182() As String
            Get
                Return ResourceManager.GetString("T7182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7183() As String
            Get
                Return ResourceManager.GetString("T7183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7184() As String
            Get
                Return ResourceManager.GetString("T7184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7185() As String
            Get
                Return ResourceManager.GetString("T7185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7186() As String
            Get
                Return ResourceManager.GetString("T7186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7187() As String
            Get
                Return ResourceManager.GetString("T7187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7188() As String
            Get
                Return ResourceManager.GetString("T7188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7189() As String
            Get
                Return ResourceManager.GetString("T7189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T719() As String
            Get
                Return ResourceManager.GetString("T719", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7190() As String
            Get
                Return ResourceManager.GetString("T7190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7191() As String
            Get
                Return ResourceManager.GetString("T7191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7192() As String
            Get
                Return ResourceManager.GetString("T7192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7193() As String
            Get
                Return ResourceManager.GetString("T7193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7194() As String
            Get
                Return ResourceManager.GetString("T7194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7195() As String
            Get
                Return ResourceManager.GetString("T7195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7196() As String
            Get
                Return ResourceManager.GetString("T7196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7197() As String
            Get
                Return ResourceManager.GetString("T7197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7198() As String
            Get
                Return ResourceManager.GetString("T7198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7199() As String
            Get
                Return ResourceManager.GetString("T7199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T72() As String
            Get
                Return ResourceManager.GetString("T72", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T720() As String
            Get
                Return ResourceManager.GetString("T720", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7200() As String
            Get
                Return ResourceManager.GetString("T7200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7201() As String
            Get
                Return ResourceManager.GetString("T7201", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
