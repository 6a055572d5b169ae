Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T9282() As String
            Get
                Return ResourceManager.GetString("T9282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9283() As String
            Get
                Return ResourceManager.GetString("T9283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9284() As String
            Get
                Return ResourceManager.GetString("T9284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9285() As String
            Get
                Return ResourceManager.GetString("T9285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9286() As String
            Get
                Return ResourceManager.GetString("T9286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9287() As String
            Get
                Return ResourceManager.GetString("T9287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9288() As String
            Get
                Return ResourceManager.GetString("T9288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9289() As String
            Get
                Return ResourceManager.GetString("T9289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T929() As String
            Get
                Return ResourceManager.GetString("T929", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9290() As String
            Get
                Return ResourceManager.GetString("T9290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9291() As String
            Get
                Return ResourceManager.GetString("T9291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9292() As String
            Get
                Return ResourceManager.GetString("T9292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9293() As String
            Get
                Return ResourceManager.GetString("T9293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9294() As String
            Get
                Return ResourceManager.GetString("T9294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9295() As String
            Get
                Return ResourceManager.GetString("T9295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9296() As String
            Get
                Return ResourceManager.GetString("T9296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9297() As String
            Get
                Return ResourceManager.GetString("T9297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9298() As String
            Get
                Return ResourceManager.GetString("T9298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9299() As String
            Get
                Return ResourceManager.GetString("T9299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T93() As String
            Get
                Return ResourceManager.GetString("T93", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T930() As String
            Get
                Return ResourceManager.GetString("T930", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9300() As String
            Get
                Return ResourceManager.GetString("T9300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9301() As String
            Get
                Return ResourceManager.GetString("T9301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9302() As String
            Get
                Return ResourceManager.GetString("T9302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9303() As String
            Get
                Return ResourceManager.GetString("T9303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9304() As String
            Get
                Return ResourceManager.GetString("T9304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9305() As String
            Get
                Return ResourceManager.GetString("T9305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9306() As String
            Get
                Return ResourceManager.GetString("T9306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9307() As String
            Get
                Return ResourceManager.GetString("T9307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9308() As String
            Get
                Return ResourceManager.GetString("T9308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9309() As String
            Get
                Return ResourceManager.GetString("T9309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T931() As String
            Get
                Return ResourceManager.GetString("T931", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9310() As String
            Get
                Return ResourceManager.GetString("T9310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9311() As String
            Get
                Return ResourceManager.GetString("T9311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9312() As String
            Get
                Return ResourceManager.GetString("T9312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9313() As String
            Get
                Return ResourceManager.GetString("T9313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9314() As String
            Get
                Return ResourceManager.GetString("T9314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9315() As String
            Get
                Return ResourceManager.GetString("T9315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9316() As String
            Get
                Return ResourceManager.GetString("T9316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9317() As String
            Get
                Return ResourceManager.GetString("T9317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9318() As String
            Get
                Return ResourceManager.GetString("T9318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9319() As String
            Get
                Return ResourceManager.GetString("T9319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T932() As String
            Get
                Return ResourceManager.GetString("T932", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9320() As String
            Get
                Return ResourceManager.GetString("T9320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9321() As String
            Get
                Return ResourceManager.GetString("T9321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9322() As String
            Get
                Return ResourceManager.GetString("T9322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9323() As String
            Get
                Return ResourceManager.GetString("T9323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9324() As String
            Get
                Return ResourceManager.GetString("T9324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9325() As String
            Get
                Return ResourceManager.GetString("T9325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9326() As String
            Get
                Return ResourceManager.GetString("T9326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9327() As String
            Get
                Return ResourceManager.GetString("T9327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9328() As String
            Get
                Return ResourceManager.GetString("T9328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9329() As String
            Get
                Return ResourceManager.GetString("T9329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T933() As String
            Get
                Return ResourceManager.GetString("T933", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9330() As String
            Get
                Return ResourceManager.GetString("T9330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9331() As String
            Get
                Return ResourceManager.GetString("T9331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9332() As String
            Get
                Return ResourceManager.GetString("T9332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9333() As String
            Get
                Return ResourceManager.GetString("T9333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9334() As String
            Get
                Return ResourceManager.GetString("T9334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9335() As String
            Get
                Return ResourceManager.GetString("T9335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9336() As String
            Get
                Return ResourceManager.GetString("T9336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9337() As String
            Get
                Return ResourceManager.GetString("T9337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9338() As String
            Get
                Return ResourceManager.GetString("T9338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9339() As String
            Get
                Return ResourceManager.GetString("T9339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T934() As String
            Get
                Return ResourceManager.GetString("T934", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9340() As String
            Get
                Return ResourceManager.GetString("T9340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9341() As String
            Get
                Return ResourceManager.GetString("T9341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9342() As String
            Get
                Return ResourceManager.GetString("T9342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9343() As String
            Get
                Return ResourceManager.GetString("T9343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9344() As String
            Get
                Return ResourceManager.GetString("T9344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9345() As String
            Get
                Return ResourceManager.GetString("T9345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9346() As String
            Get
                Return ResourceManager.GetString("T9346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9347() As String
            Get
                Return ResourceManager.GetString("T9347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9348() As String
            Get
                Return ResourceManager.GetString("T9348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9349() As String
            Get
                Return ResourceManager.GetString("T9349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T935() As String
            Get
                Return ResourceManager.GetString("T935", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9350() As String
            Get
                Return ResourceManager.GetString("T9350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9351() As String
            Get
                Return ResourceManager.GetString("T9351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9352() As String
            Get
                Return ResourceManager.GetString("T9352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9353() As String
            Get
                Return ResourceManager.GetString("T9353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9354() As String
            Get
                Return ResourceManager.GetString("T9354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9355() As String
            Get
                Return ResourceManager.GetString("T9355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9356() As String
            Get
                Return ResourceManager.GetString("T9356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9357() As String
            Get
                Return ResourceManager.GetString("T9357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9358() As String
            Get
                Return ResourceManager.GetString("T9358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9359() As String
            Get
                Return ResourceManager.GetString("T9359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T936() As String
            Get
                Return ResourceManager.GetString("T936", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9360() As String
            Get
                Return ResourceManager.GetString("T9360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9361() As String
            Get
                Return ResourceManager.GetString("T9361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9362() As String
            Get
                Return ResourceManager.GetString("T9362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9363() As String
            Get
                Return ResourceManager.GetString("T9363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9364() As String
            Get
                Return ResourceManager.GetString("T9364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9365() As String
            Get
                Return ResourceManager.GetString("T9365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9366() As String
            Get
                Return ResourceManager.GetString("T9366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9367() As String
            Get
                Return ResourceManager.GetString("T9367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9369() As String
            Get
                Return ResourceManager.GetString("T9369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T937() As String
            Get
                Return ResourceManager.GetString("T937", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9370() As String
            Get
                Return ResourceManager.GetString("T9370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9372() As String
            Get
                Return ResourceManager.GetString("T9372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9373() As String
            Get
                Return ResourceManager.GetString("T9373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9374() As String
            Get
                Return ResourceManager.GetString("T9374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9375() As String
            Get
                Return ResourceManager.GetString("T9375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9376() As String
            Get
                Return ResourceManager.GetString("T9376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9377() As String
            Get
                Return ResourceManager.GetString("T9377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9378() As String
            Get
                Return ResourceManager.GetString("T9378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9379() As String
            Get
                Return ResourceManager.GetString("T9379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T938() As String
            Get
                Return ResourceManager.GetString("T938", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9380() As String
            Get
                Return ResourceManager.GetString("T9380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9381() As String
            Get
                Return ResourceManager.GetString("T9381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9382() As String
            Get
                Return ResourceManager.GetString("T9382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9383() As String
            Get
                Return ResourceManager.GetString("T9383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9384() As String
            Get
                Return ResourceManager.GetString("T9384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9385() As String
            Get
                Return ResourceManager.GetString("T9385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9386() As String
            Get
                Return ResourceManager.GetString("T9386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9387() As String
            Get
                Return ResourceManager.GetString("T9387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9388() As String
            Get
                Return ResourceManager.GetString("T9388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9389() As String
            Get
                Return ResourceManager.GetString("T9389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T939() As String
            Get
                Return ResourceManager.GetString("T939", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9390() As String
            Get
                Return ResourceManager.GetString("T9390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9391() As String
            Get
                Return ResourceManager.GetString("T9391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9392() As String
            Get
                Return ResourceManager.GetString("T9392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9393() As String
            Get
                Return ResourceManager.GetString("T9393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9394() As String
            Get
                Return ResourceManager.GetString("T9394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9395() As String
            Get
                Return ResourceManager.GetString("T9395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9396() As String
            Get
                Return ResourceManager.GetString("T9396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9397() As String
            Get
                Return ResourceManager.GetString("T9397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9398() As String
            Get
                Return ResourceManager.GetString("T9398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9399() As String
            Get
                Return ResourceManager.GetString("T9399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T94() As String
            Get
                Return ResourceManager.GetString("T94", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T940() As String
            Get
                Return ResourceManager.GetString("T940", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9400() As String
            Get
                Return ResourceManager.GetString("T9400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9401() As String
            Get
                Return ResourceManager.GetString("T9401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9402() As String
            Get
                Return ResourceManager.GetString("T9402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9403() As String
            Get
                Return ResourceManager.GetString("T9403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9404() As String
            Get
                Return ResourceManager.GetString("T9404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9405() As String
            Get
                Return ResourceManager.GetString("T9405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9406() As String
            Get
                Return ResourceManager.GetString("T9406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9407() As String
            Get
                Return ResourceManager.GetString("T9407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9408() As String
            Get
                Return ResourceManager.GetString("T9408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9409() As String
            Get
                Return ResourceManager.GetString("T9409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T941() As String
            Get
                Return ResourceManager.GetString("T941", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9410() As String
            Get
                Return ResourceManager.GetString("T9410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9411() As String
            Get
                Return ResourceManager.GetString("T9411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9412() As String
            Get
                Return ResourceManager.GetString("T9412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9413() As String
            Get
                Return ResourceManager.GetString("T9413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9414() As String
            Get
                Return ResourceManager.GetString("T9414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9415() As String
            Get
                Return ResourceManager.GetString("T9415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9416() As String
            Get
                Return ResourceManager.GetString("T9416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9417() As String
            Get
                Return ResourceManager.GetString("T9417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9418() As String
            Get
                Return ResourceManager.GetString("T9418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9419() As String
            Get
                Return ResourceManager.GetString("T9419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T942() As String
            Get
                Return ResourceManager.GetString("T942", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9420() As String
            Get
                Return ResourceManager.GetString("T9420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9421() As String
            Get
                Return ResourceManager.GetString("T9421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9422() As String
            Get
                Return ResourceManager.GetString("T9422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9423() As String
            Get
                Return ResourceManager.GetString("T9423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9424() As String
            Get
                Return ResourceManager.GetString("T9424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9425() As String
            Get
                Return ResourceManager.GetString("T9425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9426() As String
            Get
                Return ResourceManager.GetString("T9426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9427() As String
            Get
                Return ResourceManager.GetString("T9427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9428() As String
            Get
                Return ResourceManager.GetString("T9428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9429() As String
            Get
                Return ResourceManager.GetString("T9429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T943() As String
            Get
                Return ResourceManager.GetString("T943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9430() As String
            Get
                Return ResourceManager.GetString("T9430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9431() As String
            Get
                Return ResourceManager.GetString("T9431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9432() As String
            Get
                Return ResourceManager.GetString("T9432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9433() As String
            Get
                Return ResourceManager.GetString("T9433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9434() As String
            Get
                Return ResourceManager.GetString("T9434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9435() As String
            Get
                Return ResourceManager.GetString("T9435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9436() As String
            Get
                Return ResourceManager.GetString("T9436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9437() As String
            Get
                Return ResourceManager.GetString("T9437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9438() As String
            Get
                Return ResourceManager.GetString("T9438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9439() As String
            Get
                Return ResourceManager.GetString("T9439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T944() As String
            Get
                Return ResourceManager.GetString("T944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9440() As String
            Get
                Return ResourceManager.GetString("T9440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9441() As String
            Get
                Return ResourceManager.GetString("T9441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9442() As String
            Get
                Return ResourceManager.GetString("T9442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9443() As String
            Get
                Return ResourceManager.GetString("T9443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9444() As String
            Get
                Return ResourceManager.GetString("T9444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9445() As String
            Get
                Return ResourceManager.GetString("T9445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9446() As String
            Get
                Return ResourceManager.GetString("T9446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9447() As String
            Get
                Return ResourceManager.GetString("T9447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9448() As String
            Get
                Return ResourceManager.GetString("T9448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9449() As String
            Get
                Return ResourceManager.GetString("T9449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T945() As String
            Get
                Return ResourceManager.GetString("T945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9450() As String
            Get
                Return ResourceManager.GetString("T9450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9451() As String
            Get
                Return ResourceManager.GetString("T9451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9452() As String
            Get
                Return ResourceManager.GetString("T9452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9453() As String
            Get
                Return ResourceManager.GetString("T9453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9454() As String
            Get
                Return ResourceManager.GetString("T9454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9455() As String
            Get
                Return ResourceManager.GetString("T9455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9456() As String
            Get
                Return ResourceManager.GetString("T9456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9457() As String
            Get
                Return ResourceManager.GetString("T9457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9459() As String
            Get
                Return ResourceManager.GetString("T9459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T946() As String
            Get
                Return ResourceManager.GetString("T946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9460() As String
            Get
                Return ResourceManager.GetString("T9460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9461() As String
            Get
                Return ResourceManager.GetString("T9461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9462() As String
            Get
                Return ResourceManager.GetString("T9462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9463() As String
            Get
                Return ResourceManager.GetString("T9463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9464() As String
            Get
                Return ResourceManager.GetString("T9464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9465() As String
            Get
                Return ResourceManager.GetString("T9465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9466() As String
            Get
                Return ResourceManager.GetString("T9466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9467() As String
            Get
                Return ResourceManager.GetString("T9467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9468() As String
            Get
                Return ResourceManager.GetString("T9468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9469() As String
            Get
                Return ResourceManager.GetString("T9469", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T947() As String
            Get
                Return ResourceManager.GetString("T947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9470() As String
            Get
                Return ResourceManager.GetString("T9470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9471() As String
            Get
                Return ResourceManager.GetString("T9471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9472() As String
            Get
                Return ResourceManager.GetString("T9472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9473() As String
            Get
                Return ResourceManager.GetString("T9473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9474() As String
            Get
                Return ResourceManager.GetString("T9474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9475() As String
            Get
                Return ResourceManager.GetString("T9475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9476() As String
            Get
                Return ResourceManager.GetString("T9476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9477() As String
            Get
                Return ResourceManager.GetString("T9477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9478() As String
            Get
                Return ResourceManager.GetString("T9478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9479() As String
            Get
                Return ResourceManager.GetString("T9479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T948() As String
            Get
                Return ResourceManager.GetString("T948", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9480() As String
            Get
                Return ResourceManager.GetString("T9480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9481() As String
            Get
                Return ResourceManager.GetString("T9481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9482() As String
            Get
                Return ResourceManager.GetString("T9482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9483() As String
            Get
                Return ResourceManager.GetString("T9483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9485() As String
            Get
                Return ResourceManager.GetString("T9485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9486() As String
            Get
                Return ResourceManager.GetString("T9486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9487() As String
            Get
                Return ResourceManager.GetString("T9487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9488() As String
            Get
                Return ResourceManager.GetString("T9488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9489() As String
            Get
                Return ResourceManager.GetString("T9489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T949() As String
            Get
                Return ResourceManager.GetString("T949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9490() As String
            Get
                Return ResourceManager.GetString("T9490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9491() As String
            Get
                Return ResourceManager.GetString("T9491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9492() As String
            Get
                Return ResourceManager.GetString("T9492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9493() As String
            Get
                Return ResourceManager.GetString("T9493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9494() As String
            Get
                Return ResourceManager.GetString("T9494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9495() As String
            Get
                Return ResourceManager.GetString("T9495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9496() As String
            Get
                Return ResourceManager.GetString("T9496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9497() As String
            Get
                Return ResourceManager.GetString("T9497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9498() As String
            Get
                Return ResourceManager.GetString("T9498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9499() As String
            Get
                Return ResourceManager.GetString("T9499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T95() As String
            Get
                Return ResourceManager.GetString("T95", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T950() As String
            Get
                Return ResourceManager.GetString("T950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9500() As String
            Get
                Return ResourceManager.GetString("T9500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9501() As String
            Get
                Return ResourceManager.GetString("T9501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9502() As String
            Get
                Return ResourceManager.GetString("T9502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9503() As String
            Get
                Return ResourceManager.GetString("T9503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9504() As String
            Get
                Return ResourceManager.GetString("T9504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9505() As String
            Get
                Return ResourceManager.GetString("T9505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9506() As String
            Get
                Return ResourceManager.GetString("T9506", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9507() As String
            Get
                Return ResourceManager.GetString("T9507", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9508() As String
            Get
                Return ResourceManager.GetString("T9508", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9509() As String
            Get
                Return ResourceManager.GetString("T9509", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T951() As String
            Get
                Return ResourceManager.GetString("T951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9510() As String
            Get
                Return ResourceManager.GetString("T9510", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9511() As String
            Get
                Return ResourceManager.GetString("T9511", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9512() As String
            Get
                Return ResourceManager.GetString("T9512", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9513() As String
            Get
                Return ResourceManager.GetString("T9513", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9514() As String
            Get
                Return ResourceManager.GetString("T9514", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9515() As String
            Get
                Return ResourceManager.GetString("T9515", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9516() As String
            Get
                Return ResourceManager.GetString("T9516", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9517() As String
            Get
                Return ResourceManager.GetString("T9517", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9518() As String
            Get
                Return ResourceManager.GetString("T9518", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9519() As String
            Get
                Return ResourceManager.GetString("T9519", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T952() As String
            Get
                Return ResourceManager.GetString("T952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9520() As String
            Get
                Return ResourceManager.GetString("T9520", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9521() As String
            Get
                Return ResourceManager.GetString("T9521", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9522() As String
            Get
                Return ResourceManager.GetString("T9522", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9523() As String
            Get
                Return ResourceManager.GetString("T9523", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9524() As String
            Get
                Return ResourceManager.GetString("T9524", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9525() As String
            Get
                Return ResourceManager.GetString("T9525", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9526() As String
            Get
                Return ResourceManager.GetString("T9526", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9527() As String
            Get
                Return ResourceManager.GetString("T9527", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9528() As String
            Get
                Return ResourceManager.GetString("T9528", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9529() As String
            Get
                Return ResourceManager.GetString("T9529", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T953() As String
            Get
                Return ResourceManager.GetString("T953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9530() As String
            Get
                Return ResourceManager.GetString("T9530", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9531() As String
            Get
                Return ResourceManager.GetString("T9531", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9532() As String
            Get
                Return ResourceManager.GetString("T9532", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9533() As String
            Get
                Return ResourceManager.GetString("T9533", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9534() As String
            Get
                Return ResourceManager.GetString("T9534", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9535() As String
            Get
                Return ResourceManager.GetString("T9535", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9536() As String
            Get
                Return ResourceManager.GetString("T9536", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9537() As String
            Get
                Return ResourceManager.GetString("T9537", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9538() As String
            Get
                Return ResourceManager.GetString("T9538", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9539() As String
            Get
                Return ResourceManager.GetString("T9539", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T954() As String
            Get
                Return ResourceManager.GetString("T954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9540() As String
            Get
                Return ResourceManager.GetString("T9540", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9541() As String
            Get
                Return ResourceManager.GetString("T9541", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9542() As String
            Get
                Return ResourceManager.GetString("T9542", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T9543() As String
            Get
                Return ResourceManager.GetString("T9543", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
