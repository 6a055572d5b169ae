Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T4057() As String
            Get
                Return ResourceManager.GetString("T4057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4058() As String
            Get
                Return ResourceManager.GetString("T4058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4059() As String
            Get
                Return ResourceManager.GetString("T4059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T406() As String
            Get
                Return ResourceManager.GetString("T406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4060() As String
            Get
                Return ResourceManager.GetString("T4060", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4061() As String
            Get
                Return ResourceManager.GetString("T4061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4062() As String
            Get
                Return ResourceManager.GetString("T4062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4063() As String
            Get
                Return ResourceManager.GetString("T4063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4064() As String
            Get
                Return ResourceManager.GetString("T4064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4065() As String
            Get
                Return ResourceManager.GetString("T4065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4066() As String
            Get
                Return ResourceManager.GetString("T4066", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4067() As String
            Get
                Return ResourceManager.GetString("T4067", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4068() As String
            Get
                Return ResourceManager.GetString("T4068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4069() As String
            Get
                Return ResourceManager.GetString("T4069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T407() As String
            Get
                Return ResourceManager.GetString("T407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4070() As String
            Get
                Return ResourceManager.GetString("T4070", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4071() As String
            Get
                Return ResourceManager.GetString("T4071", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4072() As String
            Get
                Return ResourceManager.GetString("T4072", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4073() As String
            Get
                Return ResourceManager.GetString("T4073", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4074() As String
            Get
                Return ResourceManager.GetString("T4074", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4075() As String
            Get
                Return ResourceManager.GetString("T4075", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4076() As String
            Get
                Return ResourceManager.GetString("T4076", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4077() As String
            Get
                Return ResourceManager.GetString("T4077", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4078() As String
            Get
                Return ResourceManager.GetString("T4078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4079() As String
            Get
                Return ResourceManager.GetString("T4079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T408() As String
            Get
                Return ResourceManager.GetString("T408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4080() As String
            Get
                Return ResourceManager.GetString("T4080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4081() As String
            Get
                Return ResourceManager.GetString("T4081", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4082() As String
            Get
                Return ResourceManager.GetString("T4082", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4083() As String
            Get
                Return ResourceManager.GetString("T4083", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4084() As String
            Get
                Return ResourceManager.GetString("T4084", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4085() As String
            Get
                Return ResourceManager.GetString("T4085", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4086() As String
            Get
                Return ResourceManager.GetString("T4086", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4087() As String
            Get
                Return ResourceManager.GetString("T4087", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4088() As String
            Get
                Return ResourceManager.GetString("T4088", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4089() As String
            Get
                Return ResourceManager.GetString("T4089", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T409() As String
            Get
                Return ResourceManager.GetString("T409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4090() As String
            Get
                Return ResourceManager.GetString("T4090", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4091() As String
            Get
                Return ResourceManager.GetString("T4091", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4092() As String
            Get
                Return ResourceManager.GetString("T4092", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4093() As String
            Get
                Return ResourceManager.GetString("T4093", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4094() As String
            Get
                Return ResourceManager.GetString("T4094", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4095() As String
            Get
                Return ResourceManager.GetString("T4095", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4096() As String
            Get
                Return ResourceManager.GetString("T4096", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4097() As String
            Get
                Return ResourceManager.GetString("T4097", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4098() As String
            Get
                Return ResourceManager.GetString("T4098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4099() As String
            Get
                Return ResourceManager.GetString("T4099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T41() As String
            Get
                Return ResourceManager.GetString("T41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T410() As String
            Get
                Return ResourceManager.GetString("T410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4100() As String
            Get
                Return ResourceManager.GetString("T4100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4101() As String
            Get
                Return ResourceManager.GetString("T4101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4102() As String
            Get
                Return ResourceManager.GetString("T4102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4103() As String
            Get
                Return ResourceManager.GetString("T4103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4104() As String
            Get
                Return ResourceManager.GetString("T4104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4105() As String
            Get
                Return ResourceManager.GetString("T4105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4106() As String
            Get
                Return ResourceManager.GetString("T4106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4107() As String
            Get
                Return ResourceManager.GetString("T4107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4108() As String
            Get
                Return ResourceManager.GetString("T4108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4109() As String
            Get
                Return ResourceManager.GetString("T4109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T411() As String
            Get
                Return ResourceManager.GetString("T411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4110() As String
            Get
                Return ResourceManager.GetString("T4110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4111() As String
            Get
                Return ResourceManager.GetString("T4111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4112() As String
            Get
                Return ResourceManager.GetString("T4112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4113() As String
            Get
                Return ResourceManager.GetString("T4113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4114() As String
            Get
                Return ResourceManager.GetString("T4114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4115() As String
            Get
                Return ResourceManager.GetString("T4115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4116() As String
            Get
                Return ResourceManager.GetString("T4116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4117() As String
            Get
                Return ResourceManager.GetString("T4117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4118() As String
            Get
                Return ResourceManager.GetString("T4118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4119() As String
            Get
                Return ResourceManager.GetString("T4119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T412() As String
            Get
                Return ResourceManager.GetString("T412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4120() As String
            Get
                Return ResourceManager.GetString("T4120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4121() As String
            Get
                Return ResourceManager.GetString("T4121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4122() As String
            Get
                Return ResourceManager.GetString("T4122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4123() As String
            Get
                Return ResourceManager.GetString("T4123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4124() As String
            Get
                Return ResourceManager.GetString("T4124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4125() As String
            Get
                Return ResourceManager.GetString("T4125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4126() As String
            Get
                Return ResourceManager.GetString("T4126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4127() As String
            Get
                Return ResourceManager.GetString("T4127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4128() As String
            Get
                Return ResourceManager.GetString("T4128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4129() As String
            Get
                Return ResourceManager.GetString("T4129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T413() As String
            Get
                Return ResourceManager.GetString("T413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4130() As String
            Get
                Return ResourceManager.GetString("T4130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4131() As String
            Get
                Return ResourceManager.GetString("T4131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4132() As String
            Get
                Return ResourceManager.GetString("T4132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4133() As String
            Get
                Return ResourceManager.GetString("T4133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4134() As String
            Get
                Return ResourceManager.GetString("T4134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4135() As String
            Get
                Return ResourceManager.GetString("T4135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4136() As String
            Get
                Return ResourceManager.GetString("T4136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4137() As String
            Get
                Return ResourceManager.GetString("T4137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4138() As String
            Get
                Return ResourceManager.GetString("T4138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4139() As String
            Get
                Return ResourceManager.GetString("T4139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T414() As String
            Get
                Return ResourceManager.GetString("T414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4140() As String
            Get
                Return ResourceManager.GetString("T4140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4141() As String
            Get
                Return ResourceManager.GetString("T4141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4142() As String
            Get
                Return ResourceManager.GetString("T4142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4143() As String
            Get
                Return ResourceManager.GetString("T4143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4144() As String
            Get
                Return ResourceManager.GetString("T4144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4145() As String
            Get
                Return ResourceManager.GetString("T4145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4146() As String
            Get
                Return ResourceManager.GetString("T4146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4147() As String
            Get
                Return ResourceManager.GetString("T4147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4148() As String
            Get
                Return ResourceManager.GetString("T4148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4149() As String
            Get
                Return ResourceManager.GetString("T4149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T415() As String
            Get
                Return ResourceManager.GetString("T415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4151() As String
            Get
                Return ResourceManager.GetString("T4151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4152() As String
            Get
                Return ResourceManager.GetString("T4152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4153() As String
            Get
                Return ResourceManager.GetString("T4153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4154() As String
            Get
                Return ResourceManager.GetString("T4154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4155() As String
            Get
                Return ResourceManager.GetString("T4155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4156() As String
            Get
                Return ResourceManager.GetString("T4156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4157() As String
            Get
                Return ResourceManager.GetString("T4157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4158() As String
            Get
                Return ResourceManager.GetString("T4158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4159() As String
            Get
                Return ResourceManager.GetString("T4159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T416() As String
            Get
                Return ResourceManager.GetString("T416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4160() As String
            Get
                Return ResourceManager.GetString("T4160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4161() As String
            Get
                Return ResourceManager.GetString("T4161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4162() As String
            Get
                Return ResourceManager.GetString("T4162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4163() As String
            Get
                Return ResourceManager.GetString("T4163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4164() As String
            Get
                Return ResourceManager.GetString("T4164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4165() As String
            Get
                Return ResourceManager.GetString("T4165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4166() As String
            Get
                Return ResourceManager.GetString("T4166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4167() As String
            Get
                Return ResourceManager.GetString("T4167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4168() As String
            Get
                Return ResourceManager.GetString("T4168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4169() As String
            Get
                Return ResourceManager.GetString("T4169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T417() As String
            Get
                Return ResourceManager.GetString("T417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4170() As String
            Get
                Return ResourceManager.GetString("T4170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4171() As String
            Get
                Return ResourceManager.GetString("T4171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4172() As String
            Get
                Return ResourceManager.GetString("T4172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4173() As String
            Get
                Return ResourceManager.GetString("T4173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4174() As String
            Get
                Return ResourceManager.GetString("T4174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4175() As String
            Get
                Return ResourceManager.GetString("T4175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4176() As String
            Get
                Return ResourceManager.GetString("T4176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4177() As String
            Get
                Return ResourceManager.GetString("T4177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4178() As String
            Get
                Return ResourceManager.GetString("T4178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4179() As String
            Get
                Return ResourceManager.GetString("T4179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T418() As String
            Get
                Return ResourceManager.GetString("T418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4180() As String
            Get
                Return ResourceManager.GetString("T4180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4181() As String
            Get
                Return ResourceManager.GetString("T4181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4182() As String
            Get
                Return ResourceManager.GetString("T4182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4183() As String
            Get
                Return ResourceManager.GetString("T4183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4184() As String
            Get
                Return ResourceManager.GetString("T4184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4185() As String
            Get
                Return ResourceManager.GetString("T4185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4186() As String
            Get
                Return ResourceManager.GetString("T4186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4187() As String
            Get
                Return ResourceManager.GetString("T4187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4188() As String
            Get
                Return ResourceManager.GetString("T4188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4189() As String
            Get
                Return ResourceManager.GetString("T4189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T419() As String
            Get
                Return ResourceManager.GetString("T419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4190() As String
            Get
                Return ResourceManager.GetString("T4190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4191() As String
            Get
                Return ResourceManager.GetString("T4191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4192() As String
            Get
                Return ResourceManager.GetString("T4192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4193() As String
            Get
                Return ResourceManager.GetString("T4193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4194() As String
            Get
                Return ResourceManager.GetString("T4194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4195() As String
            Get
                Return ResourceManager.GetString("T4195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4196() As String
            Get
                Return ResourceManager.GetString("T4196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4197() As String
            Get
                Return ResourceManager.GetString("T4197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4198() As String
            Get
                Return ResourceManager.GetString("T4198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4199() As String
            Get
                Return ResourceManager.GetString("T4199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T42() As String
            Get
                Return ResourceManager.GetString("T42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T420() As String
            Get
                Return ResourceManager.GetString("T420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4200() As String
            Get
                Return ResourceManager.GetString("T4200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4201() As String
            Get
                Return ResourceManager.GetString("T4201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4202() As String
            Get
                Return ResourceManager.GetString("T4202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4203() As String
            Get
                Return ResourceManager.GetString("T4203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4204() As String
            Get
                Return ResourceManager.GetString("T4204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4205() As String
            Get
                Return ResourceManager.GetString("T4205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4206() As String
            Get
                Return ResourceManager.GetString("T4206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4207() As String
            Get
                Return ResourceManager.GetString("T4207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4208() As String
            Get
                Return ResourceManager.GetString("T4208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4209() As String
            Get
                Return ResourceManager.GetString("T4209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T421() As String
            Get
                Return ResourceManager.GetString("T421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4210() As String
            Get
                Return ResourceManager.GetString("T4210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4211() As String
            Get
                Return ResourceManager.GetString("T4211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4212() As String
            Get
                Return ResourceManager.GetString("T4212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4213() As String
            Get
                Return ResourceManager.GetString("T4213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4214() As String
            Get
                Return ResourceManager.GetString("T4214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4215() As String
            Get
                Return ResourceManager.GetString("T4215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4216() As String
            Get
                Return ResourceManager.GetString("T4216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4217() As String
            Get
                Return ResourceManager.GetString("T4217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4218() As String
            Get
                Return ResourceManager.GetString("T4218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4219() As String
            Get
                Return ResourceManager.GetString("T4219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T422() As String
            Get
                Return ResourceManager.GetString("T422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4220() As String
            Get
                Return ResourceManager.GetString("T4220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4221() As String
            Get
                Return ResourceManager.GetString("T4221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4222() As String
            Get
                Return ResourceManager.GetString("T4222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4223() As String
            Get
                Return ResourceManager.GetString("T4223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4224() As String
            Get
                Return ResourceManager.GetString("T4224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4225() As String
            Get
                Return ResourceManager.GetString("T4225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4226() As String
            Get
                Return ResourceManager.GetString("T4226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4227() As String
            Get
                Return ResourceManager.GetString("T4227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4228() As String
            Get
                Return ResourceManager.GetString("T4228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4229() As String
            Get
                Return ResourceManager.GetString("T4229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T423() As String
            Get
                Return ResourceManager.GetString("T423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4230() As String
            Get
                Return ResourceManager.GetString("T4230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4231() As String
            Get
                Return ResourceManager.GetString("T4231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4232() As String
            Get
                Return ResourceManager.GetString("T4232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4233() As String
            Get
                Return ResourceManager.GetString("T4233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4234() As String
            Get
                Return ResourceManager.GetString("T4234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4235() As String
            Get
                Return ResourceManager.GetString("T4235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4236() As String
            Get
                Return ResourceManager.GetString("T4236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4237() As String
            Get
                Return ResourceManager.GetString("T4237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4238() As String
            Get
                Return ResourceManager.GetString("T4238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4239() As String
            Get
                Return ResourceManager.GetString("T4239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T424() As String
            Get
                Return ResourceManager.GetString("T424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4240() As String
            Get
                Return ResourceManager.GetString("T4240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4241() As String
            Get
                Return ResourceManager.GetString("T4241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4242() As String
            Get
                Return ResourceManager.GetString("T4242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4243() As String
            Get
                Return ResourceManager.GetString("T4243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4244() As String
            Get
                Return ResourceManager.GetString("T4244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4245() As String
            Get
                Return ResourceManager.GetString("T4245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4246() As String
            Get
                Return ResourceManager.GetString("T4246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4247() As String
            Get
                Return ResourceManager.GetString("T4247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4248() As String
            Get
                Return ResourceManager.GetString("T4248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4249() As String
            Get
                Return ResourceManager.GetString("T4249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T425() As String
            Get
                Return ResourceManager.GetString("T425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4250() As String
            Get
                Return ResourceManager.GetString("T4250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4251() As String
            Get
                Return ResourceManager.GetString("T4251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4252() As String
            Get
                Return ResourceManager.GetString("T4252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4253() As String
            Get
                Return ResourceManager.GetString("T4253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4254() As String
            Get
                Return ResourceManager.GetString("T4254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4255() As String
            Get
                Return ResourceManager.GetString("T4255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4256() As String
            Get
                Return ResourceManager.GetString("T4256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4257() As String
            Get
                Return ResourceManager.GetString("T4257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4258() As String
            Get
                Return ResourceManager.GetString("T4258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4259() As String
            Get
                Return ResourceManager.GetString("T4259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T426() As String
            Get
                Return ResourceManager.GetString("T426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4260() As String
            Get
                Return ResourceManager.GetString("T4260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4261() As String
            Get
                Return ResourceManager.GetString("T4261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4262() As String
            Get
                Return ResourceManager.GetString("T4262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4263() As String
            Get
                Return ResourceManager.GetString("T4263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4264() As String
            Get
                Return ResourceManager.GetString("T4264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4265() As String
            Get
                Return ResourceManager.GetString("T4265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4266() As String
            Get
                Return ResourceManager.GetString("T4266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4267() As String
            Get
                Return ResourceManager.GetString("T4267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4268() As String
            Get
                Return ResourceManager.GetString("T4268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4269() As String
            Get
                Return ResourceManager.GetString("T4269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T427() As String
            Get
                Return ResourceManager.GetString("T427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4270() As String
            Get
                Return ResourceManager.GetString("T4270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4271() As String
            Get
                Return ResourceManager.GetString("T4271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4272() As String
            Get
                Return ResourceManager.GetString("T4272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4273() As String
            Get
                Return ResourceManager.GetString("T4273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4274() As String
            Get
                Return ResourceManager.GetString("T4274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4275() As String
            Get
                Return ResourceManager.GetString("T4275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4276() As String
            Get
                Return ResourceManager.GetString("T4276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4277() As String
            Get
                Return ResourceManager.GetString("T4277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4279() As String
            Get
                Return ResourceManager.GetString("T4279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T428() As String
            Get
                Return ResourceManager.GetString("T428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4280() As String
            Get
                Return ResourceManager.GetString("T4280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4281() As String
            Get
                Return ResourceManager.GetString("T4281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4282() As String
            Get
                Return ResourceManager.GetString("T4282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4283() As String
            Get
                Return ResourceManager.GetString("T4283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4284() As String
            Get
                Return ResourceManager.GetString("T4284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4285() As String
            Get
                Return ResourceManager.GetString("T4285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4286() As String
            Get
                Return ResourceManager.GetString("T4286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4287() As String
            Get
                Return ResourceManager.GetString("T4287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4288() As String
            Get
                Return ResourceManager.GetString("T4288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4289() As String
            Get
                Return ResourceManager.GetString("T4289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T429() As String
            Get
                Return ResourceManager.GetString("T429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4290() As String
            Get
                Return ResourceManager.GetString("T4290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4291() As String
            Get
                Return ResourceManager.GetString("T4291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4292() As String
            Get
                Return ResourceManager.GetString("T4292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4293() As String
            Get
                Return ResourceManager.GetString("T4293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4294() As String
            Get
                Return ResourceManager.GetString("T4294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4295() As String
            Get
                Return ResourceManager.GetString("T4295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4296() As String
            Get
                Return ResourceManager.GetString("T4296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4297() As String
            Get
                Return ResourceManager.GetString("T4297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4298() As String
            Get
                Return ResourceManager.GetString("T4298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4299() As String
            Get
                Return ResourceManager.GetString("T4299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T43() As String
            Get
                Return ResourceManager.GetString("T43", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T430() As String
            Get
                Return ResourceManager.GetString("T430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4300() As String
            Get
                Return ResourceManager.GetString("T4300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4301() As String
            Get
                Return ResourceManager.GetString("T4301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4302() As String
            Get
                Return ResourceManager.GetString("T4302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4303() As String
            Get
                Return ResourceManager.GetString("T4303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4304() As String
            Get
                Return ResourceManager.GetString("T4304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4305() As String
            Get
                Return ResourceManager.GetString("T4305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4306() As String
            Get
                Return ResourceManager.GetString("T4306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4307() As String
            Get
                Return ResourceManager.GetString("T4307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4308() As String
            Get
                Return ResourceManager.GetString("T4308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4309() As String
            Get
                Return ResourceManager.GetString("T4309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T431() As String
            Get
                Return ResourceManager.GetString("T431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4310() As String
            Get
                Return ResourceManager.GetString("T4310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4311() As String
            Get
                Return ResourceManager.GetString("T4311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4312() As String
            Get
                Return ResourceManager.GetString("T4312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4313() As String
            Get
                Return ResourceManager.GetString("T4313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4314() As String
            Get
                Return ResourceManager.GetString("T4314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4315() As String
            Get
                Return ResourceManager.GetString("T4315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4316() As String
            Get
                Return ResourceManager.GetString("T4316", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
