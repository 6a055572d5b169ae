Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T11305() As String
            Get
                Return ResourceManager.GetString("T11305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11306() As String
            Get
                Return ResourceManager.GetString("T11306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11307() As String
            Get
                Return ResourceManager.GetString("T11307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11308() As String
            Get
                Return ResourceManager.GetString("T11308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11309() As String
            Get
                Return ResourceManager.GetString("T11309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1131() As String
            Get
                Return ResourceManager.GetString("T1131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11310() As String
            Get
                Return ResourceManager.GetString("T11310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11311() As String
            Get
                Return ResourceManager.GetString("T11311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11312() As String
            Get
                Return ResourceManager.GetString("T11312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11313() As String
            Get
                Return ResourceManager.GetString("T11313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11314() As String
            Get
                Return ResourceManager.GetString("T11314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11315() As String
            Get
                Return ResourceManager.GetString("T11315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11316() As String
            Get
                Return ResourceManager.GetString("T11316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11317() As String
            Get
                Return ResourceManager.GetString("T11317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11318() As String
            Get
                Return ResourceManager.GetString("T11318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11319() As String
            Get
                Return ResourceManager.GetString("T11319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1132() As String
            Get
                Return ResourceManager.GetString("T1132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11320() As String
            Get
                Return ResourceManager.GetString("T11320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11321() As String
            Get
                Return ResourceManager.GetString("T11321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11322() As String
            Get
                Return ResourceManager.GetString("T11322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11323() As String
            Get
                Return ResourceManager.GetString("T11323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11324() As String
            Get
                Return ResourceManager.GetString("T11324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11325() As String
            Get
                Return ResourceManager.GetString("T11325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11326() As String
            Get
                Return ResourceManager.GetString("T11326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11327() As String
            Get
                Return ResourceManager.GetString("T11327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11328() As String
            Get
                Return ResourceManager.GetString("T11328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11329() As String
            Get
                Return ResourceManager.GetString("T11329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1133() As String
            Get
                Return ResourceManager.GetString("T1133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11330() As String
            Get
                Return ResourceManager.GetString("T11330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11331() As String
            Get
                Return ResourceManager.GetString("T11331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11332() As String
            Get
                Return ResourceManager.GetString("T11332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11333() As String
            Get
                Return ResourceManager.GetString("T11333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11334() As String
            Get
                Return ResourceManager.GetString("T11334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11335() As String
            Get
                Return ResourceManager.GetString("T11335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11336() As String
            Get
                Return ResourceManager.GetString("T11336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11337() As String
            Get
                Return ResourceManager.GetString("T11337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11338() As String
            Get
                Return ResourceManager.GetString("T11338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11339() As String
            Get
                Return ResourceManager.GetString("T11339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1134() As String
            Get
                Return ResourceManager.GetString("T1134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11340() As String
            Get
                Return ResourceManager.GetString("T11340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11342() As String
            Get
                Return ResourceManager.GetString("T11342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11343() As String
            Get
                Return ResourceManager.GetString("T11343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11344() As String
            Get
                Return ResourceManager.GetString("T11344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11345() As String
            Get
                Return ResourceManager.GetString("T11345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11346() As String
            Get
                Return ResourceManager.GetString("T11346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11347() As String
            Get
                Return ResourceManager.GetString("T11347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11348() As String
            Get
                Return ResourceManager.GetString("T11348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11349() As String
            Get
                Return ResourceManager.GetString("T11349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1135() As String
            Get
                Return ResourceManager.GetString("T1135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11350() As String
            Get
                Return ResourceManager.GetString("T11350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11351() As String
            Get
                Return ResourceManager.GetString("T11351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11352() As String
            Get
                Return ResourceManager.GetString("T11352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11353() As String
            Get
                Return ResourceManager.GetString("T11353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11354() As String
            Get
                Return ResourceManager.GetString("T11354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11355() As String
            Get
                Return ResourceManager.GetString("T11355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11356() As String
            Get
                Return ResourceManager.GetString("T11356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11357() As String
            Get
                Return ResourceManager.GetString("T11357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11358() As String
            Get
                Return ResourceManager.GetString("T11358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11359() As String
            Get
                Return ResourceManager.GetString("T11359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1136() As String
            Get
                Return ResourceManager.GetString("T1136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11360() As String
            Get
                Return ResourceManager.GetString("T11360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11361() As String
            Get
                Return ResourceManager.GetString("T11361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11362() As String
            Get
                Return ResourceManager.GetString("T11362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11363() As String
            Get
                Return ResourceManager.GetString("T11363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11364() As String
            Get
                Return ResourceManager.GetString("T11364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11365() As String
            Get
                Return ResourceManager.GetString("T11365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11366() As String
            Get
                Return ResourceManager.GetString("T11366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11367() As String
            Get
                Return ResourceManager.GetString("T11367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11368() As String
            Get
                Return ResourceManager.GetString("T11368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11369() As String
            Get
                Return ResourceManager.GetString("T11369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1137() As String
            Get
                Return ResourceManager.GetString("T1137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11370() As String
            Get
                Return ResourceManager.GetString("T11370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11371() As String
            Get
                Return ResourceManager.GetString("T11371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11372() As String
            Get
                Return ResourceManager.GetString("T11372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11373() As String
            Get
                Return ResourceManager.GetString("T11373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11374() As String
            Get
                Return ResourceManager.GetString("T11374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11375() As String
            Get
                Return ResourceManager.GetString("T11375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11376() As String
            Get
                Return ResourceManager.GetString("T11376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11377() As String
            Get
                Return ResourceManager.GetString("T11377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11378() As String
            Get
                Return ResourceManager.GetString("T11378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11379() As String
            Get
                Return ResourceManager.GetString("T11379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1138() As String
            Get
                Return ResourceManager.GetString("T1138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11380() As String
            Get
                Return ResourceManager.GetString("T11380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11381() As String
            Get
                Return ResourceManager.GetString("T11381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11382() As String
            Get
                Return ResourceManager.GetString("T11382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11383() As String
            Get
                Return ResourceManager.GetString("T11383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11384() As String
            Get
                Return ResourceManager.GetString("T11384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11385() As String
            Get
                Return ResourceManager.GetString("T11385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11386() As String
            Get
                Return ResourceManager.GetString("T11386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11387() As String
            Get
                Return ResourceManager.GetString("T11387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11388() As String
            Get
                Return ResourceManager.GetString("T11388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11389() As String
            Get
                Return ResourceManager.GetString("T11389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1139() As String
            Get
                Return ResourceManager.GetString("T1139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11390() As String
            Get
                Return ResourceManager.GetString("T11390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11391() As String
            Get
                Return ResourceManager.GetString("T11391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11392() As String
            Get
                Return ResourceManager.GetString("T11392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11393() As String
            Get
                Return ResourceManager.GetString("T11393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11394() As String
            Get
                Return ResourceManager.GetString("T11394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11395() As String
            Get
                Return ResourceManager.GetString("T11395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11396() As String
            Get
                Return ResourceManager.GetString("T11396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11397() As String
            Get
                Return ResourceManager.GetString("T11397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11398() As String
            Get
                Return ResourceManager.GetString("T11398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11399() As String
            Get
                Return ResourceManager.GetString("T11399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T114() As String
            Get
                Return ResourceManager.GetString("T114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1140() As String
            Get
                Return ResourceManager.GetString("T1140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11400() As String
            Get
                Return ResourceManager.GetString("T11400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11401() As String
            Get
                Return ResourceManager.GetString("T11401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11402() As String
            Get
                Return ResourceManager.GetString("T11402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11403() As String
            Get
                Return ResourceManager.GetString("T11403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11404() As String
            Get
                Return ResourceManager.GetString("T11404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11405() As String
            Get
                Return ResourceManager.GetString("T11405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11406() As String
            Get
                Return ResourceManager.GetString("T11406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11407() As String
            Get
                Return ResourceManager.GetString("T11407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11408() As String
            Get
                Return ResourceManager.GetString("T11408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11409() As String
            Get
                Return ResourceManager.GetString("T11409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1141() As String
            Get
                Return ResourceManager.GetString("T1141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11410() As String
            Get
                Return ResourceManager.GetString("T11410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11411() As String
            Get
                Return ResourceManager.GetString("T11411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11413() As String
            Get
                Return ResourceManager.GetString("T11413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11414() As String
            Get
                Return ResourceManager.GetString("T11414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11415() As String
            Get
                Return ResourceManager.GetString("T11415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11416() As String
            Get
                Return ResourceManager.GetString("T11416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11417() As String
            Get
                Return ResourceManager.GetString("T11417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11418() As String
            Get
                Return ResourceManager.GetString("T11418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11419() As String
            Get
                Return ResourceManager.GetString("T11419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1142() As String
            Get
                Return ResourceManager.GetString("T1142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11420() As String
            Get
                Return ResourceManager.GetString("T11420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11421() As String
            Get
                Return ResourceManager.GetString("T11421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11422() As String
            Get
                Return ResourceManager.GetString("T11422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11423() As String
            Get
                Return ResourceManager.GetString("T11423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11424() As String
            Get
                Return ResourceManager.GetString("T11424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11425() As String
            Get
                Return ResourceManager.GetString("T11425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11426() As String
            Get
                Return ResourceManager.GetString("T11426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11427() As String
            Get
                Return ResourceManager.GetString("T11427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11428() As String
            Get
                Return ResourceManager.GetString("T11428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11429() As String
            Get
                Return ResourceManager.GetString("T11429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1143() As String
            Get
                Return ResourceManager.GetString("T1143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11430() As String
            Get
                Return ResourceManager.GetString("T11430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11431() As String
            Get
                Return ResourceManager.GetString("T11431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11432() As String
            Get
                Return ResourceManager.GetString("T11432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11433() As String
            Get
                Return ResourceManager.GetString("T11433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11434() As String
            Get
                Return ResourceManager.GetString("T11434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11435() As String
            Get
                Return ResourceManager.GetString("T11435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11436() As String
            Get
                Return ResourceManager.GetString("T11436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11437() As String
            Get
                Return ResourceManager.GetString("T11437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11438() As String
            Get
                Return ResourceManager.GetString("T11438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11439() As String
            Get
                Return ResourceManager.GetString("T11439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1144() As String
            Get
                Return ResourceManager.GetString("T1144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11440() As String
            Get
                Return ResourceManager.GetString("T11440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11442() As String
            Get
                Return ResourceManager.GetString("T11442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11443() As String
            Get
                Return ResourceManager.GetString("T11443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11444() As String
            Get
                Return ResourceManager.GetString("T11444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11445() As String
            Get
                Return ResourceManager.GetString("T11445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11446() As String
            Get
                Return ResourceManager.GetString("T11446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11447() As String
            Get
                Return ResourceManager.GetString("T11447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11448() As String
            Get
                Return ResourceManager.GetString("T11448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11449() As String
            Get
                Return ResourceManager.GetString("T11449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1145() As String
            Get
                Return ResourceManager.GetString("T1145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11450() As String
            Get
                Return ResourceManager.GetString("T11450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11451() As String
            Get
                Return ResourceManager.GetString("T11451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11452() As String
            Get
                Return ResourceManager.GetString("T11452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11453() As String
            Get
                Return ResourceManager.GetString("T11453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11454() As String
            Get
                Return ResourceManager.GetString("T11454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11455() As String
            Get
                Return ResourceManager.GetString("T11455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11456() As String
            Get
                Return ResourceManager.GetString("T11456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11457() As String
            Get
                Return ResourceManager.GetString("T11457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11458() As String
            Get
                Return ResourceManager.GetString("T11458", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11459() As String
            Get
                Return ResourceManager.GetString("T11459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1146() As String
            Get
                Return ResourceManager.GetString("T1146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11460() As String
            Get
                Return ResourceManager.GetString("T11460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11461() As String
            Get
                Return ResourceManager.GetString("T11461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11462() As String
            Get
                Return ResourceManager.GetString("T11462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11463() As String
            Get
                Return ResourceManager.GetString("T11463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11464() As String
            Get
                Return ResourceManager.GetString("T11464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11465() As String
            Get
                Return ResourceManager.GetString("T11465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11466() As String
            Get
                Return ResourceManager.GetString("T11466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11467() As String
            Get
                Return ResourceManager.GetString("T11467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11468() As String
            Get
                Return ResourceManager.GetString("T11468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1147() As String
            Get
                Return ResourceManager.GetString("T1147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11470() As String
            Get
                Return ResourceManager.GetString("T11470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11471() As String
            Get
                Return ResourceManager.GetString("T11471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11472() As String
            Get
                Return ResourceManager.GetString("T11472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11473() As String
            Get
                Return ResourceManager.GetString("T11473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11474() As String
            Get
                Return ResourceManager.GetString("T11474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11475() As String
            Get
                Return ResourceManager.GetString("T11475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11476() As String
            Get
                Return ResourceManager.GetString("T11476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11477() As String
            Get
                Return ResourceManager.GetString("T11477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11478() As String
            Get
                Return ResourceManager.GetString("T11478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11479() As String
            Get
                Return ResourceManager.GetString("T11479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1148() As String
            Get
                Return ResourceManager.GetString("T1148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11480() As String
            Get
                Return ResourceManager.GetString("T11480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11481() As String
            Get
                Return ResourceManager.GetString("T11481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11482() As String
            Get
                Return ResourceManager.GetString("T11482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11483() As String
            Get
                Return ResourceManager.GetString("T11483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11484() As String
            Get
                Return ResourceManager.GetString("T11484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11485() As String
            Get
                Return ResourceManager.GetString("T11485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11486() As String
            Get
                Return ResourceManager.GetString("T11486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11487() As String
            Get
                Return ResourceManager.GetString("T11487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11488() As String
            Get
                Return ResourceManager.GetString("T11488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11489() As String
            Get
                Return ResourceManager.GetString("T11489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1149() As String
            Get
                Return ResourceManager.GetString("T1149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11490() As String
            Get
                Return ResourceManager.GetString("T11490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11491() As String
            Get
                Return ResourceManager.GetString("T11491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11492() As String
            Get
                Return ResourceManager.GetString("T11492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11493() As String
            Get
                Return ResourceManager.GetString("T11493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11494() As String
            Get
                Return ResourceManager.GetString("T11494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11495() As String
            Get
                Return ResourceManager.GetString("T11495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11496() As String
            Get
                Return ResourceManager.GetString("T11496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11497() As String
            Get
                Return ResourceManager.GetString("T11497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11498() As String
            Get
                Return ResourceManager.GetString("T11498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11499() As String
            Get
                Return ResourceManager.GetString("T11499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T115() As String
            Get
                Return ResourceManager.GetString("T115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1150() As String
            Get
                Return ResourceManager.GetString("T1150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11500() As String
            Get
                Return ResourceManager.GetString("T11500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11501() As String
            Get
                Return ResourceManager.GetString("T11501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11502() As String
            Get
                Return ResourceManager.GetString("T11502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11503() As String
            Get
                Return ResourceManager.GetString("T11503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11504() As String
            Get
                Return ResourceManager.GetString("T11504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11505() As String
            Get
                Return ResourceManager.GetString("T11505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11506() As String
            Get
                Return ResourceManager.GetString("T11506", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11507() As String
            Get
                Return ResourceManager.GetString("T11507", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11508() As String
            Get
                Return ResourceManager.GetString("T11508", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11509() As String
            Get
                Return ResourceManager.GetString("T11509", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1151() As String
            Get
                Return ResourceManager.GetString("T1151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11510() As String
            Get
                Return ResourceManager.GetString("T11510", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11511() As String
            Get
                Return ResourceManager.GetString("T11511", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11512() As String
            Get
                Return ResourceManager.GetString("T11512", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11513() As String
            Get
                Return ResourceManager.GetString("T11513", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11514() As String
            Get
                Return ResourceManager.GetString("T11514", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11515() As String
            Get
                Return ResourceManager.GetString("T11515", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11516() As String
            Get
                Return ResourceManager.GetString("T11516", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11517() As String
            Get
                Return ResourceManager.GetString("T11517", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11518() As String
            Get
                Return ResourceManager.GetString("T11518", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11519() As String
            Get
                Return ResourceManager.GetString("T11519", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1152() As String
            Get
                Return ResourceManager.GetString("T1152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11520() As String
            Get
                Return ResourceManager.GetString("T11520", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11521() As String
            Get
                Return ResourceManager.GetString("T11521", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11522() As String
            Get
                Return ResourceManager.GetString("T11522", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11523() As String
            Get
                Return ResourceManager.GetString("T11523", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11524() As String
            Get
                Return ResourceManager.GetString("T11524", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11525() As String
            Get
                Return ResourceManager.GetString("T11525", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11526() As String
            Get
                Return ResourceManager.GetString("T11526", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11527() As String
            Get
                Return ResourceManager.GetString("T11527", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11528() As String
            Get
                Return ResourceManager.GetString("T11528", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11529() As String
            Get
                Return ResourceManager.GetString("T11529", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1153() As String
            Get
                Return ResourceManager.GetString("T1153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11530() As String
            Get
                Return ResourceManager.GetString("T11530", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11531() As String
            Get
                Return ResourceManager.GetString("T11531", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11533() As String
            Get
                Return ResourceManager.GetString("T11533", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11534() As String
            Get
                Return ResourceManager.GetString("T11534", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11535() As String
            Get
                Return ResourceManager.GetString("T11535", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11536() As String
            Get
                Return ResourceManager.GetString("T11536", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11537() As String
            Get
                Return ResourceManager.GetString("T11537", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11538() As String
            Get
                Return ResourceManager.GetString("T11538", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11539() As String
            Get
                Return ResourceManager.GetString("T11539", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1154() As String
            Get
                Return ResourceManager.GetString("T1154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11540() As String
            Get
                Return ResourceManager.GetString("T11540", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11541() As String
            Get
                Return ResourceManager.GetString("T11541", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11543() As String
            Get
                Return ResourceManager.GetString("T11543", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11545() As String
            Get
                Return ResourceManager.GetString("T11545", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11546() As String
            Get
                Return ResourceManager.GetString("T11546", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11547() As String
            Get
                Return ResourceManager.GetString("T11547", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11548() As String
            Get
                Return ResourceManager.GetString("T11548", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11549() As String
            Get
                Return ResourceManager.GetString("T11549", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1155() As String
            Get
                Return ResourceManager.GetString("T1155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11550() As String
            Get
                Return ResourceManager.GetString("T11550", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11551() As String
            Get
                Return ResourceManager.GetString("T11551", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11552() As String
            Get
                Return ResourceManager.GetString("T11552", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11553() As String
            Get
                Return ResourceManager.GetString("T11553", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11554() As String
            Get
                Return ResourceManager.GetString("T11554", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11555() As String
            Get
                Return ResourceManager.GetString("T11555", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11556() As String
            Get
                Return ResourceManager.GetString("T11556", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11557() As String
            Get
                Return ResourceManager.GetString("T11557", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11558() As String
            Get
                Return ResourceManager.GetString("T11558", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11559() As String
            Get
                Return ResourceManager.GetString("T11559", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1156() As String
            Get
                Return ResourceManager.GetString("T1156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11560() As String
            Get
                Return ResourceManager.GetString("T11560", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11561() As String
            Get
                Return ResourceManager.GetString("T11561", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11562() As String
            Get
                Return ResourceManager.GetString("T11562", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11563() As String
            Get
                Return ResourceManager.GetString("T11563", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11564() As String
            Get
                Return ResourceManager.GetString("T11564", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11565() As String
            Get
                Return ResourceManager.GetString("T11565", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11566() As String
            Get
                Return ResourceManager.GetString("T11566", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11567() As String
            Get
                Return ResourceManager.GetString("T11567", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11568() As String
            Get
                Return ResourceManager.GetString("T11568", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11569() As String
            Get
                Return ResourceManager.GetString("T11569", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
