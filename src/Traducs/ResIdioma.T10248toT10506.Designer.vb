Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T10248() As String
            Get
                Return ResourceManager.GetString("T10248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10249() As String
            Get
                Return ResourceManager.GetString("T10249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1025() As String
            Get
                Return ResourceManager.GetString("T1025", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10250() As String
            Get
                Return ResourceManager.GetString("T10250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10251() As String
            Get
                Return ResourceManager.GetString("T10251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10252() As String
            Get
                Return ResourceManager.GetString("T10252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10253() As String
            Get
                Return ResourceManager.GetString("T10253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10254() As String
            Get
                Return ResourceManager.GetString("T10254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10255() As String
            Get
                Return ResourceManager.GetString("T10255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10256() As String
            Get
                Return ResourceManager.GetString("T10256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10257() As String
            Get
                Return ResourceManager.GetString("T10257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10258() As String
            Get
                Return ResourceManager.GetString("T10258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10259() As String
            Get
                Return ResourceManager.GetString("T10259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1026() As String
            Get
                Return ResourceManager.GetString("T1026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10260() As String
            Get
                Return ResourceManager.GetString("T10260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10261() As String
            Get
                Return ResourceManager.GetString("T10261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10262() As String
            Get
                Return ResourceManager.GetString("T10262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10263() As String
            Get
                Return ResourceManager.GetString("T10263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10264() As String
            Get
                Return ResourceManager.GetString("T10264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10265() As String
            Get
                Return ResourceManager.GetString("T10265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10266() As String
            Get
                Return ResourceManager.GetString("T10266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10267() As String
            Get
                Return ResourceManager.GetString("T10267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10268() As String
            Get
                Return ResourceManager.GetString("T10268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10269() As String
            Get
                Return ResourceManager.GetString("T10269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1027() As String
            Get
                Return ResourceManager.GetString("T1027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10270() As String
            Get
                Return ResourceManager.GetString("T10270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10271() As String
            Get
                Return ResourceManager.GetString("T10271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10272() As String
            Get
                Return ResourceManager.GetString("T10272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10273() As String
            Get
                Return ResourceManager.GetString("T10273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10274() As String
            Get
                Return ResourceManager.GetString("T10274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10275() As String
            Get
                Return ResourceManager.GetString("T10275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10276() As String
            Get
                Return ResourceManager.GetString("T10276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10277() As String
            Get
                Return ResourceManager.GetString("T10277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10278() As String
            Get
                Return ResourceManager.GetString("T10278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10279() As String
            Get
                Return ResourceManager.GetString("T10279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1028() As String
            Get
                Return ResourceManager.GetString("T1028", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10280() As String
            Get
                Return ResourceManager.GetString("T10280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10281() As String
            Get
                Return ResourceManager.GetString("T10281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10282() As String
            Get
                Return ResourceManager.GetString("T10282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10283() As String
            Get
                Return ResourceManager.GetString("T10283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10284() As String
            Get
                Return ResourceManager.GetString("T10284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10285() As String
            Get
                Return ResourceManager.GetString("T10285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10286() As String
            Get
                Return ResourceManager.GetString("T10286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10287() As String
            Get
                Return ResourceManager.GetString("T10287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10288() As String
            Get
                Return ResourceManager.GetString("T10288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10289() As String
            Get
                Return ResourceManager.GetString("T10289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1029() As String
            Get
                Return ResourceManager.GetString("T1029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10290() As String
            Get
                Return ResourceManager.GetString("T10290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10291() As String
            Get
                Return ResourceManager.GetString("T10291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10292() As String
            Get
                Return ResourceManager.GetString("T10292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10293() As String
            Get
                Return ResourceManager.GetString("T10293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10294() As String
            Get
                Return ResourceManager.GetString("T10294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10295() As String
            Get
                Return ResourceManager.GetString("T10295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10296() As String
            Get
                Return ResourceManager.GetString("T10296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10297() As String
            Get
                Return ResourceManager.GetString("T10297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10298() As String
            Get
                Return ResourceManager.GetString("T10298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10299() As String
            Get
                Return ResourceManager.GetString("T10299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1030() As String
            Get
                Return ResourceManager.GetString("T1030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10300() As String
            Get
                Return ResourceManager.GetString("T10300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10301() As String
            Get
                Return ResourceManager.GetString("T10301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10302() As String
            Get
                Return ResourceManager.GetString("T10302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10303() As String
            Get
                Return ResourceManager.GetString("T10303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10304() As String
            Get
                Return ResourceManager.GetString("T10304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10305() As String
            Get
                Return ResourceManager.GetString("T10305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10306() As String
            Get
                Return ResourceManager.GetString("T10306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10307() As String
            Get
                Return ResourceManager.GetString("T10307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10308() As String
            Get
                Return ResourceManager.GetString("T10308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10309() As String
            Get
                Return ResourceManager.GetString("T10309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1031() As String
            Get
                Return ResourceManager.GetString("T1031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10310() As String
            Get
                Return ResourceManager.GetString("T10310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10311() As String
            Get
                Return ResourceManager.GetString("T10311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10312() As String
            Get
                Return ResourceManager.GetString("T10312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10313() As String
            Get
                Return ResourceManager.GetString("T10313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10314() As String
            Get
                Return ResourceManager.GetString("T10314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10315() As String
            Get
                Return ResourceManager.GetString("T10315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10316() As String
            Get
                Return ResourceManager.GetString("T10316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10317() As String
            Get
                Return ResourceManager.GetString("T10317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10318() As String
            Get
                Return ResourceManager.GetString("T10318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10319() As String
            Get
                Return ResourceManager.GetString("T10319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1032() As String
            Get
                Return ResourceManager.GetString("T1032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10320() As String
            Get
                Return ResourceManager.GetString("T10320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10321() As String
            Get
                Return ResourceManager.GetString("T10321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10322() As String
            Get
                Return ResourceManager.GetString("T10322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10323() As String
            Get
                Return ResourceManager.GetString("T10323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10324() As String
            Get
                Return ResourceManager.GetString("T10324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10325() As String
            Get
                Return ResourceManager.GetString("T10325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10326() As String
            Get
                Return ResourceManager.GetString("T10326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10327() As String
            Get
                Return ResourceManager.GetString("T10327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10328() As String
            Get
                Return ResourceManager.GetString("T10328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10329() As String
            Get
                Return ResourceManager.GetString("T10329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1033() As String
            Get
                Return ResourceManager.GetString("T1033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10330() As String
            Get
                Return ResourceManager.GetString("T10330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10331() As String
            Get
                Return ResourceManager.GetString("T10331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10332() As String
            Get
                Return ResourceManager.GetString("T10332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10333() As String
            Get
                Return ResourceManager.GetString("T10333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10334() As String
            Get
                Return ResourceManager.GetString("T10334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10335() As String
            Get
                Return ResourceManager.GetString("T10335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10336() As String
            Get
                Return ResourceManager.GetString("T10336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10337() As String
            Get
                Return ResourceManager.GetString("T10337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10338() As String
            Get
                Return ResourceManager.GetString("T10338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10339() As String
            Get
                Return ResourceManager.GetString("T10339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1034() As String
            Get
                Return ResourceManager.GetString("T1034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10340() As String
            Get
                Return ResourceManager.GetString("T10340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10341() As String
            Get
                Return ResourceManager.GetString("T10341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10342() As String
            Get
                Return ResourceManager.GetString("T10342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10343() As String
            Get
                Return ResourceManager.GetString("T10343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10344() As String
            Get
                Return ResourceManager.GetString("T10344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10345() As String
            Get
                Return ResourceManager.GetString("T10345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10346() As String
            Get
                Return ResourceManager.GetString("T10346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10347() As String
            Get
                Return ResourceManager.GetString("T10347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10348() As String
            Get
                Return ResourceManager.GetString("T10348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10349() As String
            Get
                Return ResourceManager.GetString("T10349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1035() As String
            Get
                Return ResourceManager.GetString("T1035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10350() As String
            Get
                Return ResourceManager.GetString("T10350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10351() As String
            Get
                Return ResourceManager.GetString("T10351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10352() As String
            Get
                Return ResourceManager.GetString("T10352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10353() As String
            Get
                Return ResourceManager.GetString("T10353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10354() As String
            Get
                Return ResourceManager.GetString("T10354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10355() As String
            Get
                Return ResourceManager.GetString("T10355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10356() As String
            Get
                Return ResourceManager.GetString("T10356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10357() As String
            Get
                Return ResourceManager.GetString("T10357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10358() As String
            Get
                Return ResourceManager.GetString("T10358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10359() As String
            Get
                Return ResourceManager.GetString("T10359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1036() As String
            Get
                Return ResourceManager.GetString("T1036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10360() As String
            Get
                Return ResourceManager.GetString("T10360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10361() As String
            Get
                Return ResourceManager.GetString("T10361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10362() As String
            Get
                Return ResourceManager.GetString("T10362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10363() As String
            Get
                Return ResourceManager.GetString("T10363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10364() As String
            Get
                Return ResourceManager.GetString("T10364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10365() As String
            Get
                Return ResourceManager.GetString("T10365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10366() As String
            Get
                Return ResourceManager.GetString("T10366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10367() As String
            Get
                Return ResourceManager.GetString("T10367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10368() As String
            Get
                Return ResourceManager.GetString("T10368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10369() As String
            Get
                Return ResourceManager.GetString("T10369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1037() As String
            Get
                Return ResourceManager.GetString("T1037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10370() As String
            Get
                Return ResourceManager.GetString("T10370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10371() As String
            Get
                Return ResourceManager.GetString("T10371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10372() As String
            Get
                Return ResourceManager.GetString("T10372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10373() As String
            Get
                Return ResourceManager.GetString("T10373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10374() As String
            Get
                Return ResourceManager.GetString("T10374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10375() As String
            Get
                Return ResourceManager.GetString("T10375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10376() As String
            Get
                Return ResourceManager.GetString("T10376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10377() As String
            Get
                Return ResourceManager.GetString("T10377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10378() As String
            Get
                Return ResourceManager.GetString("T10378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10379() As String
            Get
                Return ResourceManager.GetString("T10379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1038() As String
            Get
                Return ResourceManager.GetString("T1038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10380() As String
            Get
                Return ResourceManager.GetString("T10380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10381() As String
            Get
                Return ResourceManager.GetString("T10381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10382() As String
            Get
                Return ResourceManager.GetString("T10382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10383() As String
            Get
                Return ResourceManager.GetString("T10383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10384() As String
            Get
                Return ResourceManager.GetString("T10384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10385() As String
            Get
                Return ResourceManager.GetString("T10385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10386() As String
            Get
                Return ResourceManager.GetString("T10386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10387() As String
            Get
                Return ResourceManager.GetString("T10387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10388() As String
            Get
                Return ResourceManager.GetString("T10388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10389() As String
            Get
                Return ResourceManager.GetString("T10389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1039() As String
            Get
                Return ResourceManager.GetString("T1039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10390() As String
            Get
                Return ResourceManager.GetString("T10390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10391() As String
            Get
                Return ResourceManager.GetString("T10391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10392() As String
            Get
                Return ResourceManager.GetString("T10392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10393() As String
            Get
                Return ResourceManager.GetString("T10393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10394() As String
            Get
                Return ResourceManager.GetString("T10394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10395() As String
            Get
                Return ResourceManager.GetString("T10395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10396() As String
            Get
                Return ResourceManager.GetString("T10396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10397() As String
            Get
                Return ResourceManager.GetString("T10397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10398() As String
            Get
                Return ResourceManager.GetString("T10398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10399() As String
            Get
                Return ResourceManager.GetString("T10399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1040() As String
            Get
                Return ResourceManager.GetString("T1040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10400() As String
            Get
                Return ResourceManager.GetString("T10400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10401() As String
            Get
                Return ResourceManager.GetString("T10401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10402() As String
            Get
                Return ResourceManager.GetString("T10402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10403() As String
            Get
                Return ResourceManager.GetString("T10403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10404() As String
            Get
                Return ResourceManager.GetString("T10404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10405() As String
            Get
                Return ResourceManager.GetString("T10405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10406() As String
            Get
                Return ResourceManager.GetString("T10406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10407() As String
            Get
                Return ResourceManager.GetString("T10407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10408() As String
            Get
                Return ResourceManager.GetString("T10408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10409() As String
            Get
                Return ResourceManager.GetString("T10409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1041() As String
            Get
                Return ResourceManager.GetString("T1041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10410() As String
            Get
                Return ResourceManager.GetString("T10410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10411() As String
            Get
                Return ResourceManager.GetString("T10411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10412() As String
            Get
                Return ResourceManager.GetString("T10412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10413() As String
            Get
                Return ResourceManager.GetString("T10413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10414() As String
            Get
                Return ResourceManager.GetString("T10414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10415() As String
            Get
                Return ResourceManager.GetString("T10415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10416() As String
            Get
                Return ResourceManager.GetString("T10416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10417() As String
            Get
                Return ResourceManager.GetString("T10417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10418() As String
            Get
                Return ResourceManager.GetString("T10418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10419() As String
            Get
                Return ResourceManager.GetString("T10419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1042() As String
            Get
                Return ResourceManager.GetString("T1042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10420() As String
            Get
                Return ResourceManager.GetString("T10420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10421() As String
            Get
                Return ResourceManager.GetString("T10421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10422() As String
            Get
                Return ResourceManager.GetString("T10422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10423() As String
            Get
                Return ResourceManager.GetString("T10423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10424() As String
            Get
                Return ResourceManager.GetString("T10424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10425() As String
            Get
                Return ResourceManager.GetString("T10425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10426() As String
            Get
                Return ResourceManager.GetString("T10426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10427() As String
            Get
                Return ResourceManager.GetString("T10427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10428() As String
            Get
                Return ResourceManager.GetString("T10428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10429() As String
            Get
                Return ResourceManager.GetString("T10429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1043() As String
            Get
                Return ResourceManager.GetString("T1043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10430() As String
            Get
                Return ResourceManager.GetString("T10430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10431() As String
            Get
                Return ResourceManager.GetString("T10431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10432() As String
            Get
                Return ResourceManager.GetString("T10432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10433() As String
            Get
                Return ResourceManager.GetString("T10433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10434() As String
            Get
                Return ResourceManager.GetString("T10434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10435() As String
            Get
                Return ResourceManager.GetString("T10435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10436() As String
            Get
                Return ResourceManager.GetString("T10436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10437() As String
            Get
                Return ResourceManager.GetString("T10437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10438() As String
            Get
                Return ResourceManager.GetString("T10438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10439() As String
            Get
                Return ResourceManager.GetString("T10439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1044() As String
            Get
                Return ResourceManager.GetString("T1044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10440() As String
            Get
                Return ResourceManager.GetString("T10440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10441() As String
            Get
                Return ResourceManager.GetString("T10441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10442() As String
            Get
                Return ResourceManager.GetString("T10442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10443() As String
            Get
                Return ResourceManager.GetString("T10443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10444() As String
            Get
                Return ResourceManager.GetString("T10444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10445() As String
            Get
                Return ResourceManager.GetString("T10445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10446() As String
            Get
                Return ResourceManager.GetString("T10446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10447() As String
            Get
                Return ResourceManager.GetString("T10447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10448() As String
            Get
                Return ResourceManager.GetString("T10448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10449() As String
            Get
                Return ResourceManager.GetString("T10449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1045() As String
            Get
                Return ResourceManager.GetString("T1045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10450() As String
            Get
                Return ResourceManager.GetString("T10450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10451() As String
            Get
                Return ResourceManager.GetString("T10451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10452() As String
            Get
                Return ResourceManager.GetString("T10452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10453() As String
            Get
                Return ResourceManager.GetString("T10453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10454() As String
            Get
                Return ResourceManager.GetString("T10454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10455() As String
            Get
                Return ResourceManager.GetString("T10455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10456() As String
            Get
                Return ResourceManager.GetString("T10456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10457() As String
            Get
                Return ResourceManager.GetString("T10457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10458() As String
            Get
                Return ResourceManager.GetString("T10458", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10459() As String
            Get
                Return ResourceManager.GetString("T10459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1046() As String
            Get
                Return ResourceManager.GetString("T1046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10460() As String
            Get
                Return ResourceManager.GetString("T10460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10461() As String
            Get
                Return ResourceManager.GetString("T10461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10462() As String
            Get
                Return ResourceManager.GetString("T10462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10463() As String
            Get
                Return ResourceManager.GetString("T10463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10464() As String
            Get
                Return ResourceManager.GetString("T10464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10465() As String
            Get
                Return ResourceManager.GetString("T10465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10466() As String
            Get
                Return ResourceManager.GetString("T10466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10467() As String
            Get
                Return ResourceManager.GetString("T10467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10468() As String
            Get
                Return ResourceManager.GetString("T10468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10469() As String
            Get
                Return ResourceManager.GetString("T10469", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1047() As String
            Get
                Return ResourceManager.GetString("T1047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10470() As String
            Get
                Return ResourceManager.GetString("T10470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10471() As String
            Get
                Return ResourceManager.GetString("T10471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10472() As String
            Get
                Return ResourceManager.GetString("T10472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10473() As String
            Get
                Return ResourceManager.GetString("T10473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10474() As String
            Get
                Return ResourceManager.GetString("T10474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10475() As String
            Get
                Return ResourceManager.GetString("T10475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10476() As String
            Get
                Return ResourceManager.GetString("T10476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10477() As String
            Get
                Return ResourceManager.GetString("T10477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10478() As String
            Get
                Return ResourceManager.GetString("T10478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10479() As String
            Get
                Return ResourceManager.GetString("T10479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1048() As String
            Get
                Return ResourceManager.GetString("T1048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10480() As String
            Get
                Return ResourceManager.GetString("T10480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10481() As String
            Get
                Return ResourceManager.GetString("T10481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10482() As String
            Get
                Return ResourceManager.GetString("T10482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10483() As String
            Get
                Return ResourceManager.GetString("T10483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10484() As String
            Get
                Return ResourceManager.GetString("T10484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10485() As String
            Get
                Return ResourceManager.GetString("T10485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10486() As String
            Get
                Return ResourceManager.GetString("T10486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10487() As String
            Get
                Return ResourceManager.GetString("T10487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10488() As String
            Get
                Return ResourceManager.GetString("T10488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10489() As String
            Get
                Return ResourceManager.GetString("T10489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1049() As String
            Get
                Return ResourceManager.GetString("T1049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10490() As String
            Get
                Return ResourceManager.GetString("T10490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10491() As String
            Get
                Return ResourceManager.GetString("T10491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10492() As String
            Get
                Return ResourceManager.GetString("T10492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10493() As String
            Get
                Return ResourceManager.GetString("T10493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10494() As String
            Get
                Return ResourceManager.GetString("T10494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10495() As String
            Get
                Return ResourceManager.GetString("T10495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10496() As String
            Get
                Return ResourceManager.GetString("T10496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10497() As String
            Get
                Return ResourceManager.GetString("T10497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10498() As String
            Get
                Return ResourceManager.GetString("T10498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10499() As String
            Get
                Return ResourceManager.GetString("T10499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T105() As String
            Get
                Return ResourceManager.GetString("T105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1050() As String
            Get
                Return ResourceManager.GetString("T1050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10500() As String
            Get
                Return ResourceManager.GetString("T10500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10501() As String
            Get
                Return ResourceManager.GetString("T10501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10502() As String
            Get
                Return ResourceManager.GetString("T10502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10503() As String
            Get
                Return ResourceManager.GetString("T10503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10504() As String
            Get
                Return ResourceManager.GetString("T10504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10505() As String
            Get
                Return ResourceManager.GetString("T10505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T10506() As String
            Get
                Return ResourceManager.GetString("T10506", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
