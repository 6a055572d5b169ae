Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T9020() As String
            Get
                Return ResourceManager.GetString("T9020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9021() As String
            Get
                Return ResourceManager.GetString("T9021", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9022() As String
            Get
                Return ResourceManager.GetString("T9022", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9023() As String
            Get
                Return ResourceManager.GetString("T9023", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9024() As String
            Get
                Return ResourceManager.GetString("T9024", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9025() As String
            Get
                Return ResourceManager.GetString("T9025", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9026() As String
            Get
                Return ResourceManager.GetString("T9026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9027() As String
            Get
                Return ResourceManager.GetString("T9027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9028() As String
            Get
                Return ResourceManager.GetString("T9028", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9029() As String
            Get
                Return ResourceManager.GetString("T9029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T903() As String
            Get
                Return ResourceManager.GetString("T903", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9030() As String
            Get
                Return ResourceManager.GetString("T9030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9031() As String
            Get
                Return ResourceManager.GetString("T9031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9032() As String
            Get
                Return ResourceManager.GetString("T9032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9033() As String
            Get
                Return ResourceManager.GetString("T9033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9034() As String
            Get
                Return ResourceManager.GetString("T9034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9035() As String
            Get
                Return ResourceManager.GetString("T9035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9036() As String
            Get
                Return ResourceManager.GetString("T9036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9037() As String
            Get
                Return ResourceManager.GetString("T9037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9038() As String
            Get
                Return ResourceManager.GetString("T9038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9039() As String
            Get
                Return ResourceManager.GetString("T9039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T904() As String
            Get
                Return ResourceManager.GetString("T904", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9040() As String
            Get
                Return ResourceManager.GetString("T9040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9041() As String
            Get
                Return ResourceManager.GetString("T9041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9042() As String
            Get
                Return ResourceManager.GetString("T9042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9043() As String
            Get
                Return ResourceManager.GetString("T9043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9044() As String
            Get
                Return ResourceManager.GetString("T9044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9045() As String
            Get
                Return ResourceManager.GetString("T9045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9046() As String
            Get
                Return ResourceManager.GetString("T9046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9047() As String
            Get
                Return ResourceManager.GetString("T9047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9048() As String
            Get
                Return ResourceManager.GetString("T9048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9049() As String
            Get
                Return ResourceManager.GetString("T9049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T905() As String
            Get
                Return ResourceManager.GetString("T905", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9050() As String
            Get
                Return ResourceManager.GetString("T9050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9051() As String
            Get
                Return ResourceManager.GetString("T9051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9052() As String
            Get
                Return ResourceManager.GetString("T9052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9053() As String
            Get
                Return ResourceManager.GetString("T9053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9054() As String
            Get
                Return ResourceManager.GetString("T9054", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9055() As String
            Get
                Return ResourceManager.GetString("T9055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9056() As String
            Get
                Return ResourceManager.GetString("T9056", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9057() As String
            Get
                Return ResourceManager.GetString("T9057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9058() As String
            Get
                Return ResourceManager.GetString("T9058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9059() As String
            Get
                Return ResourceManager.GetString("T9059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T906() As String
            Get
                Return ResourceManager.GetString("T906", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9061() As String
            Get
                Return ResourceManager.GetString("T9061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9062() As String
            Get
                Return ResourceManager.GetString("T9062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9063() As String
            Get
                Return ResourceManager.GetString("T9063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9064() As String
            Get
                Return ResourceManager.GetString("T9064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9065() As String
            Get
                Return ResourceManager.GetString("T9065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9066() As String
            Get
                Return ResourceManager.GetString("T9066", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9067() As String
            Get
                Return ResourceManager.GetString("T9067", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9068() As String
            Get
                Return ResourceManager.GetString("T9068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9069() As String
            Get
                Return ResourceManager.GetString("T9069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T907() As String
            Get
                Return ResourceManager.GetString("T907", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9070() As String
            Get
                Return ResourceManager.GetString("T9070", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9072() As String
            Get
                Return ResourceManager.GetString("T9072", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9073() As String
            Get
                Return ResourceManager.GetString("T9073", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9074() As String
            Get
                Return ResourceManager.GetString("T9074", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9075() As String
            Get
                Return ResourceManager.GetString("T9075", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9076() As String
            Get
                Return ResourceManager.GetString("T9076", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9077() As String
            Get
                Return ResourceManager.GetString("T9077", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9078() As String
            Get
                Return ResourceManager.GetString("T9078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9079() As String
            Get
                Return ResourceManager.GetString("T9079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T908() As String
            Get
                Return ResourceManager.GetString("T908", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9080() As String
            Get
                Return ResourceManager.GetString("T9080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9081() As String
            Get
                Return ResourceManager.GetString("T9081", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9082() As String
            Get
                Return ResourceManager.GetString("T9082", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9083() As String
            Get
                Return ResourceManager.GetString("T9083", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9084() As String
            Get
                Return ResourceManager.GetString("T9084", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9085() As String
            Get
                Return ResourceManager.GetString("T9085", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9086() As String
            Get
                Return ResourceManager.GetString("T9086", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9087() As String
            Get
                Return ResourceManager.GetString("T9087", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9088() As String
            Get
                Return ResourceManager.GetString("T9088", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9089() As String
            Get
                Return ResourceManager.GetString("T9089", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T909() As String
            Get
                Return ResourceManager.GetString("T909", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9090() As String
            Get
                Return ResourceManager.GetString("T9090", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9091() As String
            Get
                Return ResourceManager.GetString("T9091", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9092() As String
            Get
                Return ResourceManager.GetString("T9092", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9093() As String
            Get
                Return ResourceManager.GetString("T9093", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9094() As String
            Get
                Return ResourceManager.GetString("T9094", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9095() As String
            Get
                Return ResourceManager.GetString("T9095", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9096() As String
            Get
                Return ResourceManager.GetString("T9096", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9097() As String
            Get
                Return ResourceManager.GetString("T9097", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9098() As String
            Get
                Return ResourceManager.GetString("T9098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9099() As String
            Get
                Return ResourceManager.GetString("T9099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T91() As String
            Get
                Return ResourceManager.GetString("T91", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T910() As String
            Get
                Return ResourceManager.GetString("T910", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9100() As String
            Get
                Return ResourceManager.GetString("T9100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9101() As String
            Get
                Return ResourceManager.GetString("T9101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9102() As String
            Get
                Return ResourceManager.GetString("T9102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9103() As String
            Get
                Return ResourceManager.GetString("T9103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9104() As String
            Get
                Return ResourceManager.GetString("T9104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9105() As String
            Get
                Return ResourceManager.GetString("T9105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9106() As String
            Get
                Return ResourceManager.GetString("T9106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9107() As String
            Get
                Return ResourceManager.GetString("T9107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9108() As String
            Get
                Return ResourceManager.GetString("T9108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9109() As String
            Get
                Return ResourceManager.GetString("T9109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T911() As String
            Get
                Return ResourceManager.GetString("T911", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9110() As String
            Get
                Return ResourceManager.GetString("T9110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9111() As String
            Get
                Return ResourceManager.GetString("T9111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9112() As String
            Get
                Return ResourceManager.GetString("T9112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9113() As String
            Get
                Return ResourceManager.GetString("T9113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9114() As String
            Get
                Return ResourceManager.GetString("T9114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9115() As String
            Get
                Return ResourceManager.GetString("T9115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9116() As String
            Get
                Return ResourceManager.GetString("T9116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9118() As String
            Get
                Return ResourceManager.GetString("T9118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9119() As String
            Get
                Return ResourceManager.GetString("T9119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T912() As String
            Get
                Return ResourceManager.GetString("T912", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9120() As String
            Get
                Return ResourceManager.GetString("T9120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9121() As String
            Get
                Return ResourceManager.GetString("T9121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9122() As String
            Get
                Return ResourceManager.GetString("T9122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9123() As String
            Get
                Return ResourceManager.GetString("T9123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9124() As String
            Get
                Return ResourceManager.GetString("T9124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9125() As String
            Get
                Return ResourceManager.GetString("T9125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9126() As String
            Get
                Return ResourceManager.GetString("T9126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9127() As String
            Get
                Return ResourceManager.GetString("T9127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9128() As String
            Get
                Return ResourceManager.GetString("T9128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9129() As String
            Get
                Return ResourceManager.GetString("T9129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T913() As String
            Get
                Return ResourceManager.GetString("T913", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9130() As String
            Get
                Return ResourceManager.GetString("T9130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9131() As String
            Get
                Return ResourceManager.GetString("T9131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9132() As String
            Get
                Return ResourceManager.GetString("T9132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9133() As String
            Get
                Return ResourceManager.GetString("T9133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9134() As String
            Get
                Return ResourceManager.GetString("T9134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9135() As String
            Get
                Return ResourceManager.GetString("T9135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9136() As String
            Get
                Return ResourceManager.GetString("T9136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9137() As String
            Get
                Return ResourceManager.GetString("T9137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9138() As String
            Get
                Return ResourceManager.GetString("T9138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9139() As String
            Get
                Return ResourceManager.GetString("T9139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T914() As String
            Get
                Return ResourceManager.GetString("T914", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9140() As String
            Get
                Return ResourceManager.GetString("T9140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9141() As String
            Get
                Return ResourceManager.GetString("T9141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9142() As String
            Get
                Return ResourceManager.GetString("T9142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9143() As String
            Get
                Return ResourceManager.GetString("T9143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9144() As String
            Get
                Return ResourceManager.GetString("T9144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9145() As String
            Get
                Return ResourceManager.GetString("T9145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9146() As String
            Get
                Return ResourceManager.GetString("T9146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9147() As String
            Get
                Return ResourceManager.GetString("T9147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9148() As String
            Get
                Return ResourceManager.GetString("T9148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9149() As String
            Get
                Return ResourceManager.GetString("T9149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T915() As String
            Get
                Return ResourceManager.GetString("T915", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9150() As String
            Get
                Return ResourceManager.GetString("T9150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9151() As String
            Get
                Return ResourceManager.GetString("T9151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9152() As String
            Get
                Return ResourceManager.GetString("T9152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9153() As String
            Get
                Return ResourceManager.GetString("T9153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9154() As String
            Get
                Return ResourceManager.GetString("T9154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9155() As String
            Get
                Return ResourceManager.GetString("T9155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9156() As String
            Get
                Return ResourceManager.GetString("T9156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9157() As String
            Get
                Return ResourceManager.GetString("T9157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9158() As String
            Get
                Return ResourceManager.GetString("T9158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9159() As String
            Get
                Return ResourceManager.GetString("T9159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T916() As String
            Get
                Return ResourceManager.GetString("T916", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9160() As String
            Get
                Return ResourceManager.GetString("T9160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9161() As String
            Get
                Return ResourceManager.GetString("T9161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9162() As String
            Get
                Return ResourceManager.GetString("T9162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9163() As String
            Get
                Return ResourceManager.GetString("T9163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9164() As String
            Get
                Return ResourceManager.GetString("T9164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9165() As String
            Get
                Return ResourceManager.GetString("T9165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9166() As String
            Get
                Return ResourceManager.GetString("T9166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9167() As String
            Get
                Return ResourceManager.GetString("T9167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9168() As String
            Get
                Return ResourceManager.GetString("T9168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9169() As String
            Get
                Return ResourceManager.GetString("T9169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T917() As String
            Get
                Return ResourceManager.GetString("T917", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9170() As String
            Get
                Return ResourceManager.GetString("T9170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9171() As String
            Get
                Return ResourceManager.GetString("T9171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9172() As String
            Get
                Return ResourceManager.GetString("T9172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9173() As String
            Get
                Return ResourceManager.GetString("T9173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9174() As String
            Get
                Return ResourceManager.GetString("T9174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9175() As String
            Get
                Return ResourceManager.GetString("T9175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9176() As String
            Get
                Return ResourceManager.GetString("T9176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9177() As String
            Get
                Return ResourceManager.GetString("T9177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9178() As String
            Get
                Return ResourceManager.GetString("T9178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9179() As String
            Get
                Return ResourceManager.GetString("T9179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T918() As String
            Get
                Return ResourceManager.GetString("T918", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9180() As String
            Get
                Return ResourceManager.GetString("T9180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9181() As String
            Get
                Return ResourceManager.GetString("T9181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9182() As String
            Get
                Return ResourceManager.GetString("T9182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9183() As String
            Get
                Return ResourceManager.GetString("T9183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9184() As String
            Get
                Return ResourceManager.GetString("T9184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9185() As String
            Get
                Return ResourceManager.GetString("T9185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9186() As String
            Get
                Return ResourceManager.GetString("T9186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9187() As String
            Get
                Return ResourceManager.GetString("T9187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9188() As String
            Get
                Return ResourceManager.GetString("T9188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9189() As String
            Get
                Return ResourceManager.GetString("T9189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T919() As String
            Get
                Return ResourceManager.GetString("T919", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9190() As String
            Get
                Return ResourceManager.GetString("T9190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9191() As String
            Get
                Return ResourceManager.GetString("T9191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9192() As String
            Get
                Return ResourceManager.GetString("T9192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9193() As String
            Get
                Return ResourceManager.GetString("T9193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9194() As String
            Get
                Return ResourceManager.GetString("T9194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9195() As String
            Get
                Return ResourceManager.GetString("T9195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9196() As String
            Get
                Return ResourceManager.GetString("T9196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9197() As String
            Get
                Return ResourceManager.GetString("T9197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9198() As String
            Get
                Return ResourceManager.GetString("T9198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9199() As String
            Get
                Return ResourceManager.GetString("T9199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T92() As String
            Get
                Return ResourceManager.GetString("T92", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T920() As String
            Get
                Return ResourceManager.GetString("T920", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9200() As String
            Get
                Return ResourceManager.GetString("T9200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9201() As String
            Get
                Return ResourceManager.GetString("T9201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9202() As String
            Get
                Return ResourceManager.GetString("T9202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9203() As String
            Get
                Return ResourceManager.GetString("T9203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9204() As String
            Get
                Return ResourceManager.GetString("T9204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9205() As String
            Get
                Return ResourceManager.GetString("T9205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9206() As String
            Get
                Return ResourceManager.GetString("T9206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9207() As String
            Get
                Return ResourceManager.GetString("T9207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9208() As String
            Get
                Return ResourceManager.GetString("T9208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9209() As String
            Get
                Return ResourceManager.GetString("T9209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T921() As String
            Get
                Return ResourceManager.GetString("T921", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9210() As String
            Get
                Return ResourceManager.GetString("T9210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9211() As String
            Get
                Return ResourceManager.GetString("T9211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9212() As String
            Get
                Return ResourceManager.GetString("T9212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9213() As String
            Get
                Return ResourceManager.GetString("T9213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9214() As String
            Get
                Return ResourceManager.GetString("T9214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9215() As String
            Get
                Return ResourceManager.GetString("T9215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9216() As String
            Get
                Return ResourceManager.GetString("T9216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9217() As String
            Get
                Return ResourceManager.GetString("T9217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9218() As String
            Get
                Return ResourceManager.GetString("T9218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9219() As String
            Get
                Return ResourceManager.GetString("T9219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T922() As String
            Get
                Return ResourceManager.GetString("T922", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9220() As String
            Get
                Return ResourceManager.GetString("T9220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9221() As String
            Get
                Return ResourceManager.GetString("T9221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9222() As String
            Get
                Return ResourceManager.GetString("T9222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9223() As String
            Get
                Return ResourceManager.GetString("T9223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9224() As String
            Get
                Return ResourceManager.GetString("T9224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9225() As String
            Get
                Return ResourceManager.GetString("T9225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9226() As String
            Get
                Return ResourceManager.GetString("T9226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9227() As String
            Get
                Return ResourceManager.GetString("T9227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9228() As String
            Get
                Return ResourceManager.GetString("T9228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9229() As String
            Get
                Return ResourceManager.GetString("T9229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T923() As String
            Get
                Return ResourceManager.GetString("T923", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9230() As String
            Get
                Return ResourceManager.GetString("T9230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9231() As String
            Get
                Return ResourceManager.GetString("T9231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9232() As String
            Get
                Return ResourceManager.GetString("T9232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9233() As String
            Get
                Return ResourceManager.GetString("T9233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9234() As String
            Get
                Return ResourceManager.GetString("T9234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9235() As String
            Get
                Return ResourceManager.GetString("T9235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9236() As String
            Get
                Return ResourceManager.GetString("T9236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9237() As String
            Get
                Return ResourceManager.GetString("T9237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9238() As String
            Get
                Return ResourceManager.GetString("T9238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9239() As String
            Get
                Return ResourceManager.GetString("T9239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T924() As String
            Get
                Return ResourceManager.GetString("T924", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9240() As String
            Get
                Return ResourceManager.GetString("T9240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9241() As String
            Get
                Return ResourceManager.GetString("T9241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9242() As String
            Get
                Return ResourceManager.GetString("T9242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9243() As String
            Get
                Return ResourceManager.GetString("T9243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9244() As String
            Get
                Return ResourceManager.GetString("T9244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9245() As String
            Get
                Return ResourceManager.GetString("T9245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9246() As String
            Get
                Return ResourceManager.GetString("T9246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9247() As String
            Get
                Return ResourceManager.GetString("T9247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9248() As String
            Get
                Return ResourceManager.GetString("T9248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9249() As String
            Get
                Return ResourceManager.GetString("T9249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T925() As String
            Get
                Return ResourceManager.GetString("T925", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9250() As String
            Get
                Return ResourceManager.GetString("T9250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9251() As String
            Get
                Return ResourceManager.GetString("T9251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9252() As String
            Get
                Return ResourceManager.GetString("T9252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9253() As String
            Get
                Return ResourceManager.GetString("T9253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9254() As String
            Get
                Return ResourceManager.GetString("T9254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9255() As String
            Get
                Return ResourceManager.GetString("T9255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9256() As String
            Get
                Return ResourceManager.GetString("T9256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9257() As String
            Get
                Return ResourceManager.GetString("T9257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9258() As String
            Get
                Return ResourceManager.GetString("T9258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9259() As String
            Get
                Return ResourceManager.GetString("T9259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T926() As String
            Get
                Return ResourceManager.GetString("T926", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9260() As String
            Get
                Return ResourceManager.GetString("T9260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9261() As String
            Get
                Return ResourceManager.GetString("T9261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9262() As String
            Get
                Return ResourceManager.GetString("T9262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9263() As String
            Get
                Return ResourceManager.GetString("T9263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9264() As String
            Get
                Return ResourceManager.GetString("T9264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9265() As String
            Get
                Return ResourceManager.GetString("T9265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9266() As String
            Get
                Return ResourceManager.GetString("T9266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9267() As String
            Get
                Return ResourceManager.GetString("T9267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9268() As String
            Get
                Return ResourceManager.GetString("T9268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9269() As String
            Get
                Return ResourceManager.GetString("T9269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T927() As String
            Get
                Return ResourceManager.GetString("T927", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9270() As String
            Get
                Return ResourceManager.GetString("T9270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9271() As String
            Get
                Return ResourceManager.GetString("T9271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9272() As String
            Get
                Return ResourceManager.GetString("T9272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9273() As String
            Get
                Return ResourceManager.GetString("T9273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9274() As String
            Get
                Return ResourceManager.GetString("T9274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9275() As String
            Get
                Return ResourceManager.GetString("T9275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9276() As String
            Get
                Return ResourceManager.GetString("T9276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9277() As String
            Get
                Return ResourceManager.GetString("T9277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9278() As String
            Get
                Return ResourceManager.GetString("T9278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9279() As String
            Get
                Return ResourceManager.GetString("T9279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T928() As String
            Get
                Return ResourceManager.GetString("T928", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9280() As String
            Get
                Return ResourceManager.GetString("T9280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9281() As String
            Get
                Return ResourceManager.GetString("T9281", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
