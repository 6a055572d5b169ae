Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T8241() As String
            Get
                Return ResourceManager.GetString("T8241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8242() As String
            Get
                Return ResourceManager.GetString("T8242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8243() As String
            Get
                Return ResourceManager.GetString("T8243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8244() As String
            Get
                Return ResourceManager.GetString("T8244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8245() As String
            Get
                Return ResourceManager.GetString("T8245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8246() As String
            Get
                Return ResourceManager.GetString("T8246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8247() As String
            Get
                Return ResourceManager.GetString("T8247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8248() As String
            Get
                Return ResourceManager.GetString("T8248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8249() As String
            Get
                Return ResourceManager.GetString("T8249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T825() As String
            Get
                Return ResourceManager.GetString("T825", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8250() As String
            Get
                Return ResourceManager.GetString("T8250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8251() As String
            Get
                Return ResourceManager.GetString("T8251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8252() As String
            Get
                Return ResourceManager.GetString("T8252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8253() As String
            Get
                Return ResourceManager.GetString("T8253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8254() As String
            Get
                Return ResourceManager.GetString("T8254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8255() As String
            Get
                Return ResourceManager.GetString("T8255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8256() As String
            Get
                Return ResourceManager.GetString("T8256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8257() As String
            Get
                Return ResourceManager.GetString("T8257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8258() As String
            Get
                Return ResourceManager.GetString("T8258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8259() As String
            Get
                Return ResourceManager.GetString("T8259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T826() As String
            Get
                Return ResourceManager.GetString("T826", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8260() As String
            Get
                Return ResourceManager.GetString("T8260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8261() As String
            Get
                Return ResourceManager.GetString("T8261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8262() As String
            Get
                Return ResourceManager.GetString("T8262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8263() As String
            Get
                Return ResourceManager.GetString("T8263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8264() As String
            Get
                Return ResourceManager.GetString("T8264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8265() As String
            Get
                Return ResourceManager.GetString("T8265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8266() As String
            Get
                Return ResourceManager.GetString("T8266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8267() As String
            Get
                Return ResourceManager.GetString("T8267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8268() As String
            Get
                Return ResourceManager.GetString("T8268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8269() As String
            Get
                Return ResourceManager.GetString("T8269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T827() As String
            Get
                Return ResourceManager.GetString("T827", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8270() As String
            Get
                Return ResourceManager.GetString("T8270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8271() As String
            Get
                Return ResourceManager.GetString("T8271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8272() As String
            Get
                Return ResourceManager.GetString("T8272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8273() As String
            Get
                Return ResourceManager.GetString("T8273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8274() As String
            Get
                Return ResourceManager.GetString("T8274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8275() As String
            Get
                Return ResourceManager.GetString("T8275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8276() As String
            Get
                Return ResourceManager.GetString("T8276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8277() As String
            Get
                Return ResourceManager.GetString("T8277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8278() As String
            Get
                Return ResourceManager.GetString("T8278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8279() As String
            Get
                Return ResourceManager.GetString("T8279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T828() As String
            Get
                Return ResourceManager.GetString("T828", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8280() As String
            Get
                Return ResourceManager.GetString("T8280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8281() As String
            Get
                Return ResourceManager.GetString("T8281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8282() As String
            Get
                Return ResourceManager.GetString("T8282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8283() As String
            Get
                Return ResourceManager.GetString("T8283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8284() As String
            Get
                Return ResourceManager.GetString("T8284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8285() As String
            Get
                Return ResourceManager.GetString("T8285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8286() As String
            Get
                Return ResourceManager.GetString("T8286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8287() As String
            Get
                Return ResourceManager.GetString("T8287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8288() As String
            Get
                Return ResourceManager.GetString("T8288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8289() As String
            Get
                Return ResourceManager.GetString("T8289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T829() As String
            Get
                Return ResourceManager.GetString("T829", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8290() As String
            Get
                Return ResourceManager.GetString("T8290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8291() As String
            Get
                Return ResourceManager.GetString("T8291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8292() As String
            Get
                Return ResourceManager.GetString("T8292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8293() As String
            Get
                Return ResourceManager.GetString("T8293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8294() As String
            Get
                Return ResourceManager.GetString("T8294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8295() As String
            Get
                Return ResourceManager.GetString("T8295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8296() As String
            Get
                Return ResourceManager.GetString("T8296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8297() As String
            Get
                Return ResourceManager.GetString("T8297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8298() As String
            Get
                Return ResourceManager.GetString("T8298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8299() As String
            Get
                Return ResourceManager.GetString("T8299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T83() As String
            Get
                Return ResourceManager.GetString("T83", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T830() As String
            Get
                Return ResourceManager.GetString("T830", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8300() As String
            Get
                Return ResourceManager.GetString("T8300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8301() As String
            Get
                Return ResourceManager.GetString("T8301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8302() As String
            Get
                Return ResourceManager.GetString("T8302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8303() As String
            Get
                Return ResourceManager.GetString("T8303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8304() As String
            Get
                Return ResourceManager.GetString("T8304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8305() As String
            Get
                Return ResourceManager.GetString("T8305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8306() As String
            Get
                Return ResourceManager.GetString("T8306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8307() As String
            Get
                Return ResourceManager.GetString("T8307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8308() As String
            Get
                Return ResourceManager.GetString("T8308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8309() As String
            Get
                Return ResourceManager.GetString("T8309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T831() As String
            Get
                Return ResourceManager.GetString("T831", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8310() As String
            Get
                Return ResourceManager.GetString("T8310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8311() As String
            Get
                Return ResourceManager.GetString("T8311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8312() As String
            Get
                Return ResourceManager.GetString("T8312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8313() As String
            Get
                Return ResourceManager.GetString("T8313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8314() As String
            Get
                Return ResourceManager.GetString("T8314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8315() As String
            Get
                Return ResourceManager.GetString("T8315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8316() As String
            Get
                Return ResourceManager.GetString("T8316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8317() As String
            Get
                Return ResourceManager.GetString("T8317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8318() As String
            Get
                Return ResourceManager.GetString("T8318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8319() As String
            Get
                Return ResourceManager.GetString("T8319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T832() As String
            Get
                Return ResourceManager.GetString("T832", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8320() As String
            Get
                Return ResourceManager.GetString("T8320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8321() As String
            Get
                Return ResourceManager.GetString("T8321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8322() As String
            Get
                Return ResourceManager.GetString("T8322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8323() As String
            Get
                Return ResourceManager.GetString("T8323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8324() As String
            Get
                Return ResourceManager.GetString("T8324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8325() As String
            Get
                Return ResourceManager.GetString("T8325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8326() As String
            Get
                Return ResourceManager.GetString("T8326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8327() As String
            Get
                Return ResourceManager.GetString("T8327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8328() As String
            Get
                Return ResourceManager.GetString("T8328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8329() As String
            Get
                Return ResourceManager.GetString("T8329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T833() As String
            Get
                Return ResourceManager.GetString("T833", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8330() As String
            Get
                Return ResourceManager.GetString("T8330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8331() As String
            Get
                Return ResourceManager.GetString("T8331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8332() As String
            Get
                Return ResourceManager.GetString("T8332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8333() As String
            Get
                Return ResourceManager.GetString("T8333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8334() As String
            Get
                Return ResourceManager.GetString("T8334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8335() As String
            Get
                Return ResourceManager.GetString("T8335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8336() As String
            Get
                Return ResourceManager.GetString("T8336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8337() As String
            Get
                Return ResourceManager.GetString("T8337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8338() As String
            Get
                Return ResourceManager.GetString("T8338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8339() As String
            Get
                Return ResourceManager.GetString("T8339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T834() As String
            Get
                Return ResourceManager.GetString("T834", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8340() As String
            Get
                Return ResourceManager.GetString("T8340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8341() As String
            Get
                Return ResourceManager.GetString("T8341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8342() As String
            Get
                Return ResourceManager.GetString("T8342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8343() As String
            Get
                Return ResourceManager.GetString("T8343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8344() As String
            Get
                Return ResourceManager.GetString("T8344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8345() As String
            Get
                Return ResourceManager.GetString("T8345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8346() As String
            Get
                Return ResourceManager.GetString("T8346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8347() As String
            Get
                Return ResourceManager.GetString("T8347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8348() As String
            Get
                Return ResourceManager.GetString("T8348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8349() As String
            Get
                Return ResourceManager.GetString("T8349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T835() As String
            Get
                Return ResourceManager.GetString("T835", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8350() As String
            Get
                Return ResourceManager.GetString("T8350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8351() As String
            Get
                Return ResourceManager.GetString("T8351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8352() As String
            Get
                Return ResourceManager.GetString("T8352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8353() As String
            Get
                Return ResourceManager.GetString("T8353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8354() As String
            Get
                Return ResourceManager.GetString("T8354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8355() As String
            Get
                Return ResourceManager.GetString("T8355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8356() As String
            Get
                Return ResourceManager.GetString("T8356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8357() As String
            Get
                Return ResourceManager.GetString("T8357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8358() As String
            Get
                Return ResourceManager.GetString("T8358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8359() As String
            Get
                Return ResourceManager.GetString("T8359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T836() As String
            Get
                Return ResourceManager.GetString("T836", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8360() As String
            Get
                Return ResourceManager.GetString("T8360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8361() As String
            Get
                Return ResourceManager.GetString("T8361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8362() As String
            Get
                Return ResourceManager.GetString("T8362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8363() As String
            Get
                Return ResourceManager.GetString("T8363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8364() As String
            Get
                Return ResourceManager.GetString("T8364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8365() As String
            Get
                Return ResourceManager.GetString("T8365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8366() As String
            Get
                Return ResourceManager.GetString("T8366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8367() As String
            Get
                Return ResourceManager.GetString("T8367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8368() As String
            Get
                Return ResourceManager.GetString("T8368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8369() As String
            Get
                Return ResourceManager.GetString("T8369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T837() As String
            Get
                Return ResourceManager.GetString("T837", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8370() As String
            Get
                Return ResourceManager.GetString("T8370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8371() As String
            Get
                Return ResourceManager.GetString("T8371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8372() As String
            Get
                Return ResourceManager.GetString("T8372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8373() As String
            Get
                Return ResourceManager.GetString("T8373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8374() As String
            Get
                Return ResourceManager.GetString("T8374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8375() As String
            Get
                Return ResourceManager.GetString("T8375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8377() As String
            Get
                Return ResourceManager.GetString("T8377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8378() As String
            Get
                Return ResourceManager.GetString("T8378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8379() As String
            Get
                Return ResourceManager.GetString("T8379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T838() As String
            Get
                Return ResourceManager.GetString("T838", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8380() As String
            Get
                Return ResourceManager.GetString("T8380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8381() As String
            Get
                Return ResourceManager.GetString("T8381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8382() As String
            Get
                Return ResourceManager.GetString("T8382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8383() As String
            Get
                Return ResourceManager.GetString("T8383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8384() As String
            Get
                Return ResourceManager.GetString("T8384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8385() As String
            Get
                Return ResourceManager.GetString("T8385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8386() As String
            Get
                Return ResourceManager.GetString("T8386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8387() As String
            Get
                Return ResourceManager.GetString("T8387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8388() As String
            Get
                Return ResourceManager.GetString("T8388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8389() As String
            Get
                Return ResourceManager.GetString("T8389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T839() As String
            Get
                Return ResourceManager.GetString("T839", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8390() As String
            Get
                Return ResourceManager.GetString("T8390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8391() As String
            Get
                Return ResourceManager.GetString("T8391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8392() As String
            Get
                Return ResourceManager.GetString("T8392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8393() As String
            Get
                Return ResourceManager.GetString("T8393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8394() As String
            Get
                Return ResourceManager.GetString("T8394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8395() As String
            Get
                Return ResourceManager.GetString("T8395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8396() As String
            Get
                Return ResourceManager.GetString("T8396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8397() As String
            Get
                Return ResourceManager.GetString("T8397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8398() As String
            Get
                Return ResourceManager.GetString("T8398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8399() As String
            Get
                Return ResourceManager.GetString("T8399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T84() As String
            Get
                Return ResourceManager.GetString("T84", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T840() As String
            Get
                Return ResourceManager.GetString("T840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8400() As String
            Get
                Return ResourceManager.GetString("T8400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8401() As String
            Get
                Return ResourceManager.GetString("T8401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8402() As String
            Get
                Return ResourceManager.GetString("T8402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8403() As String
            Get
                Return ResourceManager.GetString("T8403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8404() As String
            Get
                Return ResourceManager.GetString("T8404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8405() As String
            Get
                Return ResourceManager.GetString("T8405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8406() As String
            Get
                Return ResourceManager.GetString("T8406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8407() As String
            Get
                Return ResourceManager.GetString("T8407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8408() As String
            Get
                Return ResourceManager.GetString("T8408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8409() As String
            Get
                Return ResourceManager.GetString("T8409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T841() As String
            Get
                Return ResourceManager.GetString("T841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8410() As String
            Get
                Return ResourceManager.GetString("T8410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8411() As String
            Get
                Return ResourceManager.GetString("T8411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8412() As String
            Get
                Return ResourceManager.GetString("T8412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8413() As String
            Get
                Return ResourceManager.GetString("T8413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8414() As String
            Get
                Return ResourceManager.GetString("T8414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8415() As String
            Get
                Return ResourceManager.GetString("T8415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8416() As String
            Get
                Return ResourceManager.GetString("T8416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8417() As String
            Get
                Return ResourceManager.GetString("T8417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8418() As String
            Get
                Return ResourceManager.GetString("T8418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8419() As String
            Get
                Return ResourceManager.GetString("T8419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T842() As String
            Get
                Return ResourceManager.GetString("T842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8420() As String
            Get
                Return ResourceManager.GetString("T8420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8421() As String
            Get
                Return ResourceManager.GetString("T8421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8422() As String
            Get
                Return ResourceManager.GetString("T8422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8423() As String
            Get
                Return ResourceManager.GetString("T8423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8424() As String
            Get
                Return ResourceManager.GetString("T8424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8425() As String
            Get
                Return ResourceManager.GetString("T8425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8426() As String
            Get
                Return ResourceManager.GetString("T8426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8427() As String
            Get
                Return ResourceManager.GetString("T8427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8428() As String
            Get
                Return ResourceManager.GetString("T8428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8429() As String
            Get
                Return ResourceManager.GetString("T8429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8430() As String
            Get
                Return ResourceManager.GetString("T8430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8431() As String
            Get
                Return ResourceManager.GetString("T8431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8432() As String
            Get
                Return ResourceManager.GetString("T8432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8433() As String
            Get
                Return ResourceManager.GetString("T8433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8434() As String
            Get
                Return ResourceManager.GetString("T8434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8435() As String
            Get
                Return ResourceManager.GetString("T8435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8436() As String
            Get
                Return ResourceManager.GetString("T8436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8437() As String
            Get
                Return ResourceManager.GetString("T8437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8438() As String
            Get
                Return ResourceManager.GetString("T8438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8439() As String
            Get
                Return ResourceManager.GetString("T8439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8440() As String
            Get
                Return ResourceManager.GetString("T8440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8441() As String
            Get
                Return ResourceManager.GetString("T8441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8442() As String
            Get
                Return ResourceManager.GetString("T8442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8443() As String
            Get
                Return ResourceManager.GetString("T8443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8444() As String
            Get
                Return ResourceManager.GetString("T8444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8445() As String
            Get
                Return ResourceManager.GetString("T8445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8446() As String
            Get
                Return ResourceManager.GetString("T8446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8447() As String
            Get
                Return ResourceManager.GetString("T8447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8448() As String
            Get
                Return ResourceManager.GetString("T8448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8449() As String
            Get
                Return ResourceManager.GetString("T8449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T845() As String
            Get
                Return ResourceManager.GetString("T845", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8450() As String
            Get
                Return ResourceManager.GetString("T8450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8451() As String
            Get
                Return ResourceManager.GetString("T8451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8452() As String
            Get
                Return ResourceManager.GetString("T8452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8453() As String
            Get
                Return ResourceManager.GetString("T8453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8454() As String
            Get
                Return ResourceManager.GetString("T8454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8455() As String
            Get
                Return ResourceManager.GetString("T8455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8456() As String
            Get
                Return ResourceManager.GetString("T8456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8457() As String
            Get
                Return ResourceManager.GetString("T8457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8458() As String
            Get
                Return ResourceManager.GetString("T8458", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8459() As String
            Get
                Return ResourceManager.GetString("T8459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T846() As String
            Get
                Return ResourceManager.GetString("T846", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8460() As String
            Get
                Return ResourceManager.GetString("T8460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8461() As String
            Get
                Return ResourceManager.GetString("T8461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8462() As String
            Get
                Return ResourceManager.GetString("T8462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8463() As String
            Get
                Return ResourceManager.GetString("T8463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8464() As String
            Get
                Return ResourceManager.GetString("T8464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8465() As String
            Get
                Return ResourceManager.GetString("T8465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8466() As String
            Get
                Return ResourceManager.GetString("T8466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8467() As String
            Get
                Return ResourceManager.GetString("T8467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8468() As String
            Get
                Return ResourceManager.GetString("T8468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8469() As String
            Get
                Return ResourceManager.GetString("T8469", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T847() As String
            Get
                Return ResourceManager.GetString("T847", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8470() As String
            Get
                Return ResourceManager.GetString("T8470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8471() As String
            Get
                Return ResourceManager.GetString("T8471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8472() As String
            Get
                Return ResourceManager.GetString("T8472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8473() As String
            Get
                Return ResourceManager.GetString("T8473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8474() As String
            Get
                Return ResourceManager.GetString("T8474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8475() As String
            Get
                Return ResourceManager.GetString("T8475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8476() As String
            Get
                Return ResourceManager.GetString("T8476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8477() As String
            Get
                Return ResourceManager.GetString("T8477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8478() As String
            Get
                Return ResourceManager.GetString("T8478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8479() As String
            Get
                Return ResourceManager.GetString("T8479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T848() As String
            Get
                Return ResourceManager.GetString("T848", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8480() As String
            Get
                Return ResourceManager.GetString("T8480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8481() As String
            Get
                Return ResourceManager.GetString("T8481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8482() As String
            Get
                Return ResourceManager.GetString("T8482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8483() As String
            Get
                Return ResourceManager.GetString("T8483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8484() As String
            Get
                Return ResourceManager.GetString("T8484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8485() As String
            Get
                Return ResourceManager.GetString("T8485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8486() As String
            Get
                Return ResourceManager.GetString("T8486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8487() As String
            Get
                Return ResourceManager.GetString("T8487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8488() As String
            Get
                Return ResourceManager.GetString("T8488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8489() As String
            Get
                Return ResourceManager.GetString("T8489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T849() As String
            Get
                Return ResourceManager.GetString("T849", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8490() As String
            Get
                Return ResourceManager.GetString("T8490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8491() As String
            Get
                Return ResourceManager.GetString("T8491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8492() As String
            Get
                Return ResourceManager.GetString("T8492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8493() As String
            Get
                Return ResourceManager.GetString("T8493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8494() As String
            Get
                Return ResourceManager.GetString("T8494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8495() As String
            Get
                Return ResourceManager.GetString("T8495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8496() As String
            Get
                Return ResourceManager.GetString("T8496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8497() As String
            Get
                Return ResourceManager.GetString("T8497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8498() As String
            Get
                Return ResourceManager.GetString("T8498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8499() As String
            Get
                Return ResourceManager.GetString("T8499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T85() As String
            Get
                Return ResourceManager.GetString("T85", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T850() As String
            Get
                Return ResourceManager.GetString("T850", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8500() As String
            Get
                Return ResourceManager.GetString("T8500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T8501() As String
            Get
                Return ResourceManager.GetString("T8501", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
