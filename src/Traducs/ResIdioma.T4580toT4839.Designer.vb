Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T4580() As String
            Get
                Return ResourceManager.GetString("T4580", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4581() As String
            Get
                Return ResourceManager.GetString("T4581", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4582() As String
            Get
                Return ResourceManager.GetString("T4582", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4583() As String
            Get
                Return ResourceManager.GetString("T4583", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4584() As String
            Get
                Return ResourceManager.GetString("T4584", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4585() As String
            Get
                Return ResourceManager.GetString("T4585", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4586() As String
            Get
                Return ResourceManager.GetString("T4586", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4587() As String
            Get
                Return ResourceManager.GetString("T4587", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4588() As String
            Get
                Return ResourceManager.GetString("T4588", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4589() As String
            Get
                Return ResourceManager.GetString("T4589", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T459() As String
            Get
                Return ResourceManager.GetString("T459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4590() As String
            Get
                Return ResourceManager.GetString("T4590", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4591() As String
            Get
                Return ResourceManager.GetString("T4591", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4592() As String
            Get
                Return ResourceManager.GetString("T4592", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4593() As String
            Get
                Return ResourceManager.GetString("T4593", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4594() As String
            Get
                Return ResourceManager.GetString("T4594", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4595() As String
            Get
                Return ResourceManager.GetString("T4595", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4596() As String
            Get
                Return ResourceManager.GetString("T4596", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4597() As String
            Get
                Return ResourceManager.GetString("T4597", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4598() As String
            Get
                Return ResourceManager.GetString("T4598", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4599() As String
            Get
                Return ResourceManager.GetString("T4599", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T46() As String
            Get
                Return ResourceManager.GetString("T46", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T460() As String
            Get
                Return ResourceManager.GetString("T460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4600() As String
            Get
                Return ResourceManager.GetString("T4600", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4601() As String
            Get
                Return ResourceManager.GetString("T4601", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4602() As String
            Get
                Return ResourceManager.GetString("T4602", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4603() As String
            Get
                Return ResourceManager.GetString("T4603", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4604() As String
            Get
                Return ResourceManager.GetString("T4604", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4605() As String
            Get
                Return ResourceManager.GetString("T4605", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4606() As String
            Get
                Return ResourceManager.GetString("T4606", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4607() As String
            Get
                Return ResourceManager.GetString("T4607", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4608() As String
            Get
                Return ResourceManager.GetString("T4608", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4609() As String
            Get
                Return ResourceManager.GetString("T4609", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T461() As String
            Get
                Return ResourceManager.GetString("T461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4610() As String
            Get
                Return ResourceManager.GetString("T4610", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4611() As String
            Get
                Return ResourceManager.GetString("T4611", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4612() As String
            Get
                Return ResourceManager.GetString("T4612", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4613() As String
            Get
                Return ResourceManager.GetString("T4613", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4614() As String
            Get
                Return ResourceManager.GetString("T4614", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4615() As String
            Get
                Return ResourceManager.GetString("T4615", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4616() As String
            Get
                Return ResourceManager.GetString("T4616", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4617() As String
            Get
                Return ResourceManager.GetString("T4617", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4618() As String
            Get
                Return ResourceManager.GetString("T4618", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4619() As String
            Get
                Return ResourceManager.GetString("T4619", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T462() As String
            Get
                Return ResourceManager.GetString("T462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4620() As String
            Get
                Return ResourceManager.GetString("T4620", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4621() As String
            Get
                Return ResourceManager.GetString("T4621", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4622() As String
            Get
                Return ResourceManager.GetString("T4622", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4623() As String
            Get
                Return ResourceManager.GetString("T4623", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4624() As String
            Get
                Return ResourceManager.GetString("T4624", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4625() As String
            Get
                Return ResourceManager.GetString("T4625", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4626() As String
            Get
                Return ResourceManager.GetString("T4626", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4627() As String
            Get
                Return ResourceManager.GetString("T4627", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4628() As String
            Get
                Return ResourceManager.GetString("T4628", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4629() As String
            Get
                Return ResourceManager.GetString("T4629", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T463() As String
            Get
                Return ResourceManager.GetString("T463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4630() As String
            Get
                Return ResourceManager.GetString("T4630", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4631() As String
            Get
                Return ResourceManager.GetString("T4631", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4632() As String
            Get
                Return ResourceManager.GetString("T4632", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4633() As String
            Get
                Return ResourceManager.GetString("T4633", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4634() As String
            Get
                Return ResourceManager.GetString("T4634", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4635() As String
            Get
                Return ResourceManager.GetString("T4635", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4636() As String
            Get
                Return ResourceManager.GetString("T4636", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4637() As String
            Get
                Return ResourceManager.GetString("T4637", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4638() As String
            Get
                Return ResourceManager.GetString("T4638", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4639() As String
            Get
                Return ResourceManager.GetString("T4639", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T464() As String
            Get
                Return ResourceManager.GetString("T464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4640() As String
            Get
                Return ResourceManager.GetString("T4640", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4641() As String
            Get
                Return ResourceManager.GetString("T4641", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4642() As String
            Get
                Return ResourceManager.GetString("T4642", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4643() As String
            Get
                Return ResourceManager.GetString("T4643", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4644() As String
            Get
                Return ResourceManager.GetString("T4644", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4645() As String
            Get
                Return ResourceManager.GetString("T4645", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4646() As String
            Get
                Return ResourceManager.GetString("T4646", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4647() As String
            Get
                Return ResourceManager.GetString("T4647", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4648() As String
            Get
                Return ResourceManager.GetString("T4648", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4649() As String
            Get
                Return ResourceManager.GetString("T4649", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T465() As String
            Get
                Return ResourceManager.GetString("T465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4650() As String
            Get
                Return ResourceManager.GetString("T4650", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4651() As String
            Get
                Return ResourceManager.GetString("T4651", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4652() As String
            Get
                Return ResourceManager.GetString("T4652", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4653() As String
            Get
                Return ResourceManager.GetString("T4653", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4654() As String
            Get
                Return ResourceManager.GetString("T4654", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4655() As String
            Get
                Return ResourceManager.GetString("T4655", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4656() As String
            Get
                Return ResourceManager.GetString("T4656", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4657() As String
            Get
                Return ResourceManager.GetString("T4657", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4658() As String
            Get
                Return ResourceManager.GetString("T4658", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4659() As String
            Get
                Return ResourceManager.GetString("T4659", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T466() As String
            Get
                Return ResourceManager.GetString("T466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4660() As String
            Get
                Return ResourceManager.GetString("T4660", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4661() As String
            Get
                Return ResourceManager.GetString("T4661", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4662() As String
            Get
                Return ResourceManager.GetString("T4662", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4663() As String
            Get
                Return ResourceManager.GetString("T4663", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4664() As String
            Get
                Return ResourceManager.GetString("T4664", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4665() As String
            Get
                Return ResourceManager.GetString("T4665", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4666() As String
            Get
                Return ResourceManager.GetString("T4666", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4667() As String
            Get
                Return ResourceManager.GetString("T4667", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4668() As String
            Get
                Return ResourceManager.GetString("T4668", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4669() As String
            Get
                Return ResourceManager.GetString("T4669", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T467() As String
            Get
                Return ResourceManager.GetString("T467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4670() As String
            Get
                Return ResourceManager.GetString("T4670", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4671() As String
            Get
                Return ResourceManager.GetString("T4671", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4672() As String
            Get
                Return ResourceManager.GetString("T4672", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4673() As String
            Get
                Return ResourceManager.GetString("T4673", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4674() As String
            Get
                Return ResourceManager.GetString("T4674", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4675() As String
            Get
                Return ResourceManager.GetString("T4675", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4676() As String
            Get
                Return ResourceManager.GetString("T4676", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4677() As String
            Get
                Return ResourceManager.GetString("T4677", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4678() As String
            Get
                Return ResourceManager.GetString("T4678", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4679() As String
            Get
                Return ResourceManager.GetString("T4679", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T468() As String
            Get
                Return ResourceManager.GetString("T468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4680() As String
            Get
                Return ResourceManager.GetString("T4680", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4681() As String
            Get
                Return ResourceManager.GetString("T4681", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4682() As String
            Get
                Return ResourceManager.GetString("T4682", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4683() As String
            Get
                Return ResourceManager.GetString("T4683", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4684() As String
            Get
                Return ResourceManager.GetString("T4684", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4685() As String
            Get
                Return ResourceManager.GetString("T4685", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4686() As String
            Get
                Return ResourceManager.GetString("T4686", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4687() As String
            Get
                Return ResourceManager.GetString("T4687", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4688() As String
            Get
                Return ResourceManager.GetString("T4688", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4689() As String
            Get
                Return ResourceManager.GetString("T4689", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T469() As String
            Get
                Return ResourceManager.GetString("T469", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4690() As String
            Get
                Return ResourceManager.GetString("T4690", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4691() As String
            Get
                Return ResourceManager.GetString("T4691", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4692() As String
            Get
                Return ResourceManager.GetString("T4692", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4693() As String
            Get
                Return ResourceManager.GetString("T4693", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4694() As String
            Get
                Return ResourceManager.GetString("T4694", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4695() As String
            Get
                Return ResourceManager.GetString("T4695", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4696() As String
            Get
                Return ResourceManager.GetString("T4696", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4697() As String
            Get
                Return ResourceManager.GetString("T4697", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4698() As String
            Get
                Return ResourceManager.GetString("T4698", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4699() As String
            Get
                Return ResourceManager.GetString("T4699", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T47() As String
            Get
                Return ResourceManager.GetString("T47", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T470() As String
            Get
                Return ResourceManager.GetString("T470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4700() As String
            Get
                Return ResourceManager.GetString("T4700", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4701() As String
            Get
                Return ResourceManager.GetString("T4701", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4702() As String
            Get
                Return ResourceManager.GetString("T4702", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4703() As String
            Get
                Return ResourceManager.GetString("T4703", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4704() As String
            Get
                Return ResourceManager.GetString("T4704", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4705() As String
            Get
                Return ResourceManager.GetString("T4705", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4706() As String
            Get
                Return ResourceManager.GetString("T4706", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4707() As String
            Get
                Return ResourceManager.GetString("T4707", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4708() As String
            Get
                Return ResourceManager.GetString("T4708", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4709() As String
            Get
                Return ResourceManager.GetString("T4709", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T471() As String
            Get
                Return ResourceManager.GetString("T471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4710() As String
            Get
                Return ResourceManager.GetString("T4710", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4711() As String
            Get
                Return ResourceManager.GetString("T4711", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4712() As String
            Get
                Return ResourceManager.GetString("T4712", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4713() As String
            Get
                Return ResourceManager.GetString("T4713", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4714() As String
            Get
                Return ResourceManager.GetString("T4714", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4715() As String
            Get
                Return ResourceManager.GetString("T4715", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4716() As String
            Get
                Return ResourceManager.GetString("T4716", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4717() As String
            Get
                Return ResourceManager.GetString("T4717", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4718() As String
            Get
                Return ResourceManager.GetString("T4718", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4719() As String
            Get
                Return ResourceManager.GetString("T4719", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T472() As String
            Get
                Return ResourceManager.GetString("T472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4720() As String
            Get
                Return ResourceManager.GetString("T4720", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4721() As String
            Get
                Return ResourceManager.GetString("T4721", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4722() As String
            Get
                Return ResourceManager.GetString("T4722", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4723() As String
            Get
                Return ResourceManager.GetString("T4723", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4724() As String
            Get
                Return ResourceManager.GetString("T4724", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4725() As String
            Get
                Return ResourceManager.GetString("T4725", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4726() As String
            Get
                Return ResourceManager.GetString("T4726", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4727() As String
            Get
                Return ResourceManager.GetString("T4727", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4728() As String
            Get
                Return ResourceManager.GetString("T4728", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4729() As String
            Get
                Return ResourceManager.GetString("T4729", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T473() As String
            Get
                Return ResourceManager.GetString("T473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4730() As String
            Get
                Return ResourceManager.GetString("T4730", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4731() As String
            Get
                Return ResourceManager.GetString("T4731", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4732() As String
            Get
                Return ResourceManager.GetString("T4732", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4733() As String
            Get
                Return ResourceManager.GetString("T4733", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4734() As String
            Get
                Return ResourceManager.GetString("T4734", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4735() As String
            Get
                Return ResourceManager.GetString("T4735", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4736() As String
            Get
                Return ResourceManager.GetString("T4736", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4737() As String
            Get
                Return ResourceManager.GetString("T4737", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4738() As String
            Get
                Return ResourceManager.GetString("T4738", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4739() As String
            Get
                Return ResourceManager.GetString("T4739", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T474() As String
            Get
                Return ResourceManager.GetString("T474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4740() As String
            Get
                Return ResourceManager.GetString("T4740", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4741() As String
            Get
                Return ResourceManager.GetString("T4741", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4742() As String
            Get
                Return ResourceManager.GetString("T4742", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4743() As String
            Get
                Return ResourceManager.GetString("T4743", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4744() As String
            Get
                Return ResourceManager.GetString("T4744", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4745() As String
            Get
                Return ResourceManager.GetString("T4745", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4746() As String
            Get
                Return ResourceManager.GetString("T4746", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4747() As String
            Get
                Return ResourceManager.GetString("T4747", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4748() As String
            Get
                Return ResourceManager.GetString("T4748", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4749() As String
            Get
                Return ResourceManager.GetString("T4749", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T475() As String
            Get
                Return ResourceManager.GetString("T475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4750() As String
            Get
                Return ResourceManager.GetString("T4750", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4751() As String
            Get
                Return ResourceManager.GetString("T4751", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4752() As String
            Get
                Return ResourceManager.GetString("T4752", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4753() As String
            Get
                Return ResourceManager.GetString("T4753", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4754() As String
            Get
                Return ResourceManager.GetString("T4754", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4755() As String
            Get
                Return ResourceManager.GetString("T4755", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4756() As String
            Get
                Return ResourceManager.GetString("T4756", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4757() As String
            Get
                Return ResourceManager.GetString("T4757", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4758() As String
            Get
                Return ResourceManager.GetString("T4758", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4759() As String
            Get
                Return ResourceManager.GetString("T4759", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T476() As String
            Get
                Return ResourceManager.GetString("T476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4760() As String
            Get
                Return ResourceManager.GetString("T4760", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4761() As String
            Get
                Return ResourceManager.GetString("T4761", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4762() As String
            Get
                Return ResourceManager.GetString("T4762", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4763() As String
            Get
                Return ResourceManager.GetString("T4763", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4764() As String
            Get
                Return ResourceManager.GetString("T4764", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4765() As String
            Get
                Return ResourceManager.GetString("T4765", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4766() As String
            Get
                Return ResourceManager.GetString("T4766", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4767() As String
            Get
                Return ResourceManager.GetString("T4767", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4768() As String
            Get
                Return ResourceManager.GetString("T4768", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4769() As String
            Get
                Return ResourceManager.GetString("T4769", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T477() As String
            Get
                Return ResourceManager.GetString("T477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4771() As String
            Get
                Return ResourceManager.GetString("T4771", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4772() As String
            Get
                Return ResourceManager.GetString("T4772", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4773() As String
            Get
                Return ResourceManager.GetString("T4773", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4774() As String
            Get
                Return ResourceManager.GetString("T4774", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4775() As String
            Get
                Return ResourceManager.GetString("T4775", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4776() As String
            Get
                Return ResourceManager.GetString("T4776", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4777() As String
            Get
                Return ResourceManager.GetString("T4777", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4778() As String
            Get
                Return ResourceManager.GetString("T4778", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4779() As String
            Get
                Return ResourceManager.GetString("T4779", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T478() As String
            Get
                Return ResourceManager.GetString("T478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4780() As String
            Get
                Return ResourceManager.GetString("T4780", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4781() As String
            Get
                Return ResourceManager.GetString("T4781", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4782() As String
            Get
                Return ResourceManager.GetString("T4782", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4783() As String
            Get
                Return ResourceManager.GetString("T4783", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4784() As String
            Get
                Return ResourceManager.GetString("T4784", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4785() As String
            Get
                Return ResourceManager.GetString("T4785", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4786() As String
            Get
                Return ResourceManager.GetString("T4786", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4787() As String
            Get
                Return ResourceManager.GetString("T4787", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4788() As String
            Get
                Return ResourceManager.GetString("T4788", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4789() As String
            Get
                Return ResourceManager.GetString("T4789", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T479() As String
            Get
                Return ResourceManager.GetString("T479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4790() As String
            Get
                Return ResourceManager.GetString("T4790", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4791() As String
            Get
                Return ResourceManager.GetString("T4791", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4792() As String
            Get
                Return ResourceManager.GetString("T4792", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4793() As String
            Get
                Return ResourceManager.GetString("T4793", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4794() As String
            Get
                Return ResourceManager.GetString("T4794", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4795() As String
            Get
                Return ResourceManager.GetString("T4795", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4796() As String
            Get
                Return ResourceManager.GetString("T4796", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4797() As String
            Get
                Return ResourceManager.GetString("T4797", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4798() As String
            Get
                Return ResourceManager.GetString("T4798", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4799() As String
            Get
                Return ResourceManager.GetString("T4799", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T48() As String
            Get
                Return ResourceManager.GetString("T48", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T480() As String
            Get
                Return ResourceManager.GetString("T480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4800() As String
            Get
                Return ResourceManager.GetString("T4800", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4801() As String
            Get
                Return ResourceManager.GetString("T4801", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4802() As String
            Get
                Return ResourceManager.GetString("T4802", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4803() As String
            Get
                Return ResourceManager.GetString("T4803", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4804() As String
            Get
                Return ResourceManager.GetString("T4804", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4805() As String
            Get
                Return ResourceManager.GetString("T4805", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4806() As String
            Get
                Return ResourceManager.GetString("T4806", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4807() As String
            Get
                Return ResourceManager.GetString("T4807", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4808() As String
            Get
                Return ResourceManager.GetString("T4808", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4809() As String
            Get
                Return ResourceManager.GetString("T4809", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T481() As String
            Get
                Return ResourceManager.GetString("T481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4810() As String
            Get
                Return ResourceManager.GetString("T4810", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4811() As String
            Get
                Return ResourceManager.GetString("T4811", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4812() As String
            Get
                Return ResourceManager.GetString("T4812", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4813() As String
            Get
                Return ResourceManager.GetString("T4813", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4814() As String
            Get
                Return ResourceManager.GetString("T4814", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4815() As String
            Get
                Return ResourceManager.GetString("T4815", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4816() As String
            Get
                Return ResourceManager.GetString("T4816", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4817() As String
            Get
                Return ResourceManager.GetString("T4817", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4818() As String
            Get
                Return ResourceManager.GetString("T4818", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4819() As String
            Get
                Return ResourceManager.GetString("T4819", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T482() As String
            Get
                Return ResourceManager.GetString("T482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4820() As String
            Get
                Return ResourceManager.GetString("T4820", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4821() As String
            Get
                Return ResourceManager.GetString("T4821", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4822() As String
            Get
                Return ResourceManager.GetString("T4822", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4823() As String
            Get
                Return ResourceManager.GetString("T4823", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4824() As String
            Get
                Return ResourceManager.GetString("T4824", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4825() As String
            Get
                Return ResourceManager.GetString("T4825", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4826() As String
            Get
                Return ResourceManager.GetString("T4826", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4827() As String
            Get
                Return ResourceManager.GetString("T4827", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4828() As String
            Get
                Return ResourceManager.GetString("T4828", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4829() As String
            Get
                Return ResourceManager.GetString("T4829", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T483() As String
            Get
                Return ResourceManager.GetString("T483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4830() As String
            Get
                Return ResourceManager.GetString("T4830", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4831() As String
            Get
                Return ResourceManager.GetString("T4831", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4832() As String
            Get
                Return ResourceManager.GetString("T4832", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4833() As String
            Get
                Return ResourceManager.GetString("T4833", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4834() As String
            Get
                Return ResourceManager.GetString("T4834", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4835() As String
            Get
                Return ResourceManager.GetString("T4835", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4836() As String
            Get
                Return ResourceManager.GetString("T4836", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4837() As String
            Get
                Return ResourceManager.GetString("T4837", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4838() As String
            Get
                Return ResourceManager.GetString("T4838", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4839() As String
            Get
                Return ResourceManager.GetString("T4839", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
