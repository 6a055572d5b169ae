Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T14276() As String
            Get
                Return ResourceManager.GetString("T14276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14277() As String
            Get
                Return ResourceManager.GetString("T14277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14278() As String
            Get
                Return ResourceManager.GetString("T14278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14279() As String
            Get
                Return ResourceManager.GetString("T14279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1428() As String
            Get
                Return ResourceManager.GetString("T1428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14280() As String
            Get
                Return ResourceManager.GetString("T14280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14281() As String
            Get
                Return ResourceManager.GetString("T14281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14282() As String
            Get
                Return ResourceManager.GetString("T14282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14283() As String
            Get
                Return ResourceManager.GetString("T14283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14284() As String
            Get
                Return ResourceManager.GetString("T14284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14285() As String
            Get
                Return ResourceManager.GetString("T14285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14286() As String
            Get
                Return ResourceManager.GetString("T14286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14287() As String
            Get
                Return ResourceManager.GetString("T14287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14288() As String
            Get
                Return ResourceManager.GetString("T14288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14289() As String
            Get
                Return ResourceManager.GetString("T14289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1429() As String
            Get
                Return ResourceManager.GetString("T1429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14290() As String
            Get
                Return ResourceManager.GetString("T14290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14291() As String
            Get
                Return ResourceManager.GetString("T14291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14292() As String
            Get
                Return ResourceManager.GetString("T14292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14293() As String
            Get
                Return ResourceManager.GetString("T14293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14294() As String
            Get
                Return ResourceManager.GetString("T14294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14295() As String
            Get
                Return ResourceManager.GetString("T14295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14296() As String
            Get
                Return ResourceManager.GetString("T14296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14297() As String
            Get
                Return ResourceManager.GetString("T14297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14298() As String
            Get
                Return ResourceManager.GetString("T14298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14299() As String
            Get
                Return ResourceManager.GetString("T14299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T143() As String
            Get
                Return ResourceManager.GetString("T143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1430() As String
            Get
                Return ResourceManager.GetString("T1430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14300() As String
            Get
                Return ResourceManager.GetString("T14300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14301() As String
            Get
                Return ResourceManager.GetString("T14301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14302() As String
            Get
                Return ResourceManager.GetString("T14302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14303() As String
            Get
                Return ResourceManager.GetString("T14303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14304() As String
            Get
                Return ResourceManager.GetString("T14304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14305() As String
            Get
                Return ResourceManager.GetString("T14305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14306() As String
            Get
                Return ResourceManager.GetString("T14306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14307() As String
            Get
                Return ResourceManager.GetString("T14307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14308() As String
            Get
                Return ResourceManager.GetString("T14308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14309() As String
            Get
                Return ResourceManager.GetString("T14309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1431() As String
            Get
                Return ResourceManager.GetString("T1431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14310() As String
            Get
                Return ResourceManager.GetString("T14310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14311() As String
            Get
                Return ResourceManager.GetString("T14311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14312() As String
            Get
                Return ResourceManager.GetString("T14312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14313() As String
            Get
                Return ResourceManager.GetString("T14313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14314() As String
            Get
                Return ResourceManager.GetString("T14314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14315() As String
            Get
                Return ResourceManager.GetString("T14315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14316() As String
            Get
                Return ResourceManager.GetString("T14316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14317() As String
            Get
                Return ResourceManager.GetString("T14317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14318() As String
            Get
                Return ResourceManager.GetString("T14318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14319() As String
            Get
                Return ResourceManager.GetString("T14319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1432() As String
            Get
                Return ResourceManager.GetString("T1432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14320() As String
            Get
                Return ResourceManager.GetString("T14320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14321() As String
            Get
                Return ResourceManager.GetString("T14321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14322() As String
            Get
                Return ResourceManager.GetString("T14322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14323() As String
            Get
                Return ResourceManager.GetString("T14323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14324() As String
            Get
                Return ResourceManager.GetString("T14324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14325() As String
            Get
                Return ResourceManager.GetString("T14325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14326() As String
            Get
                Return ResourceManager.GetString("T14326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14327() As String
            Get
                Return ResourceManager.GetString("T14327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14328() As String
            Get
                Return ResourceManager.GetString("T14328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14329() As String
            Get
                Return ResourceManager.GetString("T14329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1433() As String
            Get
                Return ResourceManager.GetString("T1433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14330() As String
            Get
                Return ResourceManager.GetString("T14330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14331() As String
            Get
                Return ResourceManager.GetString("T14331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14332() As String
            Get
                Return ResourceManager.GetString("T14332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14333() As String
            Get
                Return ResourceManager.GetString("T14333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14335() As String
            Get
                Return ResourceManager.GetString("T14335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14336() As String
            Get
                Return ResourceManager.GetString("T14336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14337() As String
            Get
                Return ResourceManager.GetString("T14337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14338() As String
            Get
                Return ResourceManager.GetString("T14338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14339() As String
            Get
                Return ResourceManager.GetString("T14339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1434() As String
            Get
                Return ResourceManager.GetString("T1434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14343() As String
            Get
                Return ResourceManager.GetString("T14343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14344() As String
            Get
                Return ResourceManager.GetString("T14344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14345() As String
            Get
                Return ResourceManager.GetString("T14345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14346() As String
            Get
                Return ResourceManager.GetString("T14346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14347() As String
            Get
                Return ResourceManager.GetString("T14347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14348() As String
            Get
                Return ResourceManager.GetString("T14348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14349() As String
            Get
                Return ResourceManager.GetString("T14349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1435() As String
            Get
                Return ResourceManager.GetString("T1435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14350() As String
            Get
                Return ResourceManager.GetString("T14350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14351() As String
            Get
                Return ResourceManager.GetString("T14351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14352() As String
            Get
                Return ResourceManager.GetString("T14352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14354() As String
            Get
                Return ResourceManager.GetString("T14354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14355() As String
            Get
                Return ResourceManager.GetString("T14355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14356() As String
            Get
                Return ResourceManager.GetString("T14356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14357() As String
            Get
                Return ResourceManager.GetString("T14357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14358() As String
            Get
                Return ResourceManager.GetString("T14358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14359() As String
            Get
                Return ResourceManager.GetString("T14359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1436() As String
            Get
                Return ResourceManager.GetString("T1436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14360() As String
            Get
                Return ResourceManager.GetString("T14360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14361() As String
            Get
                Return ResourceManager.GetString("T14361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14362() As String
            Get
                Return ResourceManager.GetString("T14362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14363() As String
            Get
                Return ResourceManager.GetString("T14363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14364() As String
            Get
                Return ResourceManager.GetString("T14364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14365() As String
            Get
                Return ResourceManager.GetString("T14365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14366() As String
            Get
                Return ResourceManager.GetString("T14366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14367() As String
            Get
                Return ResourceManager.GetString("T14367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14368() As String
            Get
                Return ResourceManager.GetString("T14368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14369() As String
            Get
                Return ResourceManager.GetString("T14369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1437() As String
            Get
                Return ResourceManager.GetString("T1437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14370() As String
            Get
                Return ResourceManager.GetString("T14370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14371() As String
            Get
                Return ResourceManager.GetString("T14371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14372() As String
            Get
                Return ResourceManager.GetString("T14372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14373() As String
            Get
                Return ResourceManager.GetString("T14373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14374() As String
            Get
                Return ResourceManager.GetString("T14374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14375() As String
            Get
                Return ResourceManager.GetString("T14375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14376() As String
            Get
                Return ResourceManager.GetString("T14376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14377() As String
            Get
                Return ResourceManager.GetString("T14377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14378() As String
            Get
                Return ResourceManager.GetString("T14378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14379() As String
            Get
                Return ResourceManager.GetString("T14379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1438() As String
            Get
                Return ResourceManager.GetString("T1438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14380() As String
            Get
                Return ResourceManager.GetString("T14380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14381() As String
            Get
                Return ResourceManager.GetString("T14381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14382() As String
            Get
                Return ResourceManager.GetString("T14382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14384() As String
            Get
                Return ResourceManager.GetString("T14384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14385() As String
            Get
                Return ResourceManager.GetString("T14385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14386() As String
            Get
                Return ResourceManager.GetString("T14386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14387() As String
            Get
                Return ResourceManager.GetString("T14387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14388() As String
            Get
                Return ResourceManager.GetString("T14388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14389() As String
            Get
                Return ResourceManager.GetString("T14389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1439() As String
            Get
                Return ResourceManager.GetString("T1439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14390() As String
            Get
                Return ResourceManager.GetString("T14390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14391() As String
            Get
                Return ResourceManager.GetString("T14391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14392() As String
            Get
                Return ResourceManager.GetString("T14392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14393() As String
            Get
                Return ResourceManager.GetString("T14393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14394() As String
            Get
                Return ResourceManager.GetString("T14394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14395() As String
            Get
                Return ResourceManager.GetString("T14395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14396() As String
            Get
                Return ResourceManager.GetString("T14396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14397() As String
            Get
                Return ResourceManager.GetString("T14397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14398() As String
            Get
                Return ResourceManager.GetString("T14398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T144() As String
            Get
                Return ResourceManager.GetString("T144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1440() As String
            Get
                Return ResourceManager.GetString("T1440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14401() As String
            Get
                Return ResourceManager.GetString("T14401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14402() As String
            Get
                Return ResourceManager.GetString("T14402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14403() As String
            Get
                Return ResourceManager.GetString("T14403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14404() As String
            Get
                Return ResourceManager.GetString("T14404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14405() As String
            Get
                Return ResourceManager.GetString("T14405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14406() As String
            Get
                Return ResourceManager.GetString("T14406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14407() As String
            Get
                Return ResourceManager.GetString("T14407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14408() As String
            Get
                Return ResourceManager.GetString("T14408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14409() As String
            Get
                Return ResourceManager.GetString("T14409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1441() As String
            Get
                Return ResourceManager.GetString("T1441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14411() As String
            Get
                Return ResourceManager.GetString("T14411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14412() As String
            Get
                Return ResourceManager.GetString("T14412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14413() As String
            Get
                Return ResourceManager.GetString("T14413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14414() As String
            Get
                Return ResourceManager.GetString("T14414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14415() As String
            Get
                Return ResourceManager.GetString("T14415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14416() As String
            Get
                Return ResourceManager.GetString("T14416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14417() As String
            Get
                Return ResourceManager.GetString("T14417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14418() As String
            Get
                Return ResourceManager.GetString("T14418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14419() As String
            Get
                Return ResourceManager.GetString("T14419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1442() As String
            Get
                Return ResourceManager.GetString("T1442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14420() As String
            Get
                Return ResourceManager.GetString("T14420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14421() As String
            Get
                Return ResourceManager.GetString("T14421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14422() As String
            Get
                Return ResourceManager.GetString("T14422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14423() As String
            Get
                Return ResourceManager.GetString("T14423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14424() As String
            Get
                Return ResourceManager.GetString("T14424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14425() As String
            Get
                Return ResourceManager.GetString("T14425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14426() As String
            Get
                Return ResourceManager.GetString("T14426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14427() As String
            Get
                Return ResourceManager.GetString("T14427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14428() As String
            Get
                Return ResourceManager.GetString("T14428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14429() As String
            Get
                Return ResourceManager.GetString("T14429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1443() As String
            Get
                Return ResourceManager.GetString("T1443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14430() As String
            Get
                Return ResourceManager.GetString("T14430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14431() As String
            Get
                Return ResourceManager.GetString("T14431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14432() As String
            Get
                Return ResourceManager.GetString("T14432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14433() As String
            Get
                Return ResourceManager.GetString("T14433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14434() As String
            Get
                Return ResourceManager.GetString("T14434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14435() As String
            Get
                Return ResourceManager.GetString("T14435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14436() As String
            Get
                Return ResourceManager.GetString("T14436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14437() As String
            Get
                Return ResourceManager.GetString("T14437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14438() As String
            Get
                Return ResourceManager.GetString("T14438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14439() As String
            Get
                Return ResourceManager.GetString("T14439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1444() As String
            Get
                Return ResourceManager.GetString("T1444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14440() As String
            Get
                Return ResourceManager.GetString("T14440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14441() As String
            Get
                Return ResourceManager.GetString("T14441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14442() As String
            Get
                Return ResourceManager.GetString("T14442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14443() As String
            Get
                Return ResourceManager.GetString("T14443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14444() As String
            Get
                Return ResourceManager.GetString("T14444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14445() As String
            Get
                Return ResourceManager.GetString("T14445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14446() As String
            Get
                Return ResourceManager.GetString("T14446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14447() As String
            Get
                Return ResourceManager.GetString("T14447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14448() As String
            Get
                Return ResourceManager.GetString("T14448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14449() As String
            Get
                Return ResourceManager.GetString("T14449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1445() As String
            Get
                Return ResourceManager.GetString("T1445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14450() As String
            Get
                Return ResourceManager.GetString("T14450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14451() As String
            Get
                Return ResourceManager.GetString("T14451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14452() As String
            Get
                Return ResourceManager.GetString("T14452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14453() As String
            Get
                Return ResourceManager.GetString("T14453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14454() As String
            Get
                Return ResourceManager.GetString("T14454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14455() As String
            Get
                Return ResourceManager.GetString("T14455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14456() As String
            Get
                Return ResourceManager.GetString("T14456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14457() As String
            Get
                Return ResourceManager.GetString("T14457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14458() As String
            Get
                Return ResourceManager.GetString("T14458", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14459() As String
            Get
                Return ResourceManager.GetString("T14459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1446() As String
            Get
                Return ResourceManager.GetString("T1446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14460() As String
            Get
                Return ResourceManager.GetString("T14460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14461() As String
            Get
                Return ResourceManager.GetString("T14461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14462() As String
            Get
                Return ResourceManager.GetString("T14462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14463() As String
            Get
                Return ResourceManager.GetString("T14463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14464() As String
            Get
                Return ResourceManager.GetString("T14464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14465() As String
            Get
                Return ResourceManager.GetString("T14465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14466() As String
            Get
                Return ResourceManager.GetString("T14466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14467() As String
            Get
                Return ResourceManager.GetString("T14467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14468() As String
            Get
                Return ResourceManager.GetString("T14468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14469() As String
            Get
                Return ResourceManager.GetString("T14469", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1447() As String
            Get
                Return ResourceManager.GetString("T1447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14470() As String
            Get
                Return ResourceManager.GetString("T14470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14471() As String
            Get
                Return ResourceManager.GetString("T14471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14472() As String
            Get
                Return ResourceManager.GetString("T14472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14473() As String
            Get
                Return ResourceManager.GetString("T14473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14474() As String
            Get
                Return ResourceManager.GetString("T14474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14475() As String
            Get
                Return ResourceManager.GetString("T14475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14476() As String
            Get
                Return ResourceManager.GetString("T14476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14477() As String
            Get
                Return ResourceManager.GetString("T14477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14478() As String
            Get
                Return ResourceManager.GetString("T14478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14479() As String
            Get
                Return ResourceManager.GetString("T14479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1448() As String
            Get
                Return ResourceManager.GetString("T1448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14480() As String
            Get
                Return ResourceManager.GetString("T14480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14481() As String
            Get
                Return ResourceManager.GetString("T14481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14482() As String
            Get
                Return ResourceManager.GetString("T14482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14483() As String
            Get
                Return ResourceManager.GetString("T14483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14484() As String
            Get
                Return ResourceManager.GetString("T14484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14485() As String
            Get
                Return ResourceManager.GetString("T14485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14487() As String
            Get
                Return ResourceManager.GetString("T14487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14488() As String
            Get
                Return ResourceManager.GetString("T14488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14489() As String
            Get
                Return ResourceManager.GetString("T14489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1449() As String
            Get
                Return ResourceManager.GetString("T1449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14490() As String
            Get
                Return ResourceManager.GetString("T14490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14491() As String
            Get
                Return ResourceManager.GetString("T14491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14492() As String
            Get
                Return ResourceManager.GetString("T14492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14493() As String
            Get
                Return ResourceManager.GetString("T14493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14494() As String
            Get
                Return ResourceManager.GetString("T14494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14495() As String
            Get
                Return ResourceManager.GetString("T14495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14496() As String
            Get
                Return ResourceManager.GetString("T14496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14497() As String
            Get
                Return ResourceManager.GetString("T14497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14498() As String
            Get
                Return ResourceManager.GetString("T14498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14499() As String
            Get
                Return ResourceManager.GetString("T14499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T145() As String
            Get
                Return ResourceManager.GetString("T145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1450() As String
            Get
                Return ResourceManager.GetString("T1450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14500() As String
            Get
                Return ResourceManager.GetString("T14500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14501() As String
            Get
                Return ResourceManager.GetString("T14501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14502() As String
            Get
                Return ResourceManager.GetString("T14502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14503() As String
            Get
                Return ResourceManager.GetString("T14503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14504() As String
            Get
                Return ResourceManager.GetString("T14504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14505() As String
            Get
                Return ResourceManager.GetString("T14505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14506() As String
            Get
                Return ResourceManager.GetString("T14506", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14507() As String
            Get
                Return ResourceManager.GetString("T14507", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14508() As String
            Get
                Return ResourceManager.GetString("T14508", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14509() As String
            Get
                Return ResourceManager.GetString("T14509", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1451() As String
            Get
                Return ResourceManager.GetString("T1451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14510() As String
            Get
                Return ResourceManager.GetString("T14510", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14511() As String
            Get
                Return ResourceManager.GetString("T14511", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14512() As String
            Get
                Return ResourceManager.GetString("T14512", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14513() As String
            Get
                Return ResourceManager.GetString("T14513", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14514() As String
            Get
                Return ResourceManager.GetString("T14514", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14515() As String
            Get
                Return ResourceManager.GetString("T14515", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14516() As String
            Get
                Return ResourceManager.GetString("T14516", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14517() As String
            Get
                Return ResourceManager.GetString("T14517", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14518() As String
            Get
                Return ResourceManager.GetString("T14518", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14519() As String
            Get
                Return ResourceManager.GetString("T14519", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1452() As String
            Get
                Return ResourceManager.GetString("T1452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14520() As String
            Get
                Return ResourceManager.GetString("T14520", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14521() As String
            Get
                Return ResourceManager.GetString("T14521", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14522() As String
            Get
                Return ResourceManager.GetString("T14522", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14523() As String
            Get
                Return ResourceManager.GetString("T14523", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14524() As String
            Get
                Return ResourceManager.GetString("T14524", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14525() As String
            Get
                Return ResourceManager.GetString("T14525", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14526() As String
            Get
                Return ResourceManager.GetString("T14526", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14527() As String
            Get
                Return ResourceManager.GetString("T14527", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14528() As String
            Get
                Return ResourceManager.GetString("T14528", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14529() As String
            Get
                Return ResourceManager.GetString("T14529", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1453() As String
            Get
                Return ResourceManager.GetString("T1453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14530() As String
            Get
                Return ResourceManager.GetString("T14530", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14531() As String
            Get
                Return ResourceManager.GetString("T14531", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14532() As String
            Get
                Return ResourceManager.GetString("T14532", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14533() As String
            Get
                Return ResourceManager.GetString("T14533", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14534() As String
            Get
                Return ResourceManager.GetString("T14534", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14535() As String
            Get
                Return ResourceManager.GetString("T14535", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14536() As String
            Get
                Return ResourceManager.GetString("T14536", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14537() As String
            Get
                Return ResourceManager.GetString("T14537", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14538() As String
            Get
                Return ResourceManager.GetString("T14538", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14539() As String
            Get
                Return ResourceManager.GetString("T14539", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1454() As String
            Get
                Return ResourceManager.GetString("T1454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14540() As String
            Get
                Return ResourceManager.GetString("T14540", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14541() As String
            Get
                Return ResourceManager.GetString("T14541", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
