Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T3799() As String
            Get
                Return ResourceManager.GetString("T3799", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T38() As String
            Get
                Return ResourceManager.GetString("T38", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T380() As String
            Get
                Return ResourceManager.GetString("T380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3800() As String
            Get
                Return ResourceManager.GetString("T3800", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3801() As String
            Get
                Return ResourceManager.GetString("T3801", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3802() As String
            Get
                Return ResourceManager.GetString("T3802", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3803() As String
            Get
                Return ResourceManager.GetString("T3803", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3804() As String
            Get
                Return ResourceManager.GetString("T3804", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3805() As String
            Get
                Return ResourceManager.GetString("T3805", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3806() As String
            Get
                Return ResourceManager.GetString("T3806", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3807() As String
            Get
                Return ResourceManager.GetString("T3807", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3808() As String
            Get
                Return ResourceManager.GetString("T3808", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3809() As String
            Get
                Return ResourceManager.GetString("T3809", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T381() As String
            Get
                Return ResourceManager.GetString("T381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3810() As String
            Get
                Return ResourceManager.GetString("T3810", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3811() As String
            Get
                Return ResourceManager.GetString("T3811", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3812() As String
            Get
                Return ResourceManager.GetString("T3812", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3813() As String
            Get
                Return ResourceManager.GetString("T3813", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3814() As String
            Get
                Return ResourceManager.GetString("T3814", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3815() As String
            Get
                Return ResourceManager.GetString("T3815", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3816() As String
            Get
                Return ResourceManager.GetString("T3816", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3817() As String
            Get
                Return ResourceManager.GetString("T3817", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3818() As String
            Get
                Return ResourceManager.GetString("T3818", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3819() As String
            Get
                Return ResourceManager.GetString("T3819", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T382() As String
            Get
                Return ResourceManager.GetString("T382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3820() As String
            Get
                Return ResourceManager.GetString("T3820", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3821() As String
            Get
                Return ResourceManager.GetString("T3821", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3822() As String
            Get
                Return ResourceManager.GetString("T3822", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3823() As String
            Get
                Return ResourceManager.GetString("T3823", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3824() As String
            Get
                Return ResourceManager.GetString("T3824", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3825() As String
            Get
                Return ResourceManager.GetString("T3825", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3826() As String
            Get
                Return ResourceManager.GetString("T3826", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3827() As String
            Get
                Return ResourceManager.GetString("T3827", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3828() As String
            Get
                Return ResourceManager.GetString("T3828", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3829() As String
            Get
                Return ResourceManager.GetString("T3829", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T383() As String
            Get
                Return ResourceManager.GetString("T383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3830() As String
            Get
                Return ResourceManager.GetString("T3830", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3831() As String
            Get
                Return ResourceManager.GetString("T3831", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3832() As String
            Get
                Return ResourceManager.GetString("T3832", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3833() As String
            Get
                Return ResourceManager.GetString("T3833", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3834() As String
            Get
                Return ResourceManager.GetString("T3834", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3835() As String
            Get
                Return ResourceManager.GetString("T3835", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3836() As String
            Get
                Return ResourceManager.GetString("T3836", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3837() As String
            Get
                Return ResourceManager.GetString("T3837", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3838() As String
            Get
                Return ResourceManager.GetString("T3838", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3839() As String
            Get
                Return ResourceManager.GetString("T3839", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T384() As String
            Get
                Return ResourceManager.GetString("T384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3840() As String
            Get
                Return ResourceManager.GetString("T3840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3841() As String
            Get
                Return ResourceManager.GetString("T3841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3842() As String
            Get
                Return ResourceManager.GetString("T3842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3843() As String
            Get
                Return ResourceManager.GetString("T3843", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3844() As String
            Get
                Return ResourceManager.GetString("T3844", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3845() As String
            Get
                Return ResourceManager.GetString("T3845", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3846() As String
            Get
                Return ResourceManager.GetString("T3846", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3847() As String
            Get
                Return ResourceManager.GetString("T3847", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3848() As String
            Get
                Return ResourceManager.GetString("T3848", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3849() As String
            Get
                Return ResourceManager.GetString("T3849", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T385() As String
            Get
                Return ResourceManager.GetString("T385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3850() As String
            Get
                Return ResourceManager.GetString("T3850", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3851() As String
            Get
                Return ResourceManager.GetString("T3851", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3852() As String
            Get
                Return ResourceManager.GetString("T3852", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3853() As String
            Get
                Return ResourceManager.GetString("T3853", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3854() As String
            Get
                Return ResourceManager.GetString("T3854", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3855() As String
            Get
                Return ResourceManager.GetString("T3855", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3856() As String
            Get
                Return ResourceManager.GetString("T3856", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3857() As String
            Get
                Return ResourceManager.GetString("T3857", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3858() As String
            Get
                Return ResourceManager.GetString("T3858", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3859() As String
            Get
                Return ResourceManager.GetString("T3859", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T386() As String
            Get
                Return ResourceManager.GetString("T386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3860() As String
            Get
                Return ResourceManager.GetString("T3860", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3861() As String
            Get
                Return ResourceManager.GetString("T3861", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3862() As String
            Get
                Return ResourceManager.GetString("T3862", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3863() As String
            Get
                Return ResourceManager.GetString("T3863", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3864() As String
            Get
                Return ResourceManager.GetString("T3864", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3865() As String
            Get
                Return ResourceManager.GetString("T3865", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3866() As String
            Get
                Return ResourceManager.GetString("T3866", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3867() As String
            Get
                Return ResourceManager.GetString("T3867", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3868() As String
            Get
                Return ResourceManager.GetString("T3868", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3869() As String
            Get
                Return ResourceManager.GetString("T3869", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T387() As String
            Get
                Return ResourceManager.GetString("T387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3870() As String
            Get
                Return ResourceManager.GetString("T3870", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3871() As String
            Get
                Return ResourceManager.GetString("T3871", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3872() As String
            Get
                Return ResourceManager.GetString("T3872", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3873() As String
            Get
                Return ResourceManager.GetString("T3873", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3874() As String
            Get
                Return ResourceManager.GetString("T3874", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3875() As String
            Get
                Return ResourceManager.GetString("T3875", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3876() As String
            Get
                Return ResourceManager.GetString("T3876", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3877() As String
            Get
                Return ResourceManager.GetString("T3877", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3878() As String
            Get
                Return ResourceManager.GetString("T3878", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3879() As String
            Get
                Return ResourceManager.GetString("T3879", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T388() As String
            Get
                Return ResourceManager.GetString("T388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3880() As String
            Get
                Return ResourceManager.GetString("T3880", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3881() As String
            Get
                Return ResourceManager.GetString("T3881", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3882() As String
            Get
                Return ResourceManager.GetString("T3882", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3883() As String
            Get
                Return ResourceManager.GetString("T3883", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3884() As String
            Get
                Return ResourceManager.GetString("T3884", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3885() As String
            Get
                Return ResourceManager.GetString("T3885", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3886() As String
            Get
                Return ResourceManager.GetString("T3886", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3887() As String
            Get
                Return ResourceManager.GetString("T3887", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3888() As String
            Get
                Return ResourceManager.GetString("T3888", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3889() As String
            Get
                Return ResourceManager.GetString("T3889", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T389() As String
            Get
                Return ResourceManager.GetString("T389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3890() As String
            Get
                Return ResourceManager.GetString("T3890", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3891() As String
            Get
                Return ResourceManager.GetString("T3891", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3892() As String
            Get
                Return ResourceManager.GetString("T3892", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3893() As String
            Get
                Return ResourceManager.GetString("T3893", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3894() As String
            Get
                Return ResourceManager.GetString("T3894", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3895() As String
            Get
                Return ResourceManager.GetString("T3895", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3896() As String
            Get
                Return ResourceManager.GetString("T3896", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3897() As String
            Get
                Return ResourceManager.GetString("T3897", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3898() As String
            Get
                Return ResourceManager.GetString("T3898", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3899() As String
            Get
                Return ResourceManager.GetString("T3899", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T39() As String
            Get
                Return ResourceManager.GetString("T39", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T390() As String
            Get
                Return ResourceManager.GetString("T390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3900() As String
            Get
                Return ResourceManager.GetString("T3900", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3901() As String
            Get
                Return ResourceManager.GetString("T3901", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3902() As String
            Get
                Return ResourceManager.GetString("T3902", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3903() As String
            Get
                Return ResourceManager.GetString("T3903", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3904() As String
            Get
                Return ResourceManager.GetString("T3904", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3905() As String
            Get
                Return ResourceManager.GetString("T3905", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3906() As String
            Get
                Return ResourceManager.GetString("T3906", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3907() As String
            Get
                Return ResourceManager.GetString("T3907", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3908() As String
            Get
                Return ResourceManager.GetString("T3908", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3909() As String
            Get
                Return ResourceManager.GetString("T3909", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T391() As String
            Get
                Return ResourceManager.GetString("T391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3910() As String
            Get
                Return ResourceManager.GetString("T3910", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3911() As String
            Get
                Return ResourceManager.GetString("T3911", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3912() As String
            Get
                Return ResourceManager.GetString("T3912", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3913() As String
            Get
                Return ResourceManager.GetString("T3913", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3914() As String
            Get
                Return ResourceManager.GetString("T3914", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3915() As String
            Get
                Return ResourceManager.GetString("T3915", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3916() As String
            Get
                Return ResourceManager.GetString("T3916", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3917() As String
            Get
                Return ResourceManager.GetString("T3917", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3918() As String
            Get
                Return ResourceManager.GetString("T3918", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3919() As String
            Get
                Return ResourceManager.GetString("T3919", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T392() As String
            Get
                Return ResourceManager.GetString("T392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3920() As String
            Get
                Return ResourceManager.GetString("T3920", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3921() As String
            Get
                Return ResourceManager.GetString("T3921", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3922() As String
            Get
                Return ResourceManager.GetString("T3922", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3923() As String
            Get
                Return ResourceManager.GetString("T3923", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3924() As String
            Get
                Return ResourceManager.GetString("T3924", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3925() As String
            Get
                Return ResourceManager.GetString("T3925", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3926() As String
            Get
                Return ResourceManager.GetString("T3926", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3927() As String
            Get
                Return ResourceManager.GetString("T3927", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3928() As String
            Get
                Return ResourceManager.GetString("T3928", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3929() As String
            Get
                Return ResourceManager.GetString("T3929", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T393() As String
            Get
                Return ResourceManager.GetString("T393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3930() As String
            Get
                Return ResourceManager.GetString("T3930", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3931() As String
            Get
                Return ResourceManager.GetString("T3931", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3932() As String
            Get
                Return ResourceManager.GetString("T3932", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3933() As String
            Get
                Return ResourceManager.GetString("T3933", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3934() As String
            Get
                Return ResourceManager.GetString("T3934", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3935() As String
            Get
                Return ResourceManager.GetString("T3935", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3936() As String
            Get
                Return ResourceManager.GetString("T3936", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3937() As String
            Get
                Return ResourceManager.GetString("T3937", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3938() As String
            Get
                Return ResourceManager.GetString("T3938", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3939() As String
            Get
                Return ResourceManager.GetString("T3939", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T394() As String
            Get
                Return ResourceManager.GetString("T394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3940() As String
            Get
                Return ResourceManager.GetString("T3940", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3941() As String
            Get
                Return ResourceManager.GetString("T3941", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3942() As String
            Get
                Return ResourceManager.GetString("T3942", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3943() As String
            Get
                Return ResourceManager.GetString("T3943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3944() As String
            Get
                Return ResourceManager.GetString("T3944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3945() As String
            Get
                Return ResourceManager.GetString("T3945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3946() As String
            Get
                Return ResourceManager.GetString("T3946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3947() As String
            Get
                Return ResourceManager.GetString("T3947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3948() As String
            Get
                Return ResourceManager.GetString("T3948", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3949() As String
            Get
                Return ResourceManager.GetString("T3949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T395() As String
            Get
                Return ResourceManager.GetString("T395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3950() As String
            Get
                Return ResourceManager.GetString("T3950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3951() As String
            Get
                Return ResourceManager.GetString("T3951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3952() As String
            Get
                Return ResourceManager.GetString("T3952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3953() As String
            Get
                Return ResourceManager.GetString("T3953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3954() As String
            Get
                Return ResourceManager.GetString("T3954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3955() As String
            Get
                Return ResourceManager.GetString("T3955", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3956() As String
            Get
                Return ResourceManager.GetString("T3956", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3957() As String
            Get
                Return ResourceManager.GetString("T3957", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3958() As String
            Get
                Return ResourceManager.GetString("T3958", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3959() As String
            Get
                Return ResourceManager.GetString("T3959", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T396() As String
            Get
                Return ResourceManager.GetString("T396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3960() As String
            Get
                Return ResourceManager.GetString("T3960", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3961() As String
            Get
                Return ResourceManager.GetString("T3961", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3962() As String
            Get
                Return ResourceManager.GetString("T3962", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3963() As String
            Get
                Return ResourceManager.GetString("T3963", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3964() As String
            Get
                Return ResourceManager.GetString("T3964", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3965() As String
            Get
                Return ResourceManager.GetString("T3965", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3966() As String
            Get
                Return ResourceManager.GetString("T3966", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3967() As String
            Get
                Return ResourceManager.GetString("T3967", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3968() As String
            Get
                Return ResourceManager.GetString("T3968", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3969() As String
            Get
                Return ResourceManager.GetString("T3969", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T397() As String
            Get
                Return ResourceManager.GetString("T397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3970() As String
            Get
                Return ResourceManager.GetString("T3970", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3971() As String
            Get
                Return ResourceManager.GetString("T3971", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3972() As String
            Get
                Return ResourceManager.GetString("T3972", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3973() As String
            Get
                Return ResourceManager.GetString("T3973", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3974() As String
            Get
                Return ResourceManager.GetString("T3974", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3975() As String
            Get
                Return ResourceManager.GetString("T3975", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3976() As String
            Get
                Return ResourceManager.GetString("T3976", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3977() As String
            Get
                Return ResourceManager.GetString("T3977", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3978() As String
            Get
                Return ResourceManager.GetString("T3978", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3979() As String
            Get
                Return ResourceManager.GetString("T3979", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T398() As String
            Get
                Return ResourceManager.GetString("T398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3980() As String
            Get
                Return ResourceManager.GetString("T3980", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3981() As String
            Get
                Return ResourceManager.GetString("T3981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3982() As String
            Get
                Return ResourceManager.GetString("T3982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3983() As String
            Get
                Return ResourceManager.GetString("T3983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3984() As String
            Get
                Return ResourceManager.GetString("T3984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3985() As String
            Get
                Return ResourceManager.GetString("T3985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3986() As String
            Get
                Return ResourceManager.GetString("T3986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3987() As String
            Get
                Return ResourceManager.GetString("T3987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3988() As String
            Get
                Return ResourceManager.GetString("T3988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3989() As String
            Get
                Return ResourceManager.GetString("T3989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T399() As String
            Get
                Return ResourceManager.GetString("T399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3990() As String
            Get
                Return ResourceManager.GetString("T3990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3991() As String
            Get
                Return ResourceManager.GetString("T3991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3992() As String
            Get
                Return ResourceManager.GetString("T3992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3993() As String
            Get
                Return ResourceManager.GetString("T3993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3994() As String
            Get
                Return ResourceManager.GetString("T3994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3995() As String
            Get
                Return ResourceManager.GetString("T3995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3996() As String
            Get
                Return ResourceManager.GetString("T3996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3997() As String
            Get
                Return ResourceManager.GetString("T3997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3998() As String
            Get
                Return ResourceManager.GetString("T3998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3999() As String
            Get
                Return ResourceManager.GetString("T3999", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4() As String
            Get
                Return ResourceManager.GetString("T4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T40() As String
            Get
                Return ResourceManager.GetString("T40", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T400() As String
            Get
                Return ResourceManager.GetString("T400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4000() As String
            Get
                Return ResourceManager.GetString("T4000", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4001() As String
            Get
                Return ResourceManager.GetString("T4001", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4002() As String
            Get
                Return ResourceManager.GetString("T4002", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4003() As String
            Get
                Return ResourceManager.GetString("T4003", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4004() As String
            Get
                Return ResourceManager.GetString("T4004", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4005() As String
            Get
                Return ResourceManager.GetString("T4005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4006() As String
            Get
                Return ResourceManager.GetString("T4006", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4007() As String
            Get
                Return ResourceManager.GetString("T4007", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4008() As String
            Get
                Return ResourceManager.GetString("T4008", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4009() As String
            Get
                Return ResourceManager.GetString("T4009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T401() As String
            Get
                Return ResourceManager.GetString("T401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4010() As String
            Get
                Return ResourceManager.GetString("T4010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4011() As String
            Get
                Return ResourceManager.GetString("T4011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4012() As String
            Get
                Return ResourceManager.GetString("T4012", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4013() As String
            Get
                Return ResourceManager.GetString("T4013", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4014() As String
            Get
                Return ResourceManager.GetString("T4014", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4015() As String
            Get
                Return ResourceManager.GetString("T4015", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4016() As String
            Get
                Return ResourceManager.GetString("T4016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4017() As String
            Get
                Return ResourceManager.GetString("T4017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4018() As String
            Get
                Return ResourceManager.GetString("T4018", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4019() As String
            Get
                Return ResourceManager.GetString("T4019", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T402() As String
            Get
                Return ResourceManager.GetString("T402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4020() As String
            Get
                Return ResourceManager.GetString("T4020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4021() As String
            Get
                Return ResourceManager.GetString("T4021", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4022() As String
            Get
                Return ResourceManager.GetString("T4022", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4023() As String
            Get
                Return ResourceManager.GetString("T4023", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4024() As String
            Get
                Return ResourceManager.GetString("T4024", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4025() As String
            Get
                Return ResourceManager.GetString("T4025", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4026() As String
            Get
                Return ResourceManager.GetString("T4026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4027() As String
            Get
                Return ResourceManager.GetString("T4027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4028() As String
            Get
                Return ResourceManager.GetString("T4028", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4029() As String
            Get
                Return ResourceManager.GetString("T4029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T403() As String
            Get
                Return ResourceManager.GetString("T403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4031() As String
            Get
                Return ResourceManager.GetString("T4031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4032() As String
            Get
                Return ResourceManager.GetString("T4032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4033() As String
            Get
                Return ResourceManager.GetString("T4033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4034() As String
            Get
                Return ResourceManager.GetString("T4034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4035() As String
            Get
                Return ResourceManager.GetString("T4035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4036() As String
            Get
                Return ResourceManager.GetString("T4036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4037() As String
            Get
                Return ResourceManager.GetString("T4037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4038() As String
            Get
                Return ResourceManager.GetString("T4038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4039() As String
            Get
                Return ResourceManager.GetString("T4039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T404() As String
            Get
                Return ResourceManager.GetString("T404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4040() As String
            Get
                Return ResourceManager.GetString("T4040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4041() As String
            Get
                Return ResourceManager.GetString("T4041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4042() As String
            Get
                Return ResourceManager.GetString("T4042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4043() As String
            Get
                Return ResourceManager.GetString("T4043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4044() As String
            Get
                Return ResourceManager.GetString("T4044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4045() As String
            Get
                Return ResourceManager.GetString("T4045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4046() As String
            Get
                Return ResourceManager.GetString("T4046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4047() As String
            Get
                Return ResourceManager.GetString("T4047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4048() As String
            Get
                Return ResourceManager.GetString("T4048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4049() As String
            Get
                Return ResourceManager.GetString("T4049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T405() As String
            Get
                Return ResourceManager.GetString("T405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4050() As String
            Get
                Return ResourceManager.GetString("T4050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4051() As String
            Get
                Return ResourceManager.GetString("T4051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4052() As String
            Get
                Return ResourceManager.GetString("T4052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4053() As String
            Get
                Return ResourceManager.GetString("T4053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4054() As String
            Get
                Return ResourceManager.GetString("T4054", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4055() As String
            Get
                Return ResourceManager.GetString("T4055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4056() As String
            Get
                Return ResourceManager.GetString("T4056", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
