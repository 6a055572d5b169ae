Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T4317() As String
            Get
                Return ResourceManager.GetString("T4317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4318() As String
            Get
                Return ResourceManager.GetString("T4318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4319() As String
            Get
                Return ResourceManager.GetString("T4319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T432() As String
            Get
                Return ResourceManager.GetString("T432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4321() As String
            Get
                Return ResourceManager.GetString("T4321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4322() As String
            Get
                Return ResourceManager.GetString("T4322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4323() As String
            Get
                Return ResourceManager.GetString("T4323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4324() As String
            Get
                Return ResourceManager.GetString("T4324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4325() As String
            Get
                Return ResourceManager.GetString("T4325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4326() As String
            Get
                Return ResourceManager.GetString("T4326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4327() As String
            Get
                Return ResourceManager.GetString("T4327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4328() As String
            Get
                Return ResourceManager.GetString("T4328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4329() As String
            Get
                Return ResourceManager.GetString("T4329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T433() As String
            Get
                Return ResourceManager.GetString("T433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4330() As String
            Get
                Return ResourceManager.GetString("T4330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4331() As String
            Get
                Return ResourceManager.GetString("T4331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4332() As String
            Get
                Return ResourceManager.GetString("T4332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4333() As String
            Get
                Return ResourceManager.GetString("T4333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4334() As String
            Get
                Return ResourceManager.GetString("T4334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4335() As String
            Get
                Return ResourceManager.GetString("T4335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4336() As String
            Get
                Return ResourceManager.GetString("T4336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4337() As String
            Get
                Return ResourceManager.GetString("T4337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4339() As String
            Get
                Return ResourceManager.GetString("T4339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T434() As String
            Get
                Return ResourceManager.GetString("T434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4340() As String
            Get
                Return ResourceManager.GetString("T4340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4341() As String
            Get
                Return ResourceManager.GetString("T4341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4342() As String
            Get
                Return ResourceManager.GetString("T4342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4343() As String
            Get
                Return ResourceManager.GetString("T4343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4344() As String
            Get
                Return ResourceManager.GetString("T4344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4345() As String
            Get
                Return ResourceManager.GetString("T4345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4346() As String
            Get
                Return ResourceManager.GetString("T4346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4347() As String
            Get
                Return ResourceManager.GetString("T4347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4348() As String
            Get
                Return ResourceManager.GetString("T4348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4349() As String
            Get
                Return ResourceManager.GetString("T4349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T435() As String
            Get
                Return ResourceManager.GetString("T435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4350() As String
            Get
                Return ResourceManager.GetString("T4350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4351() As String
            Get
                Return ResourceManager.GetString("T4351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4352() As String
            Get
                Return ResourceManager.GetString("T4352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4353() As String
            Get
                Return ResourceManager.GetString("T4353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4354() As String
            Get
                Return ResourceManager.GetString("T4354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4355() As String
            Get
                Return ResourceManager.GetString("T4355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4356() As String
            Get
                Return ResourceManager.GetString("T4356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4357() As String
            Get
                Return ResourceManager.GetString("T4357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4358() As String
            Get
                Return ResourceManager.GetString("T4358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4359() As String
            Get
                Return ResourceManager.GetString("T4359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T436() As String
            Get
                Return ResourceManager.GetString("T436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4360() As String
            Get
                Return ResourceManager.GetString("T4360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4361() As String
            Get
                Return ResourceManager.GetString("T4361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4362() As String
            Get
                Return ResourceManager.GetString("T4362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4363() As String
            Get
                Return ResourceManager.GetString("T4363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4364() As String
            Get
                Return ResourceManager.GetString("T4364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4365() As String
            Get
                Return ResourceManager.GetString("T4365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4366() As String
            Get
                Return ResourceManager.GetString("T4366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4368() As String
            Get
                Return ResourceManager.GetString("T4368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4369() As String
            Get
                Return ResourceManager.GetString("T4369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T437() As String
            Get
                Return ResourceManager.GetString("T437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4370() As String
            Get
                Return ResourceManager.GetString("T4370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4371() As String
            Get
                Return ResourceManager.GetString("T4371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4372() As String
            Get
                Return ResourceManager.GetString("T4372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4373() As String
            Get
                Return ResourceManager.GetString("T4373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4374() As String
            Get
                Return ResourceManager.GetString("T4374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4375() As String
            Get
                Return ResourceManager.GetString("T4375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4376() As String
            Get
                Return ResourceManager.GetString("T4376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4377() As String
            Get
                Return ResourceManager.GetString("T4377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4378() As String
            Get
                Return ResourceManager.GetString("T4378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4379() As String
            Get
                Return ResourceManager.GetString("T4379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T438() As String
            Get
                Return ResourceManager.GetString("T438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4380() As String
            Get
                Return ResourceManager.GetString("T4380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4381() As String
            Get
                Return ResourceManager.GetString("T4381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4382() As String
            Get
                Return ResourceManager.GetString("T4382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4383() As String
            Get
                Return ResourceManager.GetString("T4383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4384() As String
            Get
                Return ResourceManager.GetString("T4384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4385() As String
            Get
                Return ResourceManager.GetString("T4385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4386() As String
            Get
                Return ResourceManager.GetString("T4386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4387() As String
            Get
                Return ResourceManager.GetString("T4387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4388() As String
            Get
                Return ResourceManager.GetString("T4388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4389() As String
            Get
                Return ResourceManager.GetString("T4389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T439() As String
            Get
                Return ResourceManager.GetString("T439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4390() As String
            Get
                Return ResourceManager.GetString("T4390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4391() As String
            Get
                Return ResourceManager.GetString("T4391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4392() As String
            Get
                Return ResourceManager.GetString("T4392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4393() As String
            Get
                Return ResourceManager.GetString("T4393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4394() As String
            Get
                Return ResourceManager.GetString("T4394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4395() As String
            Get
                Return ResourceManager.GetString("T4395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4396() As String
            Get
                Return ResourceManager.GetString("T4396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4397() As String
            Get
                Return ResourceManager.GetString("T4397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4398() As String
            Get
                Return ResourceManager.GetString("T4398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4399() As String
            Get
                Return ResourceManager.GetString("T4399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T44() As String
            Get
                Return ResourceManager.GetString("T44", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T440() As String
            Get
                Return ResourceManager.GetString("T440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4400() As String
            Get
                Return ResourceManager.GetString("T4400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4401() As String
            Get
                Return ResourceManager.GetString("T4401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4402() As String
            Get
                Return ResourceManager.GetString("T4402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4403() As String
            Get
                Return ResourceManager.GetString("T4403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4404() As String
            Get
                Return ResourceManager.GetString("T4404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4405() As String
            Get
                Return ResourceManager.GetString("T4405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4406() As String
            Get
                Return ResourceManager.GetString("T4406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4407() As String
            Get
                Return ResourceManager.GetString("T4407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4408() As String
            Get
                Return ResourceManager.GetString("T4408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4409() As String
            Get
                Return ResourceManager.GetString("T4409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T441() As String
            Get
                Return ResourceManager.GetString("T441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4410() As String
            Get
                Return ResourceManager.GetString("T4410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4411() As String
            Get
                Return ResourceManager.GetString("T4411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4412() As String
            Get
                Return ResourceManager.GetString("T4412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4413() As String
            Get
                Return ResourceManager.GetString("T4413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4414() As String
            Get
                Return ResourceManager.GetString("T4414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4415() As String
            Get
                Return ResourceManager.GetString("T4415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4416() As String
            Get
                Return ResourceManager.GetString("T4416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4417() As String
            Get
                Return ResourceManager.GetString("T4417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4418() As String
            Get
                Return ResourceManager.GetString("T4418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4419() As String
            Get
                Return ResourceManager.GetString("T4419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T442() As String
            Get
                Return ResourceManager.GetString("T442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4420() As String
            Get
                Return ResourceManager.GetString("T4420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4421() As String
            Get
                Return ResourceManager.GetString("T4421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4422() As String
            Get
                Return ResourceManager.GetString("T4422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4423() As String
            Get
                Return ResourceManager.GetString("T4423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4424() As String
            Get
                Return ResourceManager.GetString("T4424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4425() As String
            Get
                Return ResourceManager.GetString("T4425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4426() As String
            Get
                Return ResourceManager.GetString("T4426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4427() As String
            Get
                Return ResourceManager.GetString("T4427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4428() As String
            Get
                Return ResourceManager.GetString("T4428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4429() As String
            Get
                Return ResourceManager.GetString("T4429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T443() As String
            Get
                Return ResourceManager.GetString("T443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4430() As String
            Get
                Return ResourceManager.GetString("T4430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4431() As String
            Get
                Return ResourceManager.GetString("T4431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4432() As String
            Get
                Return ResourceManager.GetString("T4432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4433() As String
            Get
                Return ResourceManager.GetString("T4433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4434() As String
            Get
                Return ResourceManager.GetString("T4434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4435() As String
            Get
                Return ResourceManager.GetString("T4435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4436() As String
            Get
                Return ResourceManager.GetString("T4436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4437() As String
            Get
                Return ResourceManager.GetString("T4437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4438() As String
            Get
                Return ResourceManager.GetString("T4438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4439() As String
            Get
                Return ResourceManager.GetString("T4439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T444() As String
            Get
                Return ResourceManager.GetString("T444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4440() As String
            Get
                Return ResourceManager.GetString("T4440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4441() As String
            Get
                Return ResourceManager.GetString("T4441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4442() As String
            Get
                Return ResourceManager.GetString("T4442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4443() As String
            Get
                Return ResourceManager.GetString("T4443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4444() As String
            Get
                Return ResourceManager.GetString("T4444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4445() As String
            Get
                Return ResourceManager.GetString("T4445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4446() As String
            Get
                Return ResourceManager.GetString("T4446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4447() As String
            Get
                Return ResourceManager.GetString("T4447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4448() As String
            Get
                Return ResourceManager.GetString("T4448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4449() As String
            Get
                Return ResourceManager.GetString("T4449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T445() As String
            Get
                Return ResourceManager.GetString("T445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4450() As String
            Get
                Return ResourceManager.GetString("T4450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4451() As String
            Get
                Return ResourceManager.GetString("T4451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4452() As String
            Get
                Return ResourceManager.GetString("T4452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4453() As String
            Get
                Return ResourceManager.GetString("T4453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4454() As String
            Get
                Return ResourceManager.GetString("T4454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4455() As String
            Get
                Return ResourceManager.GetString("T4455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4456() As String
            Get
                Return ResourceManager.GetString("T4456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4457() As String
            Get
                Return ResourceManager.GetString("T4457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4458() As String
            Get
                Return ResourceManager.GetString("T4458", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4459() As String
            Get
                Return ResourceManager.GetString("T4459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T446() As String
            Get
                Return ResourceManager.GetString("T446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4460() As String
            Get
                Return ResourceManager.GetString("T4460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4461() As String
            Get
                Return ResourceManager.GetString("T4461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4462() As String
            Get
                Return ResourceManager.GetString("T4462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4463() As String
            Get
                Return ResourceManager.GetString("T4463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4464() As String
            Get
                Return ResourceManager.GetString("T4464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4465() As String
            Get
                Return ResourceManager.GetString("T4465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4466() As String
            Get
                Return ResourceManager.GetString("T4466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4467() As String
            Get
                Return ResourceManager.GetString("T4467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4468() As String
            Get
                Return ResourceManager.GetString("T4468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4469() As String
            Get
                Return ResourceManager.GetString("T4469", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T447() As String
            Get
                Return ResourceManager.GetString("T447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4470() As String
            Get
                Return ResourceManager.GetString("T4470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4471() As String
            Get
                Return ResourceManager.GetString("T4471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4472() As String
            Get
                Return ResourceManager.GetString("T4472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4473() As String
            Get
                Return ResourceManager.GetString("T4473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4474() As String
            Get
                Return ResourceManager.GetString("T4474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4475() As String
            Get
                Return ResourceManager.GetString("T4475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4476() As String
            Get
                Return ResourceManager.GetString("T4476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4477() As String
            Get
                Return ResourceManager.GetString("T4477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4478() As String
            Get
                Return ResourceManager.GetString("T4478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4479() As String
            Get
                Return ResourceManager.GetString("T4479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T448() As String
            Get
                Return ResourceManager.GetString("T448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4480() As String
            Get
                Return ResourceManager.GetString("T4480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4481() As String
            Get
                Return ResourceManager.GetString("T4481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4482() As String
            Get
                Return ResourceManager.GetString("T4482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4483() As String
            Get
                Return ResourceManager.GetString("T4483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4484() As String
            Get
                Return ResourceManager.GetString("T4484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4485() As String
            Get
                Return ResourceManager.GetString("T4485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4486() As String
            Get
                Return ResourceManager.GetString("T4486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4487() As String
            Get
                Return ResourceManager.GetString("T4487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4488() As String
            Get
                Return ResourceManager.GetString("T4488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4489() As String
            Get
                Return ResourceManager.GetString("T4489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T449() As String
            Get
                Return ResourceManager.GetString("T449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4490() As String
            Get
                Return ResourceManager.GetString("T4490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4491() As String
            Get
                Return ResourceManager.GetString("T4491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4492() As String
            Get
                Return ResourceManager.GetString("T4492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4493() As String
            Get
                Return ResourceManager.GetString("T4493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4494() As String
            Get
                Return ResourceManager.GetString("T4494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4495() As String
            Get
                Return ResourceManager.GetString("T4495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4496() As String
            Get
                Return ResourceManager.GetString("T4496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4497() As String
            Get
                Return ResourceManager.GetString("T4497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4498() As String
            Get
                Return ResourceManager.GetString("T4498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4499() As String
            Get
                Return ResourceManager.GetString("T4499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T45() As String
            Get
                Return ResourceManager.GetString("T45", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T450() As String
            Get
                Return ResourceManager.GetString("T450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4500() As String
            Get
                Return ResourceManager.GetString("T4500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4501() As String
            Get
                Return ResourceManager.GetString("T4501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4502() As String
            Get
                Return ResourceManager.GetString("T4502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4503() As String
            Get
                Return ResourceManager.GetString("T4503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4504() As String
            Get
                Return ResourceManager.GetString("T4504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4505() As String
            Get
                Return ResourceManager.GetString("T4505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4506() As String
            Get
                Return ResourceManager.GetString("T4506", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4507() As String
            Get
                Return ResourceManager.GetString("T4507", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4508() As String
            Get
                Return ResourceManager.GetString("T4508", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4509() As String
            Get
                Return ResourceManager.GetString("T4509", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T451() As String
            Get
                Return ResourceManager.GetString("T451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4510() As String
            Get
                Return ResourceManager.GetString("T4510", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4511() As String
            Get
                Return ResourceManager.GetString("T4511", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4512() As String
            Get
                Return ResourceManager.GetString("T4512", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4513() As String
            Get
                Return ResourceManager.GetString("T4513", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4514() As String
            Get
                Return ResourceManager.GetString("T4514", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4515() As String
            Get
                Return ResourceManager.GetString("T4515", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4516() As String
            Get
                Return ResourceManager.GetString("T4516", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4517() As String
            Get
                Return ResourceManager.GetString("T4517", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4518() As String
            Get
                Return ResourceManager.GetString("T4518", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4519() As String
            Get
                Return ResourceManager.GetString("T4519", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T452() As String
            Get
                Return ResourceManager.GetString("T452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4520() As String
            Get
                Return ResourceManager.GetString("T4520", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4521() As String
            Get
                Return ResourceManager.GetString("T4521", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4522() As String
            Get
                Return ResourceManager.GetString("T4522", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4523() As String
            Get
                Return ResourceManager.GetString("T4523", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4524() As String
            Get
                Return ResourceManager.GetString("T4524", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4525() As String
            Get
                Return ResourceManager.GetString("T4525", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4526() As String
            Get
                Return ResourceManager.GetString("T4526", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4527() As String
            Get
                Return ResourceManager.GetString("T4527", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4528() As String
            Get
                Return ResourceManager.GetString("T4528", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4529() As String
            Get
                Return ResourceManager.GetString("T4529", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T453() As String
            Get
                Return ResourceManager.GetString("T453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4530() As String
            Get
                Return ResourceManager.GetString("T4530", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4531() As String
            Get
                Return ResourceManager.GetString("T4531", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4532() As String
            Get
                Return ResourceManager.GetString("T4532", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4533() As String
            Get
                Return ResourceManager.GetString("T4533", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4534() As String
            Get
                Return ResourceManager.GetString("T4534", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4535() As String
            Get
                Return ResourceManager.GetString("T4535", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4536() As String
            Get
                Return ResourceManager.GetString("T4536", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4537() As String
            Get
                Return ResourceManager.GetString("T4537", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4538() As String
            Get
                Return ResourceManager.GetString("T4538", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4539() As String
            Get
                Return ResourceManager.GetString("T4539", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T454() As String
            Get
                Return ResourceManager.GetString("T454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4540() As String
            Get
                Return ResourceManager.GetString("T4540", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4541() As String
            Get
                Return ResourceManager.GetString("T4541", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4542() As String
            Get
                Return ResourceManager.GetString("T4542", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4543() As String
            Get
                Return ResourceManager.GetString("T4543", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4544() As String
            Get
                Return ResourceManager.GetString("T4544", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4545() As String
            Get
                Return ResourceManager.GetString("T4545", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4546() As String
            Get
                Return ResourceManager.GetString("T4546", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4547() As String
            Get
                Return ResourceManager.GetString("T4547", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4548() As String
            Get
                Return ResourceManager.GetString("T4548", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4549() As String
            Get
                Return ResourceManager.GetString("T4549", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T455() As String
            Get
                Return ResourceManager.GetString("T455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4550() As String
            Get
                Return ResourceManager.GetString("T4550", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4551() As String
            Get
                Return ResourceManager.GetString("T4551", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4552() As String
            Get
                Return ResourceManager.GetString("T4552", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4553() As String
            Get
                Return ResourceManager.GetString("T4553", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4554() As String
            Get
                Return ResourceManager.GetString("T4554", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4555() As String
            Get
                Return ResourceManager.GetString("T4555", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4556() As String
            Get
                Return ResourceManager.GetString("T4556", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4557() As String
            Get
                Return ResourceManager.GetString("T4557", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4558() As String
            Get
                Return ResourceManager.GetString("T4558", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4559() As String
            Get
                Return ResourceManager.GetString("T4559", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T456() As String
            Get
                Return ResourceManager.GetString("T456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4560() As String
            Get
                Return ResourceManager.GetString("T4560", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4561() As String
            Get
                Return ResourceManager.GetString("T4561", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4562() As String
            Get
                Return ResourceManager.GetString("T4562", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4563() As String
            Get
                Return ResourceManager.GetString("T4563", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4564() As String
            Get
                Return ResourceManager.GetString("T4564", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4565() As String
            Get
                Return ResourceManager.GetString("T4565", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4566() As String
            Get
                Return ResourceManager.GetString("T4566", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4567() As String
            Get
                Return ResourceManager.GetString("T4567", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4568() As String
            Get
                Return ResourceManager.GetString("T4568", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4569() As String
            Get
                Return ResourceManager.GetString("T4569", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T457() As String
            Get
                Return ResourceManager.GetString("T457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4570() As String
            Get
                Return ResourceManager.GetString("T4570", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4571() As String
            Get
                Return ResourceManager.GetString("T4571", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4573() As String
            Get
                Return ResourceManager.GetString("T4573", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4575() As String
            Get
                Return ResourceManager.GetString("T4575", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4576() As String
            Get
                Return ResourceManager.GetString("T4576", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4577() As String
            Get
                Return ResourceManager.GetString("T4577", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4578() As String
            Get
                Return ResourceManager.GetString("T4578", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4579() As String
            Get
                Return ResourceManager.GetString("T4579", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T458() As String
            Get
                Return ResourceManager.GetString("T458", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
