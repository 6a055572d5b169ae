Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T12360() As String
            Get
                Return ResourceManager.GetString("T12360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12361() As String
            Get
                Return ResourceManager.GetString("T12361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12362() As String
            Get
                Return ResourceManager.GetString("T12362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12363() As String
            Get
                Return ResourceManager.GetString("T12363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12364() As String
            Get
                Return ResourceManager.GetString("T12364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12365() As String
            Get
                Return ResourceManager.GetString("T12365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12366() As String
            Get
                Return ResourceManager.GetString("T12366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12367() As String
            Get
                Return ResourceManager.GetString("T12367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12368() As String
            Get
                Return ResourceManager.GetString("T12368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12369() As String
            Get
                Return ResourceManager.GetString("T12369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1237() As String
            Get
                Return ResourceManager.GetString("T1237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12370() As String
            Get
                Return ResourceManager.GetString("T12370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12371() As String
            Get
                Return ResourceManager.GetString("T12371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12372() As String
            Get
                Return ResourceManager.GetString("T12372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12373() As String
            Get
                Return ResourceManager.GetString("T12373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12374() As String
            Get
                Return ResourceManager.GetString("T12374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12375() As String
            Get
                Return ResourceManager.GetString("T12375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12376() As String
            Get
                Return ResourceManager.GetString("T12376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12377() As String
            Get
                Return ResourceManager.GetString("T12377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12378() As String
            Get
                Return ResourceManager.GetString("T12378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12379() As String
            Get
                Return ResourceManager.GetString("T12379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1238() As String
            Get
                Return ResourceManager.GetString("T1238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12380() As String
            Get
                Return ResourceManager.GetString("T12380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12381() As String
            Get
                Return ResourceManager.GetString("T12381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12382() As String
            Get
                Return ResourceManager.GetString("T12382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12383() As String
            Get
                Return ResourceManager.GetString("T12383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12384() As String
            Get
                Return ResourceManager.GetString("T12384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12385() As String
            Get
                Return ResourceManager.GetString("T12385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12386() As String
            Get
                Return ResourceManager.GetString("T12386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12387() As String
            Get
                Return ResourceManager.GetString("T12387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12388() As String
            Get
                Return ResourceManager.GetString("T12388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12389() As String
            Get
                Return ResourceManager.GetString("T12389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1239() As String
            Get
                Return ResourceManager.GetString("T1239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12390() As String
            Get
                Return ResourceManager.GetString("T12390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12391() As String
            Get
                Return ResourceManager.GetString("T12391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12392() As String
            Get
                Return ResourceManager.GetString("T12392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12393() As String
            Get
                Return ResourceManager.GetString("T12393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12394() As String
            Get
                Return ResourceManager.GetString("T12394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12395() As String
            Get
                Return ResourceManager.GetString("T12395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12396() As String
            Get
                Return ResourceManager.GetString("T12396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12397() As String
            Get
                Return ResourceManager.GetString("T12397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12398() As String
            Get
                Return ResourceManager.GetString("T12398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12399() As String
            Get
                Return ResourceManager.GetString("T12399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T124() As String
            Get
                Return ResourceManager.GetString("T124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1240() As String
            Get
                Return ResourceManager.GetString("T1240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12400() As String
            Get
                Return ResourceManager.GetString("T12400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12401() As String
            Get
                Return ResourceManager.GetString("T12401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12402() As String
            Get
                Return ResourceManager.GetString("T12402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12403() As String
            Get
                Return ResourceManager.GetString("T12403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12404() As String
            Get
                Return ResourceManager.GetString("T12404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12405() As String
            Get
                Return ResourceManager.GetString("T12405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12406() As String
            Get
                Return ResourceManager.GetString("T12406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12407() As String
            Get
                Return ResourceManager.GetString("T12407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12408() As String
            Get
                Return ResourceManager.GetString("T12408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12409() As String
            Get
                Return ResourceManager.GetString("T12409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1241() As String
            Get
                Return ResourceManager.GetString("T1241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12410() As String
            Get
                Return ResourceManager.GetString("T12410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12411() As String
            Get
                Return ResourceManager.GetString("T12411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12412() As String
            Get
                Return ResourceManager.GetString("T12412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12418() As String
            Get
                Return ResourceManager.GetString("T12418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12419() As String
            Get
                Return ResourceManager.GetString("T12419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1242() As String
            Get
                Return ResourceManager.GetString("T1242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12420() As String
            Get
                Return ResourceManager.GetString("T12420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12421() As String
            Get
                Return ResourceManager.GetString("T12421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12422() As String
            Get
                Return ResourceManager.GetString("T12422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12423() As String
            Get
                Return ResourceManager.GetString("T12423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12424() As String
            Get
                Return ResourceManager.GetString("T12424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12425() As String
            Get
                Return ResourceManager.GetString("T12425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12426() As String
            Get
                Return ResourceManager.GetString("T12426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12427() As String
            Get
                Return ResourceManager.GetString("T12427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12428() As String
            Get
                Return ResourceManager.GetString("T12428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12429() As String
            Get
                Return ResourceManager.GetString("T12429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1243() As String
            Get
                Return ResourceManager.GetString("T1243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12430() As String
            Get
                Return ResourceManager.GetString("T12430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12431() As String
            Get
                Return ResourceManager.GetString("T12431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12432() As String
            Get
                Return ResourceManager.GetString("T12432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12433() As String
            Get
                Return ResourceManager.GetString("T12433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12434() As String
            Get
                Return ResourceManager.GetString("T12434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12435() As String
            Get
                Return ResourceManager.GetString("T12435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12436() As String
            Get
                Return ResourceManager.GetString("T12436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12437() As String
            Get
                Return ResourceManager.GetString("T12437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12438() As String
            Get
                Return ResourceManager.GetString("T12438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12439() As String
            Get
                Return ResourceManager.GetString("T12439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1244() As String
            Get
                Return ResourceManager.GetString("T1244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12440() As String
            Get
                Return ResourceManager.GetString("T12440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12441() As String
            Get
                Return ResourceManager.GetString("T12441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12442() As String
            Get
                Return ResourceManager.GetString("T12442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12443() As String
            Get
                Return ResourceManager.GetString("T12443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12444() As String
            Get
                Return ResourceManager.GetString("T12444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12445() As String
            Get
                Return ResourceManager.GetString("T12445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12446() As String
            Get
                Return ResourceManager.GetString("T12446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12447() As String
            Get
                Return ResourceManager.GetString("T12447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12448() As String
            Get
                Return ResourceManager.GetString("T12448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12449() As String
            Get
                Return ResourceManager.GetString("T12449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1245() As String
            Get
                Return ResourceManager.GetString("T1245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12450() As String
            Get
                Return ResourceManager.GetString("T12450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12451() As String
            Get
                Return ResourceManager.GetString("T12451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12452() As String
            Get
                Return ResourceManager.GetString("T12452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12453() As String
            Get
                Return ResourceManager.GetString("T12453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12454() As String
            Get
                Return ResourceManager.GetString("T12454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12455() As String
            Get
                Return ResourceManager.GetString("T12455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12456() As String
            Get
                Return ResourceManager.GetString("T12456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12457() As String
            Get
                Return ResourceManager.GetString("T12457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12458() As String
            Get
                Return ResourceManager.GetString("T12458", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12459() As String
            Get
                Return ResourceManager.GetString("T12459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1246() As String
            Get
                Return ResourceManager.GetString("T1246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12460() As String
            Get
                Return ResourceManager.GetString("T12460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12461() As String
            Get
                Return ResourceManager.GetString("T12461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12462() As String
            Get
                Return ResourceManager.GetString("T12462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12463() As String
            Get
                Return ResourceManager.GetString("T12463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12464() As String
            Get
                Return ResourceManager.GetString("T12464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12465() As String
            Get
                Return ResourceManager.GetString("T12465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12466() As String
            Get
                Return ResourceManager.GetString("T12466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12467() As String
            Get
                Return ResourceManager.GetString("T12467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12468() As String
            Get
                Return ResourceManager.GetString("T12468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12469() As String
            Get
                Return ResourceManager.GetString("T12469", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1247() As String
            Get
                Return ResourceManager.GetString("T1247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12470() As String
            Get
                Return ResourceManager.GetString("T12470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12471() As String
            Get
                Return ResourceManager.GetString("T12471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12472() As String
            Get
                Return ResourceManager.GetString("T12472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12473() As String
            Get
                Return ResourceManager.GetString("T12473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12474() As String
            Get
                Return ResourceManager.GetString("T12474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12475() As String
            Get
                Return ResourceManager.GetString("T12475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12476() As String
            Get
                Return ResourceManager.GetString("T12476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12477() As String
            Get
                Return ResourceManager.GetString("T12477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12478() As String
            Get
                Return ResourceManager.GetString("T12478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12479() As String
            Get
                Return ResourceManager.GetString("T12479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1248() As String
            Get
                Return ResourceManager.GetString("T1248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12480() As String
            Get
                Return ResourceManager.GetString("T12480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12481() As String
            Get
                Return ResourceManager.GetString("T12481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12482() As String
            Get
                Return ResourceManager.GetString("T12482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12483() As String
            Get
                Return ResourceManager.GetString("T12483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12484() As String
            Get
                Return ResourceManager.GetString("T12484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12485() As String
            Get
                Return ResourceManager.GetString("T12485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12486() As String
            Get
                Return ResourceManager.GetString("T12486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12487() As String
            Get
                Return ResourceManager.GetString("T12487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12488() As String
            Get
                Return ResourceManager.GetString("T12488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12489() As String
            Get
                Return ResourceManager.GetString("T12489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1249() As String
            Get
                Return ResourceManager.GetString("T1249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12490() As String
            Get
                Return ResourceManager.GetString("T12490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12491() As String
            Get
                Return ResourceManager.GetString("T12491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12492() As String
            Get
                Return ResourceManager.GetString("T12492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12493() As String
            Get
                Return ResourceManager.GetString("T12493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12494() As String
            Get
                Return ResourceManager.GetString("T12494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12495() As String
            Get
                Return ResourceManager.GetString("T12495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12496() As String
            Get
                Return ResourceManager.GetString("T12496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12497() As String
            Get
                Return ResourceManager.GetString("T12497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12498() As String
            Get
                Return ResourceManager.GetString("T12498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12499() As String
            Get
                Return ResourceManager.GetString("T12499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T125() As String
            Get
                Return ResourceManager.GetString("T125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1250() As String
            Get
                Return ResourceManager.GetString("T1250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12500() As String
            Get
                Return ResourceManager.GetString("T12500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12501() As String
            Get
                Return ResourceManager.GetString("T12501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12502() As String
            Get
                Return ResourceManager.GetString("T12502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12503() As String
            Get
                Return ResourceManager.GetString("T12503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12504() As String
            Get
                Return ResourceManager.GetString("T12504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12505() As String
            Get
                Return ResourceManager.GetString("T12505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12506() As String
            Get
                Return ResourceManager.GetString("T12506", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12507() As String
            Get
                Return ResourceManager.GetString("T12507", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12508() As String
            Get
                Return ResourceManager.GetString("T12508", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12509() As String
            Get
                Return ResourceManager.GetString("T12509", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1251() As String
            Get
                Return ResourceManager.GetString("T1251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12510() As String
            Get
                Return ResourceManager.GetString("T12510", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12511() As String
            Get
                Return ResourceManager.GetString("T12511", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12512() As String
            Get
                Return ResourceManager.GetString("T12512", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12513() As String
            Get
                Return ResourceManager.GetString("T12513", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12514() As String
            Get
                Return ResourceManager.GetString("T12514", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12515() As String
            Get
                Return ResourceManager.GetString("T12515", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12516() As String
            Get
                Return ResourceManager.GetString("T12516", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12517() As String
            Get
                Return ResourceManager.GetString("T12517", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12518() As String
            Get
                Return ResourceManager.GetString("T12518", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12519() As String
            Get
                Return ResourceManager.GetString("T12519", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1252() As String
            Get
                Return ResourceManager.GetString("T1252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12520() As String
            Get
                Return ResourceManager.GetString("T12520", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12521() As String
            Get
                Return ResourceManager.GetString("T12521", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12522() As String
            Get
                Return ResourceManager.GetString("T12522", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12523() As String
            Get
                Return ResourceManager.GetString("T12523", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12524() As String
            Get
                Return ResourceManager.GetString("T12524", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12525() As String
            Get
                Return ResourceManager.GetString("T12525", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12526() As String
            Get
                Return ResourceManager.GetString("T12526", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12527() As String
            Get
                Return ResourceManager.GetString("T12527", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12528() As String
            Get
                Return ResourceManager.GetString("T12528", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12529() As String
            Get
                Return ResourceManager.GetString("T12529", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1253() As String
            Get
                Return ResourceManager.GetString("T1253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12530() As String
            Get
                Return ResourceManager.GetString("T12530", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12531() As String
            Get
                Return ResourceManager.GetString("T12531", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12532() As String
            Get
                Return ResourceManager.GetString("T12532", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12533() As String
            Get
                Return ResourceManager.GetString("T12533", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12534() As String
            Get
                Return ResourceManager.GetString("T12534", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12535() As String
            Get
                Return ResourceManager.GetString("T12535", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12536() As String
            Get
                Return ResourceManager.GetString("T12536", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12537() As String
            Get
                Return ResourceManager.GetString("T12537", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12538() As String
            Get
                Return ResourceManager.GetString("T12538", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12539() As String
            Get
                Return ResourceManager.GetString("T12539", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1254() As String
            Get
                Return ResourceManager.GetString("T1254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12540() As String
            Get
                Return ResourceManager.GetString("T12540", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12541() As String
            Get
                Return ResourceManager.GetString("T12541", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12542() As String
            Get
                Return ResourceManager.GetString("T12542", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12543() As String
            Get
                Return ResourceManager.GetString("T12543", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12544() As String
            Get
                Return ResourceManager.GetString("T12544", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12545() As String
            Get
                Return ResourceManager.GetString("T12545", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12546() As String
            Get
                Return ResourceManager.GetString("T12546", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12547() As String
            Get
                Return ResourceManager.GetString("T12547", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12548() As String
            Get
                Return ResourceManager.GetString("T12548", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12549() As String
            Get
                Return ResourceManager.GetString("T12549", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1255() As String
            Get
                Return ResourceManager.GetString("T1255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12550() As String
            Get
                Return ResourceManager.GetString("T12550", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12551() As String
            Get
                Return ResourceManager.GetString("T12551", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12552() As String
            Get
                Return ResourceManager.GetString("T12552", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12553() As String
            Get
                Return ResourceManager.GetString("T12553", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12554() As String
            Get
                Return ResourceManager.GetString("T12554", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12555() As String
            Get
                Return ResourceManager.GetString("T12555", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12556() As String
            Get
                Return ResourceManager.GetString("T12556", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12557() As String
            Get
                Return ResourceManager.GetString("T12557", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12558() As String
            Get
                Return ResourceManager.GetString("T12558", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12559() As String
            Get
                Return ResourceManager.GetString("T12559", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1256() As String
            Get
                Return ResourceManager.GetString("T1256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12560() As String
            Get
                Return ResourceManager.GetString("T12560", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12561() As String
            Get
                Return ResourceManager.GetString("T12561", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12562() As String
            Get
                Return ResourceManager.GetString("T12562", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12563() As String
            Get
                Return ResourceManager.GetString("T12563", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12564() As String
            Get
                Return ResourceManager.GetString("T12564", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12565() As String
            Get
                Return ResourceManager.GetString("T12565", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12566() As String
            Get
                Return ResourceManager.GetString("T12566", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12567() As String
            Get
                Return ResourceManager.GetString("T12567", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12568() As String
            Get
                Return ResourceManager.GetString("T12568", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12569() As String
            Get
                Return ResourceManager.GetString("T12569", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1257() As String
            Get
                Return ResourceManager.GetString("T1257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12570() As String
            Get
                Return ResourceManager.GetString("T12570", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12571() As String
            Get
                Return ResourceManager.GetString("T12571", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12572() As String
            Get
                Return ResourceManager.GetString("T12572", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12573() As String
            Get
                Return ResourceManager.GetString("T12573", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12574() As String
            Get
                Return ResourceManager.GetString("T12574", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12575() As String
            Get
                Return ResourceManager.GetString("T12575", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12576() As String
            Get
                Return ResourceManager.GetString("T12576", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12577() As String
            Get
                Return ResourceManager.GetString("T12577", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12578() As String
            Get
                Return ResourceManager.GetString("T12578", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12579() As String
            Get
                Return ResourceManager.GetString("T12579", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1258() As String
            Get
                Return ResourceManager.GetString("T1258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12580() As String
            Get
                Return ResourceManager.GetString("T12580", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12581() As String
            Get
                Return ResourceManager.GetString("T12581", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12582() As String
            Get
                Return ResourceManager.GetString("T12582", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12583() As String
            Get
                Return ResourceManager.GetString("T12583", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12584() As String
            Get
                Return ResourceManager.GetString("T12584", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12585() As String
            Get
                Return ResourceManager.GetString("T12585", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12586() As String
            Get
                Return ResourceManager.GetString("T12586", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12587() As String
            Get
                Return ResourceManager.GetString("T12587", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12588() As String
            Get
                Return ResourceManager.GetString("T12588", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12589() As String
            Get
                Return ResourceManager.GetString("T12589", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1259() As String
            Get
                Return ResourceManager.GetString("T1259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12590() As String
            Get
                Return ResourceManager.GetString("T12590", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12591() As String
            Get
                Return ResourceManager.GetString("T12591", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12592() As String
            Get
                Return ResourceManager.GetString("T12592", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12593() As String
            Get
                Return ResourceManager.GetString("T12593", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12594() As String
            Get
                Return ResourceManager.GetString("T12594", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12595() As String
            Get
                Return ResourceManager.GetString("T12595", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12596() As String
            Get
                Return ResourceManager.GetString("T12596", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12597() As String
            Get
                Return ResourceManager.GetString("T12597", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12598() As String
            Get
                Return ResourceManager.GetString("T12598", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12599() As String
            Get
                Return ResourceManager.GetString("T12599", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T126() As String
            Get
                Return ResourceManager.GetString("T126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1260() As String
            Get
                Return ResourceManager.GetString("T1260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12600() As String
            Get
                Return ResourceManager.GetString("T12600", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12601() As String
            Get
                Return ResourceManager.GetString("T12601", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12602() As String
            Get
                Return ResourceManager.GetString("T12602", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12603() As String
            Get
                Return ResourceManager.GetString("T12603", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12604() As String
            Get
                Return ResourceManager.GetString("T12604", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12605() As String
            Get
                Return ResourceManager.GetString("T12605", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12606() As String
            Get
                Return ResourceManager.GetString("T12606", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12607() As String
            Get
                Return ResourceManager.GetString("T12607", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12608() As String
            Get
                Return ResourceManager.GetString("T12608", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12609() As String
            Get
                Return ResourceManager.GetString("T12609", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1261() As String
            Get
                Return ResourceManager.GetString("T1261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12610() As String
            Get
                Return ResourceManager.GetString("T12610", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12611() As String
            Get
                Return ResourceManager.GetString("T12611", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12612() As String
            Get
                Return ResourceManager.GetString("T12612", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12613() As String
            Get
                Return ResourceManager.GetString("T12613", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12614() As String
            Get
                Return ResourceManager.GetString("T12614", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12615() As String
            Get
                Return ResourceManager.GetString("T12615", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12616() As String
            Get
                Return ResourceManager.GetString("T12616", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12617() As String
            Get
                Return ResourceManager.GetString("T12617", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12618() As String
            Get
                Return ResourceManager.GetString("T12618", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12619() As String
            Get
                Return ResourceManager.GetString("T12619", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1262() As String
            Get
                Return ResourceManager.GetString("T1262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12620() As String
            Get
                Return ResourceManager.GetString("T12620", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12621() As String
            Get
                Return ResourceManager.GetString("T12621", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
