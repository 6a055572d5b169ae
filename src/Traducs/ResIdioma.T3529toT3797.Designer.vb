Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T3529() As String
            Get
                Return ResourceManager.GetString("T3529", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3530() As String
            Get
                Return ResourceManager.GetString("T3530", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3531() As String
            Get
                Return ResourceManager.GetString("T3531", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3532() As String
            Get
                Return ResourceManager.GetString("T3532", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3533() As String
            Get
                Return ResourceManager.GetString("T3533", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3534() As String
            Get
                Return ResourceManager.GetString("T3534", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3535() As String
            Get
                Return ResourceManager.GetString("T3535", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3536() As String
            Get
                Return ResourceManager.GetString("T3536", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3537() As String
            Get
                Return ResourceManager.GetString("T3537", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3538() As String
            Get
                Return ResourceManager.GetString("T3538", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3539() As String
            Get
                Return ResourceManager.GetString("T3539", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3540() As String
            Get
                Return ResourceManager.GetString("T3540", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3541() As String
            Get
                Return ResourceManager.GetString("T3541", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3542() As String
            Get
                Return ResourceManager.GetString("T3542", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3543() As String
            Get
                Return ResourceManager.GetString("T3543", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3544() As String
            Get
                Return ResourceManager.GetString("T3544", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3545() As String
            Get
                Return ResourceManager.GetString("T3545", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3546() As String
            Get
                Return ResourceManager.GetString("T3546", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3547() As String
            Get
                Return ResourceManager.GetString("T3547", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3548() As String
            Get
                Return ResourceManager.GetString("T3548", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3549() As String
            Get
                Return ResourceManager.GetString("T3549", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3550() As String
            Get
                Return ResourceManager.GetString("T3550", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3552() As String
            Get
                Return ResourceManager.GetString("T3552", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3553() As String
            Get
                Return ResourceManager.GetString("T3553", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3554() As String
            Get
                Return ResourceManager.GetString("T3554", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3555() As String
            Get
                Return ResourceManager.GetString("T3555", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3556() As String
            Get
                Return ResourceManager.GetString("T3556", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3557() As String
            Get
                Return ResourceManager.GetString("T3557", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3558() As String
            Get
                Return ResourceManager.GetString("T3558", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3560() As String
            Get
                Return ResourceManager.GetString("T3560", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3561() As String
            Get
                Return ResourceManager.GetString("T3561", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3562() As String
            Get
                Return ResourceManager.GetString("T3562", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3563() As String
            Get
                Return ResourceManager.GetString("T3563", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3564() As String
            Get
                Return ResourceManager.GetString("T3564", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3565() As String
            Get
                Return ResourceManager.GetString("T3565", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3567() As String
            Get
                Return ResourceManager.GetString("T3567", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3568() As String
            Get
                Return ResourceManager.GetString("T3568", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3569() As String
            Get
                Return ResourceManager.GetString("T3569", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3570() As String
            Get
                Return ResourceManager.GetString("T3570", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3571() As String
            Get
                Return ResourceManager.GetString("T3571", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3572() As String
            Get
                Return ResourceManager.GetString("T3572", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3573() As String
            Get
                Return ResourceManager.GetString("T3573", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3575() As String
            Get
                Return ResourceManager.GetString("T3575", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3576() As String
            Get
                Return ResourceManager.GetString("T3576", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3577() As String
            Get
                Return ResourceManager.GetString("T3577", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3578() As String
            Get
                Return ResourceManager.GetString("T3578", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3579() As String
            Get
                Return ResourceManager.GetString("T3579", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3580() As String
            Get
                Return ResourceManager.GetString("T3580", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3581() As String
            Get
                Return ResourceManager.GetString("T3581", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3582() As String
            Get
                Return ResourceManager.GetString("T3582", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3583() As String
            Get
                Return ResourceManager.GetString("T3583", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3584() As String
            Get
                Return ResourceManager.GetString("T3584", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3585() As String
            Get
                Return ResourceManager.GetString("T3585", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3586() As String
            Get
                Return ResourceManager.GetString("T3586", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3587() As String
            Get
                Return ResourceManager.GetString("T3587", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3588() As String
            Get
                Return ResourceManager.GetString("T3588", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3589() As String
            Get
                Return ResourceManager.GetString("T3589", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T359() As String
            Get
                Return ResourceManager.GetString("T359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3590() As String
            Get
                Return ResourceManager.GetString("T3590", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3591() As String
            Get
                Return ResourceManager.GetString("T3591", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3592() As String
            Get
                Return ResourceManager.GetString("T3592", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3593() As String
            Get
                Return ResourceManager.GetString("T3593", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3594() As String
            Get
                Return ResourceManager.GetString("T3594", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3595() As String
            Get
                Return ResourceManager.GetString("T3595", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3596() As String
            Get
                Return ResourceManager.GetString("T3596", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3597() As String
            Get
                Return ResourceManager.GetString("T3597", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3598() As String
            Get
                Return ResourceManager.GetString("T3598", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3599() As String
            Get
                Return ResourceManager.GetString("T3599", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T36() As String
            Get
                Return ResourceManager.GetString("T36", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T360() As String
            Get
                Return ResourceManager.GetString("T360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3600() As String
            Get
                Return ResourceManager.GetString("T3600", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3601() As String
            Get
                Return ResourceManager.GetString("T3601", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3602() As String
            Get
                Return ResourceManager.GetString("T3602", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3603() As String
            Get
                Return ResourceManager.GetString("T3603", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3604() As String
            Get
                Return ResourceManager.GetString("T3604", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3605() As String
            Get
                Return ResourceManager.GetString("T3605", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3606() As String
            Get
                Return ResourceManager.GetString("T3606", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3607() As String
            Get
                Return ResourceManager.GetString("T3607", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3608() As String
            Get
                Return ResourceManager.GetString("T3608", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3609() As String
            Get
                Return ResourceManager.GetString("T3609", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T361() As String
            Get
                Return ResourceManager.GetString("T361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3610() As String
            Get
                Return ResourceManager.GetString("T3610", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3611() As String
            Get
                Return ResourceManager.GetString("T3611", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3612() As String
            Get
                Return ResourceManager.GetString("T3612", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3613() As String
            Get
                Return ResourceManager.GetString("T3613", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3614() As String
            Get
                Return ResourceManager.GetString("T3614", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3615() As String
            Get
                Return ResourceManager.GetString("T3615", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3616() As String
            Get
                Return ResourceManager.GetString("T3616", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3617() As String
            Get
                Return ResourceManager.GetString("T3617", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3618() As String
            Get
                Return ResourceManager.GetString("T3618", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3619() As String
            Get
                Return ResourceManager.GetString("T3619", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T362() As String
            Get
                Return ResourceManager.GetString("T362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3620() As String
            Get
                Return ResourceManager.GetString("T3620", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3621() As String
            Get
                Return ResourceManager.GetString("T3621", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3622() As String
            Get
                Return ResourceManager.GetString("T3622", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3623() As String
            Get
                Return ResourceManager.GetString("T3623", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3624() As String
            Get
                Return ResourceManager.GetString("T3624", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3625() As String
            Get
                Return ResourceManager.GetString("T3625", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3626() As String
            Get
                Return ResourceManager.GetString("T3626", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3627() As String
            Get
                Return ResourceManager.GetString("T3627", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3628() As String
            Get
                Return ResourceManager.GetString("T3628", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3629() As String
            Get
                Return ResourceManager.GetString("T3629", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T363() As String
            Get
                Return ResourceManager.GetString("T363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3630() As String
            Get
                Return ResourceManager.GetString("T3630", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3631() As String
            Get
                Return ResourceManager.GetString("T3631", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3632() As String
            Get
                Return ResourceManager.GetString("T3632", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3633() As String
            Get
                Return ResourceManager.GetString("T3633", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3634() As String
            Get
                Return ResourceManager.GetString("T3634", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3635() As String
            Get
                Return ResourceManager.GetString("T3635", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3636() As String
            Get
                Return ResourceManager.GetString("T3636", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3637() As String
            Get
                Return ResourceManager.GetString("T3637", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3638() As String
            Get
                Return ResourceManager.GetString("T3638", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3639() As String
            Get
                Return ResourceManager.GetString("T3639", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T364() As String
            Get
                Return ResourceManager.GetString("T364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3640() As String
            Get
                Return ResourceManager.GetString("T3640", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3641() As String
            Get
                Return ResourceManager.GetString("T3641", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3642() As String
            Get
                Return ResourceManager.GetString("T3642", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3643() As String
            Get
                Return ResourceManager.GetString("T3643", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3644() As String
            Get
                Return ResourceManager.GetString("T3644", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3645() As String
            Get
                Return ResourceManager.GetString("T3645", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3646() As String
            Get
                Return ResourceManager.GetString("T3646", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3647() As String
            Get
                Return ResourceManager.GetString("T3647", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3648() As String
            Get
                Return ResourceManager.GetString("T3648", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3649() As String
            Get
                Return ResourceManager.GetString("T3649", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T365() As String
            Get
                Return ResourceManager.GetString("T365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3650() As String
            Get
                Return ResourceManager.GetString("T3650", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3651() As String
            Get
                Return ResourceManager.GetString("T3651", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3652() As String
            Get
                Return ResourceManager.GetString("T3652", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3653() As String
            Get
                Return ResourceManager.GetString("T3653", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3654() As String
            Get
                Return ResourceManager.GetString("T3654", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3655() As String
            Get
                Return ResourceManager.GetString("T3655", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3656() As String
            Get
                Return ResourceManager.GetString("T3656", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3657() As String
            Get
                Return ResourceManager.GetString("T3657", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3658() As String
            Get
                Return ResourceManager.GetString("T3658", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3659() As String
            Get
                Return ResourceManager.GetString("T3659", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T366() As String
            Get
                Return ResourceManager.GetString("T366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3660() As String
            Get
                Return ResourceManager.GetString("T3660", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3661() As String
            Get
                Return ResourceManager.GetString("T3661", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3662() As String
            Get
                Return ResourceManager.GetString("T3662", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3663() As String
            Get
                Return ResourceManager.GetString("T3663", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3664() As String
            Get
                Return ResourceManager.GetString("T3664", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3665() As String
            Get
                Return ResourceManager.GetString("T3665", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3666() As String
            Get
                Return ResourceManager.GetString("T3666", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3667() As String
            Get
                Return ResourceManager.GetString("T3667", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3668() As String
            Get
                Return ResourceManager.GetString("T3668", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3669() As String
            Get
                Return ResourceManager.GetString("T3669", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T367() As String
            Get
                Return ResourceManager.GetString("T367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3670() As String
            Get
                Return ResourceManager.GetString("T3670", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3671() As String
            Get
                Return ResourceManager.GetString("T3671", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3672() As String
            Get
                Return ResourceManager.GetString("T3672", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3673() As String
            Get
                Return ResourceManager.GetString("T3673", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3674() As String
            Get
                Return ResourceManager.GetString("T3674", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3675() As String
            Get
                Return ResourceManager.GetString("T3675", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3676() As String
            Get
                Return ResourceManager.GetString("T3676", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3677() As String
            Get
                Return ResourceManager.GetString("T3677", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3678() As String
            Get
                Return ResourceManager.GetString("T3678", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3679() As String
            Get
                Return ResourceManager.GetString("T3679", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T368() As String
            Get
                Return ResourceManager.GetString("T368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3680() As String
            Get
                Return ResourceManager.GetString("T3680", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3681() As String
            Get
                Return ResourceManager.GetString("T3681", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3682() As String
            Get
                Return ResourceManager.GetString("T3682", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3683() As String
            Get
                Return ResourceManager.GetString("T3683", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3684() As String
            Get
                Return ResourceManager.GetString("T3684", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3685() As String
            Get
                Return ResourceManager.GetString("T3685", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3686() As String
            Get
                Return ResourceManager.GetString("T3686", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3687() As String
            Get
                Return ResourceManager.GetString("T3687", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3688() As String
            Get
                Return ResourceManager.GetString("T3688", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3689() As String
            Get
                Return ResourceManager.GetString("T3689", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T369() As String
            Get
                Return ResourceManager.GetString("T369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3690() As String
            Get
                Return ResourceManager.GetString("T3690", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3691() As String
            Get
                Return ResourceManager.GetString("T3691", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3692() As String
            Get
                Return ResourceManager.GetString("T3692", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3693() As String
            Get
                Return ResourceManager.GetString("T3693", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3694() As String
            Get
                Return ResourceManager.GetString("T3694", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3695() As String
            Get
                Return ResourceManager.GetString("T3695", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3696() As String
            Get
                Return ResourceManager.GetString("T3696", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3697() As String
            Get
                Return ResourceManager.GetString("T3697", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3698() As String
            Get
                Return ResourceManager.GetString("T3698", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3699() As String
            Get
                Return ResourceManager.GetString("T3699", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T37() As String
            Get
                Return ResourceManager.GetString("T37", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T370() As String
            Get
                Return ResourceManager.GetString("T370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3700() As String
            Get
                Return ResourceManager.GetString("T3700", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3701() As String
            Get
                Return ResourceManager.GetString("T3701", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3702() As String
            Get
                Return ResourceManager.GetString("T3702", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3703() As String
            Get
                Return ResourceManager.GetString("T3703", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3704() As String
            Get
                Return ResourceManager.GetString("T3704", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3705() As String
            Get
                Return ResourceManager.GetString("T3705", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3706() As String
            Get
                Return ResourceManager.GetString("T3706", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3707() As String
            Get
                Return ResourceManager.GetString("T3707", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3708() As String
            Get
                Return ResourceManager.GetString("T3708", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3709() As String
            Get
                Return ResourceManager.GetString("T3709", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T371() As String
            Get
                Return ResourceManager.GetString("T371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3710() As String
            Get
                Return ResourceManager.GetString("T3710", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3711() As String
            Get
                Return ResourceManager.GetString("T3711", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3712() As String
            Get
                Return ResourceManager.GetString("T3712", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3713() As String
            Get
                Return ResourceManager.GetString("T3713", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3714() As String
            Get
                Return ResourceManager.GetString("T3714", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3715() As String
            Get
                Return ResourceManager.GetString("T3715", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3716() As String
            Get
                Return ResourceManager.GetString("T3716", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3717() As String
            Get
                Return ResourceManager.GetString("T3717", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3718() As String
            Get
                Return ResourceManager.GetString("T3718", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3719() As String
            Get
                Return ResourceManager.GetString("T3719", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3720() As String
            Get
                Return ResourceManager.GetString("T3720", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3721() As String
            Get
                Return ResourceManager.GetString("T3721", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3722() As String
            Get
                Return ResourceManager.GetString("T3722", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3723() As String
            Get
                Return ResourceManager.GetString("T3723", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3724() As String
            Get
                Return ResourceManager.GetString("T3724", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3725() As String
            Get
                Return ResourceManager.GetString("T3725", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3726() As String
            Get
                Return ResourceManager.GetString("T3726", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3727() As String
            Get
                Return ResourceManager.GetString("T3727", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3728() As String
            Get
                Return ResourceManager.GetString("T3728", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3729() As String
            Get
                Return ResourceManager.GetString("T3729", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3730() As String
            Get
                Return ResourceManager.GetString("T3730", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3731() As String
            Get
                Return ResourceManager.GetString("T3731", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3732() As String
            Get
                Return ResourceManager.GetString("T3732", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3733() As String
            Get
                Return ResourceManager.GetString("T3733", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3734() As String
            Get
                Return ResourceManager.GetString("T3734", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3735() As String
            Get
                Return ResourceManager.GetString("T3735", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3736() As String
            Get
                Return ResourceManager.GetString("T3736", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3737() As String
            Get
                Return ResourceManager.GetString("T3737", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3738() As String
            Get
                Return ResourceManager.GetString("T3738", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3739() As String
            Get
                Return ResourceManager.GetString("T3739", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T374() As String
            Get
                Return ResourceManager.GetString("T374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3740() As String
            Get
                Return ResourceManager.GetString("T3740", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3741() As String
            Get
                Return ResourceManager.GetString("T3741", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3742() As String
            Get
                Return ResourceManager.GetString("T3742", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3743() As String
            Get
                Return ResourceManager.GetString("T3743", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3744() As String
            Get
                Return ResourceManager.GetString("T3744", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3745() As String
            Get
                Return ResourceManager.GetString("T3745", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3746() As String
            Get
                Return ResourceManager.GetString("T3746", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3747() As String
            Get
                Return ResourceManager.GetString("T3747", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3748() As String
            Get
                Return ResourceManager.GetString("T3748", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3749() As String
            Get
                Return ResourceManager.GetString("T3749", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T375() As String
            Get
                Return ResourceManager.GetString("T375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3750() As String
            Get
                Return ResourceManager.GetString("T3750", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3751() As String
            Get
                Return ResourceManager.GetString("T3751", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3752() As String
            Get
                Return ResourceManager.GetString("T3752", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3753() As String
            Get
                Return ResourceManager.GetString("T3753", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3754() As String
            Get
                Return ResourceManager.GetString("T3754", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3755() As String
            Get
                Return ResourceManager.GetString("T3755", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3756() As String
            Get
                Return ResourceManager.GetString("T3756", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3757() As String
            Get
                Return ResourceManager.GetString("T3757", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3758() As String
            Get
                Return ResourceManager.GetString("T3758", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3759() As String
            Get
                Return ResourceManager.GetString("T3759", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T376() As String
            Get
                Return ResourceManager.GetString("T376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3760() As String
            Get
                Return ResourceManager.GetString("T3760", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3761() As String
            Get
                Return ResourceManager.GetString("T3761", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3762() As String
            Get
                Return ResourceManager.GetString("T3762", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3763() As String
            Get
                Return ResourceManager.GetString("T3763", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3764() As String
            Get
                Return ResourceManager.GetString("T3764", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3765() As String
            Get
                Return ResourceManager.GetString("T3765", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3766() As String
            Get
                Return ResourceManager.GetString("T3766", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3767() As String
            Get
                Return ResourceManager.GetString("T3767", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3768() As String
            Get
                Return ResourceManager.GetString("T3768", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3769() As String
            Get
                Return ResourceManager.GetString("T3769", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T377() As String
            Get
                Return ResourceManager.GetString("T377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3770() As String
            Get
                Return ResourceManager.GetString("T3770", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3771() As String
            Get
                Return ResourceManager.GetString("T3771", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3772() As String
            Get
                Return ResourceManager.GetString("T3772", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3773() As String
            Get
                Return ResourceManager.GetString("T3773", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3774() As String
            Get
                Return ResourceManager.GetString("T3774", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3775() As String
            Get
                Return ResourceManager.GetString("T3775", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3776() As String
            Get
                Return ResourceManager.GetString("T3776", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3777() As String
            Get
                Return ResourceManager.GetString("T3777", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3778() As String
            Get
                Return ResourceManager.GetString("T3778", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3779() As String
            Get
                Return ResourceManager.GetString("T3779", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T378() As String
            Get
                Return ResourceManager.GetString("T378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3780() As String
            Get
                Return ResourceManager.GetString("T3780", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3781() As String
            Get
                Return ResourceManager.GetString("T3781", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3782() As String
            Get
                Return ResourceManager.GetString("T3782", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3783() As String
            Get
                Return ResourceManager.GetString("T3783", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3784() As String
            Get
                Return ResourceManager.GetString("T3784", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3785() As String
            Get
                Return ResourceManager.GetString("T3785", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3786() As String
            Get
                Return ResourceManager.GetString("T3786", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3787() As String
            Get
                Return ResourceManager.GetString("T3787", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3788() As String
            Get
                Return ResourceManager.GetString("T3788", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3789() As String
            Get
                Return ResourceManager.GetString("T3789", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T379() As String
            Get
                Return ResourceManager.GetString("T379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3790() As String
            Get
                Return ResourceManager.GetString("T3790", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3791() As String
            Get
                Return ResourceManager.GetString("T3791", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3792() As String
            Get
                Return ResourceManager.GetString("T3792", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3793() As String
            Get
                Return ResourceManager.GetString("T3793", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3794() As String
            Get
                Return ResourceManager.GetString("T3794", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3795() As String
            Get
                Return ResourceManager.GetString("T3795", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3796() As String
            Get
                Return ResourceManager.GetString("T3796", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3797() As String
            Get
                Return ResourceManager.GetString("T3797", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
