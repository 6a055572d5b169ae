Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T2987() As String
            Get
                Return ResourceManager.GetString("T2987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2988() As String
            Get
                Return ResourceManager.GetString("T2988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2989() As String
            Get
                Return ResourceManager.GetString("T2989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T299() As String
            Get
                Return ResourceManager.GetString("T299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2990() As String
            Get
                Return ResourceManager.GetString("T2990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2991() As String
            Get
                Return ResourceManager.GetString("T2991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2992() As String
            Get
                Return ResourceManager.GetString("T2992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2993() As String
            Get
                Return ResourceManager.GetString("T2993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2994() As String
            Get
                Return ResourceManager.GetString("T2994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2995() As String
            Get
                Return ResourceManager.GetString("T2995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2996() As String
            Get
                Return ResourceManager.GetString("T2996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2997() As String
            Get
                Return ResourceManager.GetString("T2997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2998() As String
            Get
                Return ResourceManager.GetString("T2998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2999() As String
            Get
                Return ResourceManager.GetString("T2999", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3() As String
            Get
                Return ResourceManager.GetString("T3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T30() As String
            Get
                Return ResourceManager.GetString("T30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T300() As String
            Get
                Return ResourceManager.GetString("T300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3000() As String
            Get
                Return ResourceManager.GetString("T3000", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3001() As String
            Get
                Return ResourceManager.GetString("T3001", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3003() As String
            Get
                Return ResourceManager.GetString("T3003", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3004() As String
            Get
                Return ResourceManager.GetString("T3004", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3005() As String
            Get
                Return ResourceManager.GetString("T3005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3006() As String
            Get
                Return ResourceManager.GetString("T3006", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3007() As String
            Get
                Return ResourceManager.GetString("T3007", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3008() As String
            Get
                Return ResourceManager.GetString("T3008", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3009() As String
            Get
                Return ResourceManager.GetString("T3009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T301() As String
            Get
                Return ResourceManager.GetString("T301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3010() As String
            Get
                Return ResourceManager.GetString("T3010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3011() As String
            Get
                Return ResourceManager.GetString("T3011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3012() As String
            Get
                Return ResourceManager.GetString("T3012", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3013() As String
            Get
                Return ResourceManager.GetString("T3013", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3014() As String
            Get
                Return ResourceManager.GetString("T3014", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3015() As String
            Get
                Return ResourceManager.GetString("T3015", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3016() As String
            Get
                Return ResourceManager.GetString("T3016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3017() As String
            Get
                Return ResourceManager.GetString("T3017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3018() As String
            Get
                Return ResourceManager.GetString("T3018", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3019() As String
            Get
                Return ResourceManager.GetString("T3019", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T302() As String
            Get
                Return ResourceManager.GetString("T302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3020() As String
            Get
                Return ResourceManager.GetString("T3020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3021() As String
            Get
                Return ResourceManager.GetString("T3021", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3022() As String
            Get
                Return ResourceManager.GetString("T3022", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3023() As String
            Get
                Return ResourceManager.GetString("T3023", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3024() As String
            Get
                Return ResourceManager.GetString("T3024", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3025() As String
            Get
                Return ResourceManager.GetString("T3025", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3026() As String
            Get
                Return ResourceManager.GetString("T3026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3027() As String
            Get
                Return ResourceManager.GetString("T3027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3028() As String
            Get
                Return ResourceManager.GetString("T3028", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3029() As String
            Get
                Return ResourceManager.GetString("T3029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T303() As String
            Get
                Return ResourceManager.GetString("T303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3030() As String
            Get
                Return ResourceManager.GetString("T3030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3031() As String
            Get
                Return ResourceManager.GetString("T3031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3032() As String
            Get
                Return ResourceManager.GetString("T3032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3033() As String
            Get
                Return ResourceManager.GetString("T3033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3034() As String
            Get
                Return ResourceManager.GetString("T3034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3035() As String
            Get
                Return ResourceManager.GetString("T3035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3036() As String
            Get
                Return ResourceManager.GetString("T3036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3037() As String
            Get
                Return ResourceManager.GetString("T3037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3039() As String
            Get
                Return ResourceManager.GetString("T3039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T304() As String
            Get
                Return ResourceManager.GetString("T304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3040() As String
            Get
                Return ResourceManager.GetString("T3040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3041() As String
            Get
                Return ResourceManager.GetString("T3041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3042() As String
            Get
                Return ResourceManager.GetString("T3042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3043() As String
            Get
                Return ResourceManager.GetString("T3043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3044() As String
            Get
                Return ResourceManager.GetString("T3044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3045() As String
            Get
                Return ResourceManager.GetString("T3045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3046() As String
            Get
                Return ResourceManager.GetString("T3046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3047() As String
            Get
                Return ResourceManager.GetString("T3047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3048() As String
            Get
                Return ResourceManager.GetString("T3048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3049() As String
            Get
                Return ResourceManager.GetString("T3049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T305() As String
            Get
                Return ResourceManager.GetString("T305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3050() As String
            Get
                Return ResourceManager.GetString("T3050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3051() As String
            Get
                Return ResourceManager.GetString("T3051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3052() As String
            Get
                Return ResourceManager.GetString("T3052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3053() As String
            Get
                Return ResourceManager.GetString("T3053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3054() As String
            Get
                Return ResourceManager.GetString("T3054", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3055() As String
            Get
                Return ResourceManager.GetString("T3055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3056() As String
            Get
                Return ResourceManager.GetString("T3056", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3057() As String
            Get
                Return ResourceManager.GetString("T3057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3058() As String
            Get
                Return ResourceManager.GetString("T3058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3059() As String
            Get
                Return ResourceManager.GetString("T3059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T306() As String
            Get
                Return ResourceManager.GetString("T306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3060() As String
            Get
                Return ResourceManager.GetString("T3060", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3061() As String
            Get
                Return ResourceManager.GetString("T3061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3062() As String
            Get
                Return ResourceManager.GetString("T3062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3063() As String
            Get
                Return ResourceManager.GetString("T3063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3064() As String
            Get
                Return ResourceManager.GetString("T3064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3065() As String
            Get
                Return ResourceManager.GetString("T3065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3066() As String
            Get
                Return ResourceManager.GetString("T3066", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3067() As String
            Get
                Return ResourceManager.GetString("T3067", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3068() As String
            Get
                Return ResourceManager.GetString("T3068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3069() As String
            Get
                Return ResourceManager.GetString("T3069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T307() As String
            Get
                Return ResourceManager.GetString("T307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3070() As String
            Get
                Return ResourceManager.GetString("T3070", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3071() As String
            Get
                Return ResourceManager.GetString("T3071", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3072() As String
            Get
                Return ResourceManager.GetString("T3072", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3073() As String
            Get
                Return ResourceManager.GetString("T3073", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3074() As String
            Get
                Return ResourceManager.GetString("T3074", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3075() As String
            Get
                Return ResourceManager.GetString("T3075", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3076() As String
            Get
                Return ResourceManager.GetString("T3076", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3077() As String
            Get
                Return ResourceManager.GetString("T3077", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3078() As String
            Get
                Return ResourceManager.GetString("T3078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3079() As String
            Get
                Return ResourceManager.GetString("T3079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T308() As String
            Get
                Return ResourceManager.GetString("T308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3080() As String
            Get
                Return ResourceManager.GetString("T3080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3081() As String
            Get
                Return ResourceManager.GetString("T3081", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3082() As String
            Get
                Return ResourceManager.GetString("T3082", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3084() As String
            Get
                Return ResourceManager.GetString("T3084", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3085() As String
            Get
                Return ResourceManager.GetString("T3085", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3086() As String
            Get
                Return ResourceManager.GetString("T3086", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3087() As String
            Get
                Return ResourceManager.GetString("T3087", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3088() As String
            Get
                Return ResourceManager.GetString("T3088", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3089() As String
            Get
                Return ResourceManager.GetString("T3089", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T309() As String
            Get
                Return ResourceManager.GetString("T309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3090() As String
            Get
                Return ResourceManager.GetString("T3090", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3091() As String
            Get
                Return ResourceManager.GetString("T3091", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3092() As String
            Get
                Return ResourceManager.GetString("T3092", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3093() As String
            Get
                Return ResourceManager.GetString("T3093", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3094() As String
            Get
                Return ResourceManager.GetString("T3094", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3095() As String
            Get
                Return ResourceManager.GetString("T3095", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3096() As String
            Get
                Return ResourceManager.GetString("T3096", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3097() As String
            Get
                Return ResourceManager.GetString("T3097", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3098() As String
            Get
                Return ResourceManager.GetString("T3098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3099() As String
            Get
                Return ResourceManager.GetString("T3099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T31() As String
            Get
                Return ResourceManager.GetString("T31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T310() As String
            Get
                Return ResourceManager.GetString("T310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3100() As String
            Get
                Return ResourceManager.GetString("T3100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3101() As String
            Get
                Return ResourceManager.GetString("T3101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3102() As String
            Get
                Return ResourceManager.GetString("T3102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3103() As String
            Get
                Return ResourceManager.GetString("T3103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3104() As String
            Get
                Return ResourceManager.GetString("T3104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3105() As String
            Get
                Return ResourceManager.GetString("T3105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3106() As String
            Get
                Return ResourceManager.GetString("T3106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3107() As String
            Get
                Return ResourceManager.GetString("T3107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3108() As String
            Get
                Return ResourceManager.GetString("T3108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3109() As String
            Get
                Return ResourceManager.GetString("T3109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T311() As String
            Get
                Return ResourceManager.GetString("T311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3110() As String
            Get
                Return ResourceManager.GetString("T3110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3111() As String
            Get
                Return ResourceManager.GetString("T3111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3112() As String
            Get
                Return ResourceManager.GetString("T3112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3113() As String
            Get
                Return ResourceManager.GetString("T3113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3114() As String
            Get
                Return ResourceManager.GetString("T3114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3115() As String
            Get
                Return ResourceManager.GetString("T3115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3116() As String
            Get
                Return ResourceManager.GetString("T3116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3117() As String
            Get
                Return ResourceManager.GetString("T3117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3118() As String
            Get
                Return ResourceManager.GetString("T3118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3119() As String
            Get
                Return ResourceManager.GetString("T3119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T312() As String
            Get
                Return ResourceManager.GetString("T312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3120() As String
            Get
                Return ResourceManager.GetString("T3120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3121() As String
            Get
                Return ResourceManager.GetString("T3121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3123() As String
            Get
                Return ResourceManager.GetString("T3123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3124() As String
            Get
                Return ResourceManager.GetString("T3124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3125() As String
            Get
                Return ResourceManager.GetString("T3125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3126() As String
            Get
                Return ResourceManager.GetString("T3126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3127() As String
            Get
                Return ResourceManager.GetString("T3127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3128() As String
            Get
                Return ResourceManager.GetString("T3128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3129() As String
            Get
                Return ResourceManager.GetString("T3129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T313() As String
            Get
                Return ResourceManager.GetString("T313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3130() As String
            Get
                Return ResourceManager.GetString("T3130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3131() As String
            Get
                Return ResourceManager.GetString("T3131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3132() As String
            Get
                Return ResourceManager.GetString("T3132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3133() As String
            Get
                Return ResourceManager.GetString("T3133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3134() As String
            Get
                Return ResourceManager.GetString("T3134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3135() As String
            Get
                Return ResourceManager.GetString("T3135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3136() As String
            Get
                Return ResourceManager.GetString("T3136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3137() As String
            Get
                Return ResourceManager.GetString("T3137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3138() As String
            Get
                Return ResourceManager.GetString("T3138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3139() As String
            Get
                Return ResourceManager.GetString("T3139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T314() As String
            Get
                Return ResourceManager.GetString("T314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3140() As String
            Get
                Return ResourceManager.GetString("T3140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3141() As String
            Get
                Return ResourceManager.GetString("T3141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3142() As String
            Get
                Return ResourceManager.GetString("T3142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3143() As String
            Get
                Return ResourceManager.GetString("T3143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3144() As String
            Get
                Return ResourceManager.GetString("T3144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3145() As String
            Get
                Return ResourceManager.GetString("T3145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3146() As String
            Get
                Return ResourceManager.GetString("T3146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3147() As String
            Get
                Return ResourceManager.GetString("T3147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3148() As String
            Get
                Return ResourceManager.GetString("T3148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3149() As String
            Get
                Return ResourceManager.GetString("T3149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T315() As String
            Get
                Return ResourceManager.GetString("T315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3150() As String
            Get
                Return ResourceManager.GetString("T3150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3151() As String
            Get
                Return ResourceManager.GetString("T3151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3152() As String
            Get
                Return ResourceManager.GetString("T3152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3153() As String
            Get
                Return ResourceManager.GetString("T3153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3154() As String
            Get
                Return ResourceManager.GetString("T3154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3155() As String
            Get
                Return ResourceManager.GetString("T3155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3156() As String
            Get
                Return ResourceManager.GetString("T3156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3157() As String
            Get
                Return ResourceManager.GetString("T3157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3158() As String
            Get
                Return ResourceManager.GetString("T3158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3159() As String
            Get
                Return ResourceManager.GetString("T3159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T316() As String
            Get
                Return ResourceManager.GetString("T316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3160() As String
            Get
                Return ResourceManager.GetString("T3160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3161() As String
            Get
                Return ResourceManager.GetString("T3161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3162() As String
            Get
                Return ResourceManager.GetString("T3162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3163() As String
            Get
                Return ResourceManager.GetString("T3163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3164() As String
            Get
                Return ResourceManager.GetString("T3164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3165() As String
            Get
                Return ResourceManager.GetString("T3165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3166() As String
            Get
                Return ResourceManager.GetString("T3166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T317() As String
            Get
                Return ResourceManager.GetString("T317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3175() As String
            Get
                Return ResourceManager.GetString("T3175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3176() As String
            Get
                Return ResourceManager.GetString("T3176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3177() As String
            Get
                Return ResourceManager.GetString("T3177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3178() As String
            Get
                Return ResourceManager.GetString("T3178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3179() As String
            Get
                Return ResourceManager.GetString("T3179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T318() As String
            Get
                Return ResourceManager.GetString("T318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3180() As String
            Get
                Return ResourceManager.GetString("T3180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3181() As String
            Get
                Return ResourceManager.GetString("T3181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3182() As String
            Get
                Return ResourceManager.GetString("T3182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3183() As String
            Get
                Return ResourceManager.GetString("T3183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3184() As String
            Get
                Return ResourceManager.GetString("T3184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3185() As String
            Get
                Return ResourceManager.GetString("T3185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3186() As String
            Get
                Return ResourceManager.GetString("T3186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3187() As String
            Get
                Return ResourceManager.GetString("T3187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3188() As String
            Get
                Return ResourceManager.GetString("T3188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3189() As String
            Get
                Return ResourceManager.GetString("T3189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T319() As String
            Get
                Return ResourceManager.GetString("T319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3190() As String
            Get
                Return ResourceManager.GetString("T3190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3191() As String
            Get
                Return ResourceManager.GetString("T3191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3192() As String
            Get
                Return ResourceManager.GetString("T3192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3193() As String
            Get
                Return ResourceManager.GetString("T3193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3194() As String
            Get
                Return ResourceManager.GetString("T3194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3195() As String
            Get
                Return ResourceManager.GetString("T3195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3196() As String
            Get
                Return ResourceManager.GetString("T3196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3197() As String
            Get
                Return ResourceManager.GetString("T3197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3198() As String
            Get
                Return ResourceManager.GetString("T3198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3199() As String
            Get
                Return ResourceManager.GetString("T3199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T32() As String
            Get
                Return ResourceManager.GetString("T32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T320() As String
            Get
                Return ResourceManager.GetString("T320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3200() As String
            Get
                Return ResourceManager.GetString("T3200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3201() As String
            Get
                Return ResourceManager.GetString("T3201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3202() As String
            Get
                Return ResourceManager.GetString("T3202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3203() As String
            Get
                Return ResourceManager.GetString("T3203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3204() As String
            Get
                Return ResourceManager.GetString("T3204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3205() As String
            Get
                Return ResourceManager.GetString("T3205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3206() As String
            Get
                Return ResourceManager.GetString("T3206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3207() As String
            Get
                Return ResourceManager.GetString("T3207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3208() As String
            Get
                Return ResourceManager.GetString("T3208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3209() As String
            Get
                Return ResourceManager.GetString("T3209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T321() As String
            Get
                Return ResourceManager.GetString("T321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3210() As String
            Get
                Return ResourceManager.GetString("T3210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3211() As String
            Get
                Return ResourceManager.GetString("T3211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3212() As String
            Get
                Return ResourceManager.GetString("T3212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3213() As String
            Get
                Return ResourceManager.GetString("T3213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3214() As String
            Get
                Return ResourceManager.GetString("T3214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3215() As String
            Get
                Return ResourceManager.GetString("T3215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3216() As String
            Get
                Return ResourceManager.GetString("T3216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3217() As String
            Get
                Return ResourceManager.GetString("T3217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3218() As String
            Get
                Return ResourceManager.GetString("T3218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3219() As String
            Get
                Return ResourceManager.GetString("T3219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T322() As String
            Get
                Return ResourceManager.GetString("T322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3220() As String
            Get
                Return ResourceManager.GetString("T3220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3221() As String
            Get
                Return ResourceManager.GetString("T3221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3222() As String
            Get
                Return ResourceManager.GetString("T3222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3223() As String
            Get
                Return ResourceManager.GetString("T3223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3224() As String
            Get
                Return ResourceManager.GetString("T3224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3225() As String
            Get
                Return ResourceManager.GetString("T3225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3226() As String
            Get
                Return ResourceManager.GetString("T3226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3227() As String
            Get
                Return ResourceManager.GetString("T3227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3228() As String
            Get
                Return ResourceManager.GetString("T3228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3229() As String
            Get
                Return ResourceManager.GetString("T3229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T323() As String
            Get
                Return ResourceManager.GetString("T323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3230() As String
            Get
                Return ResourceManager.GetString("T3230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3231() As String
            Get
                Return ResourceManager.GetString("T3231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3232() As String
            Get
                Return ResourceManager.GetString("T3232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3233() As String
            Get
                Return ResourceManager.GetString("T3233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3234() As String
            Get
                Return ResourceManager.GetString("T3234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3235() As String
            Get
                Return ResourceManager.GetString("T3235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3236() As String
            Get
                Return ResourceManager.GetString("T3236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3237() As String
            Get
                Return ResourceManager.GetString("T3237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3238() As String
            Get
                Return ResourceManager.GetString("T3238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3239() As String
            Get
                Return ResourceManager.GetString("T3239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T324() As String
            Get
                Return ResourceManager.GetString("T324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3240() As String
            Get
                Return ResourceManager.GetString("T3240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3241() As String
            Get
                Return ResourceManager.GetString("T3241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3242() As String
            Get
                Return ResourceManager.GetString("T3242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3243() As String
            Get
                Return ResourceManager.GetString("T3243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3244() As String
            Get
                Return ResourceManager.GetString("T3244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3245() As String
            Get
                Return ResourceManager.GetString("T3245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3246() As String
            Get
                Return ResourceManager.GetString("T3246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3247() As String
            Get
                Return ResourceManager.GetString("T3247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3248() As String
            Get
                Return ResourceManager.GetString("T3248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3249() As String
            Get
                Return ResourceManager.GetString("T3249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3250() As String
            Get
                Return ResourceManager.GetString("T3250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3251() As String
            Get
                Return ResourceManager.GetString("T3251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3252() As String
            Get
                Return ResourceManager.GetString("T3252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3253() As String
            Get
                Return ResourceManager.GetString("T3253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3254() As String
            Get
                Return ResourceManager.GetString("T3254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3255() As String
            Get
                Return ResourceManager.GetString("T3255", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
