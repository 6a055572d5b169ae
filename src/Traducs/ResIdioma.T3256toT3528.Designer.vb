Namespace My.Resources

    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T3256() As String
            Get
                Return ResourceManager.GetString("T3256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3257() As String
            Get
                Return ResourceManager.GetString("T3257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3258() As String
            Get
                Return ResourceManager.GetString("T3258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3259() As String
            Get
                Return ResourceManager.GetString("T3259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3260() As String
            Get
                Return ResourceManager.GetString("T3260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3261() As String
            Get
                Return ResourceManager.GetString("T3261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3262() As String
            Get
                Return ResourceManager.GetString("T3262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3263() As String
            Get
                Return ResourceManager.GetString("T3263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3264() As String
            Get
                Return ResourceManager.GetString("T3264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3265() As String
            Get
                Return ResourceManager.GetString("T3265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3266() As String
            Get
                Return ResourceManager.GetString("T3266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3267() As String
            Get
                Return ResourceManager.GetString("T3267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3268() As String
            Get
                Return ResourceManager.GetString("T3268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3269() As String
            Get
                Return ResourceManager.GetString("T3269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3270() As String
            Get
                Return ResourceManager.GetString("T3270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3271() As String
            Get
                Return ResourceManager.GetString("T3271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3272() As String
            Get
                Return ResourceManager.GetString("T3272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3273() As String
            Get
                Return ResourceManager.GetString("T3273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3274() As String
            Get
                Return ResourceManager.GetString("T3274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3275() As String
            Get
                Return ResourceManager.GetString("T3275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3276() As String
            Get
                Return ResourceManager.GetString("T3276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3277() As String
            Get
                Return ResourceManager.GetString("T3277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3278() As String
            Get
                Return ResourceManager.GetString("T3278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3279() As String
            Get
                Return ResourceManager.GetString("T3279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T328() As String
            Get
                Return ResourceManager.GetString("T328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3280() As String
            Get
                Return ResourceManager.GetString("T3280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3281() As String
            Get
                Return ResourceManager.GetString("T3281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3282() As String
            Get
                Return ResourceManager.GetString("T3282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3283() As String
            Get
                Return ResourceManager.GetString("T3283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3284() As String
            Get
                Return ResourceManager.GetString("T3284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3285() As String
            Get
                Return ResourceManager.GetString("T3285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3286() As String
            Get
                Return ResourceManager.GetString("T3286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3287() As String
            Get
                Return ResourceManager.GetString("T3287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3288() As String
            Get
                Return ResourceManager.GetString("T3288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3289() As String
            Get
                Return ResourceManager.GetString("T3289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T329() As String
            Get
                Return ResourceManager.GetString("T329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3290() As String
            Get
                Return ResourceManager.GetString("T3290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3291() As String
            Get
                Return ResourceManager.GetString("T3291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3292() As String
            Get
                Return ResourceManager.GetString("T3292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3293() As String
            Get
                Return ResourceManager.GetString("T3293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3294() As String
            Get
                Return ResourceManager.GetString("T3294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3295() As String
            Get
                Return ResourceManager.GetString("T3295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3296() As String
            Get
                Return ResourceManager.GetString("T3296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3297() As String
            Get
                Return ResourceManager.GetString("T3297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3298() As String
            Get
                Return ResourceManager.GetString("T3298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3299() As String
            Get
                Return ResourceManager.GetString("T3299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T33() As String
            Get
                Return ResourceManager.GetString("T33", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3300() As String
            Get
                Return ResourceManager.GetString("T3300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3301() As String
            Get
                Return ResourceManager.GetString("T3301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3302() As String
            Get
                Return ResourceManager.GetString("T3302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3303() As String
            Get
                Return ResourceManager.GetString("T3303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3304() As String
            Get
                Return ResourceManager.GetString("T3304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3305() As String
            Get
                Return ResourceManager.GetString("T3305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3306() As String
            Get
                Return ResourceManager.GetString("T3306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3308() As String
            Get
                Return ResourceManager.GetString("T3308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3309() As String
            Get
                Return ResourceManager.GetString("T3309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T331() As String
            Get
                Return ResourceManager.GetString("T331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3310() As String
            Get
                Return ResourceManager.GetString("T3310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3311() As String
            Get
                Return ResourceManager.GetString("T3311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3312() As String
            Get
                Return ResourceManager.GetString("T3312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3313() As String
            Get
                Return ResourceManager.GetString("T3313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3314() As String
            Get
                Return ResourceManager.GetString("T3314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3315() As String
            Get
                Return ResourceManager.GetString("T3315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3316() As String
            Get
                Return ResourceManager.GetString("T3316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3317() As String
            Get
                Return ResourceManager.GetString("T3317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3318() As String
            Get
                Return ResourceManager.GetString("T3318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3319() As String
            Get
                Return ResourceManager.GetString("T3319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T332() As String
            Get
                Return ResourceManager.GetString("T332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3320() As String
            Get
                Return ResourceManager.GetString("T3320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3321() As String
            Get
                Return ResourceManager.GetString("T3321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3322() As String
            Get
                Return ResourceManager.GetString("T3322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3323() As String
            Get
                Return ResourceManager.GetString("T3323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3324() As String
            Get
                Return ResourceManager.GetString("T3324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3325() As String
            Get
                Return ResourceManager.GetString("T3325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3326() As String
            Get
                Return ResourceManager.GetString("T3326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3327() As String
            Get
                Return ResourceManager.GetString("T3327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3328() As String
            Get
                Return ResourceManager.GetString("T3328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3329() As String
            Get
                Return ResourceManager.GetString("T3329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T333() As String
            Get
                Return ResourceManager.GetString("T333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3330() As String
            Get
                Return ResourceManager.GetString("T3330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3331() As String
            Get
                Return ResourceManager.GetString("T3331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3332() As String
            Get
                Return ResourceManager.GetString("T3332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3333() As String
            Get
                Return ResourceManager.GetString("T3333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3334() As String
            Get
                Return ResourceManager.GetString("T3334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3335() As String
            Get
                Return ResourceManager.GetString("T3335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3336() As String
            Get
                Return ResourceManager.GetString("T3336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3337() As String
            Get
                Return ResourceManager.GetString("T3337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3338() As String
            Get
                Return ResourceManager.GetString("T3338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3339() As String
            Get
                Return ResourceManager.GetString("T3339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T334() As String
            Get
                Return ResourceManager.GetString("T334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3340() As String
            Get
                Return ResourceManager.GetString("T3340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3341() As String
            Get
                Return ResourceManager.GetString("T3341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3342() As String
            Get
                Return ResourceManager.GetString("T3342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3343() As String
            Get
                Return ResourceManager.GetString("T3343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3344() As String
            Get
                Return ResourceManager.GetString("T3344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3345() As String
            Get
                Return ResourceManager.GetString("T3345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3346() As String
            Get
                Return ResourceManager.GetString("T3346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3347() As String
            Get
                Return ResourceManager.GetString("T3347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3348() As String
            Get
                Return ResourceManager.GetString("T3348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3349() As String
            Get
                Return ResourceManager.GetString("T3349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T335() As String
            Get
                Return ResourceManager.GetString("T335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3350() As String
            Get
                Return ResourceManager.GetString("T3350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3351() As String
            Get
                Return ResourceManager.GetString("T3351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3352() As String
            Get
                Return ResourceManager.GetString("T3352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3353() As String
            Get
                Return ResourceManager.GetString("T3353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3354() As String
            Get
                Return ResourceManager.GetString("T3354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3355() As String
            Get
                Return ResourceManager.GetString("T3355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3356() As String
            Get
                Return ResourceManager.GetString("T3356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3357() As String
            Get
                Return ResourceManager.GetString("T3357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3358() As String
            Get
                Return ResourceManager.GetString("T3358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3359() As String
            Get
                Return ResourceManager.GetString("T3359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3360() As String
            Get
                Return ResourceManager.GetString("T3360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3361() As String
            Get
                Return ResourceManager.GetString("T3361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3362() As String
            Get
                Return ResourceManager.GetString("T3362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3363() As String
            Get
                Return ResourceManager.GetString("T3363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3364() As String
            Get
                Return ResourceManager.GetString("T3364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3365() As String
            Get
                Return ResourceManager.GetString("T3365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3366() As String
            Get
                Return ResourceManager.GetString("T3366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3367() As String
            Get
                Return ResourceManager.GetString("T3367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3368() As String
            Get
                Return ResourceManager.GetString("T3368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3369() As String
            Get
                Return ResourceManager.GetString("T3369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3370() As String
            Get
                Return ResourceManager.GetString("T3370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3371() As String
            Get
                Return ResourceManager.GetString("T3371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3372() As String
            Get
                Return ResourceManager.GetString("T3372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3373() As String
            Get
                Return ResourceManager.GetString("T3373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3374() As String
            Get
                Return ResourceManager.GetString("T3374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3375() As String
            Get
                Return ResourceManager.GetString("T3375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3376() As String
            Get
                Return ResourceManager.GetString("T3376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3377() As String
            Get
                Return ResourceManager.GetString("T3377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3378() As String
            Get
                Return ResourceManager.GetString("T3378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3379() As String
            Get
                Return ResourceManager.GetString("T3379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3380() As String
            Get
                Return ResourceManager.GetString("T3380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3381() As String
            Get
                Return ResourceManager.GetString("T3381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3382() As String
            Get
                Return ResourceManager.GetString("T3382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3383() As String
            Get
                Return ResourceManager.GetString("T3383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3384() As String
            Get
                Return ResourceManager.GetString("T3384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3385() As String
            Get
                Return ResourceManager.GetString("T3385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3386() As String
            Get
                Return ResourceManager.GetString("T3386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3387() As String
            Get
                Return ResourceManager.GetString("T3387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3388() As String
            Get
                Return ResourceManager.GetString("T3388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3389() As String
            Get
                Return ResourceManager.GetString("T3389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3390() As String
            Get
                Return ResourceManager.GetString("T3390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3391() As String
            Get
                Return ResourceManager.GetString("T3391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3392() As String
            Get
                Return ResourceManager.GetString("T3392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3393() As String
            Get
                Return ResourceManager.GetString("T3393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3394() As String
            Get
                Return ResourceManager.GetString("T3394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3395() As String
            Get
                Return ResourceManager.GetString("T3395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3396() As String
            Get
                Return ResourceManager.GetString("T3396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3397() As String
            Get
                Return ResourceManager.GetString("T3397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3398() As String
            Get
                Return ResourceManager.GetString("T3398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3399() As String
            Get
                Return ResourceManager.GetString("T3399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T34() As String
            Get
                Return ResourceManager.GetString("T34", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3400() As String
            Get
                Return ResourceManager.GetString("T3400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3401() As String
            Get
                Return ResourceManager.GetString("T3401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3402() As String
            Get
                Return ResourceManager.GetString("T3402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3403() As String
            Get
                Return ResourceManager.GetString("T3403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3404() As String
            Get
                Return ResourceManager.GetString("T3404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3405() As String
            Get
                Return ResourceManager.GetString("T3405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3406() As String
            Get
                Return ResourceManager.GetString("T3406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3407() As String
            Get
                Return ResourceManager.GetString("T3407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3408() As String
            Get
                Return ResourceManager.GetString("T3408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3409() As String
            Get
                Return ResourceManager.GetString("T3409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3410() As String
            Get
                Return ResourceManager.GetString("T3410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3411() As String
            Get
                Return ResourceManager.GetString("T3411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3412() As String
            Get
                Return ResourceManager.GetString("T3412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3413() As String
            Get
                Return ResourceManager.GetString("T3413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3414() As String
            Get
                Return ResourceManager.GetString("T3414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3415() As String
            Get
                Return ResourceManager.GetString("T3415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3416() As String
            Get
                Return ResourceManager.GetString("T3416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3417() As String
            Get
                Return ResourceManager.GetString("T3417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3418() As String
            Get
                Return ResourceManager.GetString("T3418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3419() As String
            Get
                Return ResourceManager.GetString("T3419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T342() As String
            Get
                Return ResourceManager.GetString("T342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3420() As String
            Get
                Return ResourceManager.GetString("T3420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3421() As String
            Get
                Return ResourceManager.GetString("T3421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3422() As String
            Get
                Return ResourceManager.GetString("T3422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3423() As String
            Get
                Return ResourceManager.GetString("T3423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3424() As String
            Get
                Return ResourceManager.GetString("T3424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3425() As String
            Get
                Return ResourceManager.GetString("T3425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3426() As String
            Get
                Return ResourceManager.GetString("T3426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3427() As String
            Get
                Return ResourceManager.GetString("T3427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3428() As String
            Get
                Return ResourceManager.GetString("T3428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3429() As String
            Get
                Return ResourceManager.GetString("T3429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T343() As String
            Get
                Return ResourceManager.GetString("T343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3430() As String
            Get
                Return ResourceManager.GetString("T3430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3431() As String
            Get
                Return ResourceManager.GetString("T3431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3432() As String
            Get
                Return ResourceManager.GetString("T3432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3433() As String
            Get
                Return ResourceManager.GetString("T3433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3434() As String
            Get
                Return ResourceManager.GetString("T3434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3435() As String
            Get
                Return ResourceManager.GetString("T3435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3436() As String
            Get
                Return ResourceManager.GetString("T3436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3437() As String
            Get
                Return ResourceManager.GetString("T3437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3438() As String
            Get
                Return ResourceManager.GetString("T3438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3439() As String
            Get
                Return ResourceManager.GetString("T3439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3440() As String
            Get
                Return ResourceManager.GetString("T3440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3441() As String
            Get
                Return ResourceManager.GetString("T3441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3442() As String
            Get
                Return ResourceManager.GetString("T3442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3443() As String
            Get
                Return ResourceManager.GetString("T3443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3444() As String
            Get
                Return ResourceManager.GetString("T3444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3445() As String
            Get
                Return ResourceManager.GetString("T3445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3446() As String
            Get
                Return ResourceManager.GetString("T3446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3447() As String
            Get
                Return ResourceManager.GetString("T3447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3448() As String
            Get
                Return ResourceManager.GetString("T3448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3449() As String
            Get
                Return ResourceManager.GetString("T3449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3450() As String
            Get
                Return ResourceManager.GetString("T3450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3451() As String
            Get
                Return ResourceManager.GetString("T3451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3452() As String
            Get
                Return ResourceManager.GetString("T3452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3453() As String
            Get
                Return ResourceManager.GetString("T3453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3454() As String
            Get
                Return ResourceManager.GetString("T3454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3455() As String
            Get
                Return ResourceManager.GetString("T3455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3456() As String
            Get
                Return ResourceManager.GetString("T3456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3457() As String
            Get
                Return ResourceManager.GetString("T3457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3458() As String
            Get
                Return ResourceManager.GetString("T3458", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3459() As String
            Get
                Return ResourceManager.GetString("T3459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3460() As String
            Get
                Return ResourceManager.GetString("T3460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3461() As String
            Get
                Return ResourceManager.GetString("T3461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3462() As String
            Get
                Return ResourceManager.GetString("T3462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3463() As String
            Get
                Return ResourceManager.GetString("T3463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3464() As String
            Get
                Return ResourceManager.GetString("T3464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3465() As String
            Get
                Return ResourceManager.GetString("T3465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3466() As String
            Get
                Return ResourceManager.GetString("T3466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3467() As String
            Get
                Return ResourceManager.GetString("T3467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3468() As String
            Get
                Return ResourceManager.GetString("T3468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3469() As String
            Get
                Return ResourceManager.GetString("T3469", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3470() As String
            Get
                Return ResourceManager.GetString("T3470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3471() As String
            Get
                Return ResourceManager.GetString("T3471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3472() As String
            Get
                Return ResourceManager.GetString("T3472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3473() As String
            Get
                Return ResourceManager.GetString("T3473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3474() As String
            Get
                Return ResourceManager.GetString("T3474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3475() As String
            Get
                Return ResourceManager.GetString("T3475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3476() As String
            Get
                Return ResourceManager.GetString("T3476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3477() As String
            Get
                Return ResourceManager.GetString("T3477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3478() As String
            Get
                Return ResourceManager.GetString("T3478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3479() As String
            Get
                Return ResourceManager.GetString("T3479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3480() As String
            Get
                Return ResourceManager.GetString("T3480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3481() As String
            Get
                Return ResourceManager.GetString("T3481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3482() As String
            Get
                Return ResourceManager.GetString("T3482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3483() As String
            Get
                Return ResourceManager.GetString("T3483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3484() As String
            Get
                Return ResourceManager.GetString("T3484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3485() As String
            Get
                Return ResourceManager.GetString("T3485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3486() As String
            Get
                Return ResourceManager.GetString("T3486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3487() As String
            Get
                Return ResourceManager.GetString("T3487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3488() As String
            Get
                Return ResourceManager.GetString("T3488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3489() As String
            Get
                Return ResourceManager.GetString("T3489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3490() As String
            Get
                Return ResourceManager.GetString("T3490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3491() As String
            Get
                Return ResourceManager.GetString("T3491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3492() As String
            Get
                Return ResourceManager.GetString("T3492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3493() As String
            Get
                Return ResourceManager.GetString("T3493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3494() As String
            Get
                Return ResourceManager.GetString("T3494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3495() As String
            Get
                Return ResourceManager.GetString("T3495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3496() As String
            Get
                Return ResourceManager.GetString("T3496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3497() As String
            Get
                Return ResourceManager.GetString("T3497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3499() As String
            Get
                Return ResourceManager.GetString("T3499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T35() As String
            Get
                Return ResourceManager.GetString("T35", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T350() As String
            Get
                Return ResourceManager.GetString("T350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3500() As String
            Get
                Return ResourceManager.GetString("T3500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3501() As String
            Get
                Return ResourceManager.GetString("T3501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3502() As String
            Get
                Return ResourceManager.GetString("T3502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3503() As String
            Get
                Return ResourceManager.GetString("T3503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3504() As String
            Get
                Return ResourceManager.GetString("T3504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3505() As String
            Get
                Return ResourceManager.GetString("T3505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3506() As String
            Get
                Return ResourceManager.GetString("T3506", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3507() As String
            Get
                Return ResourceManager.GetString("T3507", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3508() As String
            Get
                Return ResourceManager.GetString("T3508", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3509() As String
            Get
                Return ResourceManager.GetString("T3509", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T351() As String
            Get
                Return ResourceManager.GetString("T351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3510() As String
            Get
                Return ResourceManager.GetString("T3510", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3511() As String
            Get
                Return ResourceManager.GetString("T3511", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3512() As String
            Get
                Return ResourceManager.GetString("T3512", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3513() As String
            Get
                Return ResourceManager.GetString("T3513", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3514() As String
            Get
                Return ResourceManager.GetString("T3514", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3515() As String
            Get
                Return ResourceManager.GetString("T3515", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3516() As String
            Get
                Return ResourceManager.GetString("T3516", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3517() As String
            Get
                Return ResourceManager.GetString("T3517", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3518() As String
            Get
                Return ResourceManager.GetString("T3518", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3519() As String
            Get
                Return ResourceManager.GetString("T3519", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T352() As String
            Get
                Return ResourceManager.GetString("T352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3520() As String
            Get
                Return ResourceManager.GetString("T3520", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3521() As String
            Get
                Return ResourceManager.GetString("T3521", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3522() As String
            Get
                Return ResourceManager.GetString("T3522", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3523() As String
            Get
                Return ResourceManager.GetString("T3523", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3524() As String
            Get
                Return ResourceManager.GetString("T3524", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3525() As String
            Get
                Return ResourceManager.GetString("T3525", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3526() As String
            Get
                Return ResourceManager.GetString("T3526", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3527() As String
            Get
                Return ResourceManager.GetString("T3527", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3528() As String
            Get
                Return ResourceManager.GetString("T3528", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
