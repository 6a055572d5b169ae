Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T14802() As String
            Get
                Return ResourceManager.GetString("T14802", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14803() As String
            Get
                Return ResourceManager.GetString("T14803", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14804() As String
            Get
                Return ResourceManager.GetString("T14804", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14805() As String
            Get
                Return ResourceManager.GetString("T14805", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14806() As String
            Get
                Return ResourceManager.GetString("T14806", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14807() As String
            Get
                Return ResourceManager.GetString("T14807", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14808() As String
            Get
                Return ResourceManager.GetString("T14808", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1481() As String
            Get
                Return ResourceManager.GetString("T1481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14810() As String
            Get
                Return ResourceManager.GetString("T14810", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14811() As String
            Get
                Return ResourceManager.GetString("T14811", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14812() As String
            Get
                Return ResourceManager.GetString("T14812", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14813() As String
            Get
                Return ResourceManager.GetString("T14813", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14814() As String
            Get
                Return ResourceManager.GetString("T14814", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14815() As String
            Get
                Return ResourceManager.GetString("T14815", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14816() As String
            Get
                Return ResourceManager.GetString("T14816", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14817() As String
            Get
                Return ResourceManager.GetString("T14817", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14818() As String
            Get
                Return ResourceManager.GetString("T14818", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14819() As String
            Get
                Return ResourceManager.GetString("T14819", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1482() As String
            Get
                Return ResourceManager.GetString("T1482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14820() As String
            Get
                Return ResourceManager.GetString("T14820", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14821() As String
            Get
                Return ResourceManager.GetString("T14821", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14822() As String
            Get
                Return ResourceManager.GetString("T14822", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14823() As String
            Get
                Return ResourceManager.GetString("T14823", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14824() As String
            Get
                Return ResourceManager.GetString("T14824", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14825() As String
            Get
                Return ResourceManager.GetString("T14825", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14826() As String
            Get
                Return ResourceManager.GetString("T14826", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14827() As String
            Get
                Return ResourceManager.GetString("T14827", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14828() As String
            Get
                Return ResourceManager.GetString("T14828", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14829() As String
            Get
                Return ResourceManager.GetString("T14829", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1483() As String
            Get
                Return ResourceManager.GetString("T1483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14830() As String
            Get
                Return ResourceManager.GetString("T14830", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14831() As String
            Get
                Return ResourceManager.GetString("T14831", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14832() As String
            Get
                Return ResourceManager.GetString("T14832", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14833() As String
            Get
                Return ResourceManager.GetString("T14833", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14834() As String
            Get
                Return ResourceManager.GetString("T14834", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14835() As String
            Get
                Return ResourceManager.GetString("T14835", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14836() As String
            Get
                Return ResourceManager.GetString("T14836", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14837() As String
            Get
                Return ResourceManager.GetString("T14837", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14838() As String
            Get
                Return ResourceManager.GetString("T14838", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14839() As String
            Get
                Return ResourceManager.GetString("T14839", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1484() As String
            Get
                Return ResourceManager.GetString("T1484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14840() As String
            Get
                Return ResourceManager.GetString("T14840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14841() As String
            Get
                Return ResourceManager.GetString("T14841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14842() As String
            Get
                Return ResourceManager.GetString("T14842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14843() As String
            Get
                Return ResourceManager.GetString("T14843", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14844() As String
            Get
                Return ResourceManager.GetString("T14844", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14845() As String
            Get
                Return ResourceManager.GetString("T14845", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14846() As String
            Get
                Return ResourceManager.GetString("T14846", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14847() As String
            Get
                Return ResourceManager.GetString("T14847", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14848() As String
            Get
                Return ResourceManager.GetString("T14848", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14849() As String
            Get
                Return ResourceManager.GetString("T14849", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1485() As String
            Get
                Return ResourceManager.GetString("T1485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14850() As String
            Get
                Return ResourceManager.GetString("T14850", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14851() As String
            Get
                Return ResourceManager.GetString("T14851", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14852() As String
            Get
                Return ResourceManager.GetString("T14852", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14853() As String
            Get
                Return ResourceManager.GetString("T14853", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14854() As String
            Get
                Return ResourceManager.GetString("T14854", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14855() As String
            Get
                Return ResourceManager.GetString("T14855", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14856() As String
            Get
                Return ResourceManager.GetString("T14856", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14857() As String
            Get
                Return ResourceManager.GetString("T14857", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14858() As String
            Get
                Return ResourceManager.GetString("T14858", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14859() As String
            Get
                Return ResourceManager.GetString("T14859", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1486() As String
            Get
                Return ResourceManager.GetString("T1486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14860() As String
            Get
                Return ResourceManager.GetString("T14860", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14861() As String
            Get
                Return ResourceManager.GetString("T14861", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14863() As String
            Get
                Return ResourceManager.GetString("T14863", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14864() As String
            Get
                Return ResourceManager.GetString("T14864", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14865() As String
            Get
                Return ResourceManager.GetString("T14865", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14866() As String
            Get
                Return ResourceManager.GetString("T14866", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14867() As String
            Get
                Return ResourceManager.GetString("T14867", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14868() As String
            Get
                Return ResourceManager.GetString("T14868", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14869() As String
            Get
                Return ResourceManager.GetString("T14869", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1487() As String
            Get
                Return ResourceManager.GetString("T1487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14870() As String
            Get
                Return ResourceManager.GetString("T14870", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14871() As String
            Get
                Return ResourceManager.GetString("T14871", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14872() As String
            Get
                Return ResourceManager.GetString("T14872", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14873() As String
            Get
                Return ResourceManager.GetString("T14873", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14874() As String
            Get
                Return ResourceManager.GetString("T14874", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14875() As String
            Get
                Return ResourceManager.GetString("T14875", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14876() As String
            Get
                Return ResourceManager.GetString("T14876", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14877() As String
            Get
                Return ResourceManager.GetString("T14877", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14878() As String
            Get
                Return ResourceManager.GetString("T14878", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14879() As String
            Get
                Return ResourceManager.GetString("T14879", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1488() As String
            Get
                Return ResourceManager.GetString("T1488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14880() As String
            Get
                Return ResourceManager.GetString("T14880", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14881() As String
            Get
                Return ResourceManager.GetString("T14881", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14882() As String
            Get
                Return ResourceManager.GetString("T14882", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14883() As String
            Get
                Return ResourceManager.GetString("T14883", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14884() As String
            Get
                Return ResourceManager.GetString("T14884", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14885() As String
            Get
                Return ResourceManager.GetString("T14885", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14886() As String
            Get
                Return ResourceManager.GetString("T14886", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14887() As String
            Get
                Return ResourceManager.GetString("T14887", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14888() As String
            Get
                Return ResourceManager.GetString("T14888", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14889() As String
            Get
                Return ResourceManager.GetString("T14889", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1489() As String
            Get
                Return ResourceManager.GetString("T1489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14890() As String
            Get
                Return ResourceManager.GetString("T14890", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14891() As String
            Get
                Return ResourceManager.GetString("T14891", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14892() As String
            Get
                Return ResourceManager.GetString("T14892", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14893() As String
            Get
                Return ResourceManager.GetString("T14893", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14894() As String
            Get
                Return ResourceManager.GetString("T14894", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14895() As String
            Get
                Return ResourceManager.GetString("T14895", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14896() As String
            Get
                Return ResourceManager.GetString("T14896", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14897() As String
            Get
                Return ResourceManager.GetString("T14897", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14898() As String
            Get
                Return ResourceManager.GetString("T14898", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14899() As String
            Get
                Return ResourceManager.GetString("T14899", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T149() As String
            Get
                Return ResourceManager.GetString("T149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1490() As String
            Get
                Return ResourceManager.GetString("T1490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14900() As String
            Get
                Return ResourceManager.GetString("T14900", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14901() As String
            Get
                Return ResourceManager.GetString("T14901", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14902() As String
            Get
                Return ResourceManager.GetString("T14902", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14903() As String
            Get
                Return ResourceManager.GetString("T14903", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14904() As String
            Get
                Return ResourceManager.GetString("T14904", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14905() As String
            Get
                Return ResourceManager.GetString("T14905", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14906() As String
            Get
                Return ResourceManager.GetString("T14906", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14907() As String
            Get
                Return ResourceManager.GetString("T14907", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14908() As String
            Get
                Return ResourceManager.GetString("T14908", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14909() As String
            Get
                Return ResourceManager.GetString("T14909", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1491() As String
            Get
                Return ResourceManager.GetString("T1491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14910() As String
            Get
                Return ResourceManager.GetString("T14910", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14911() As String
            Get
                Return ResourceManager.GetString("T14911", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14912() As String
            Get
                Return ResourceManager.GetString("T14912", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14913() As String
            Get
                Return ResourceManager.GetString("T14913", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14914() As String
            Get
                Return ResourceManager.GetString("T14914", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14915() As String
            Get
                Return ResourceManager.GetString("T14915", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14916() As String
            Get
                Return ResourceManager.GetString("T14916", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14917() As String
            Get
                Return ResourceManager.GetString("T14917", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14918() As String
            Get
                Return ResourceManager.GetString("T14918", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14919() As String
            Get
                Return ResourceManager.GetString("T14919", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1492() As String
            Get
                Return ResourceManager.GetString("T1492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14920() As String
            Get
                Return ResourceManager.GetString("T14920", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14921() As String
            Get
                Return ResourceManager.GetString("T14921", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14922() As String
            Get
                Return ResourceManager.GetString("T14922", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14923() As String
            Get
                Return ResourceManager.GetString("T14923", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14924() As String
            Get
                Return ResourceManager.GetString("T14924", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14926() As String
            Get
                Return ResourceManager.GetString("T14926", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14927() As String
            Get
                Return ResourceManager.GetString("T14927", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14929() As String
            Get
                Return ResourceManager.GetString("T14929", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1493() As String
            Get
                Return ResourceManager.GetString("T1493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14930() As String
            Get
                Return ResourceManager.GetString("T14930", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14931() As String
            Get
                Return ResourceManager.GetString("T14931", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14932() As String
            Get
                Return ResourceManager.GetString("T14932", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14933() As String
            Get
                Return ResourceManager.GetString("T14933", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14934() As String
            Get
                Return ResourceManager.GetString("T14934", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14935() As String
            Get
                Return ResourceManager.GetString("T14935", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14936() As String
            Get
                Return ResourceManager.GetString("T14936", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14937() As String
            Get
                Return ResourceManager.GetString("T14937", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14938() As String
            Get
                Return ResourceManager.GetString("T14938", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14939() As String
            Get
                Return ResourceManager.GetString("T14939", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1494() As String
            Get
                Return ResourceManager.GetString("T1494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14940() As String
            Get
                Return ResourceManager.GetString("T14940", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14941() As String
            Get
                Return ResourceManager.GetString("T14941", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14942() As String
            Get
                Return ResourceManager.GetString("T14942", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14943() As String
            Get
                Return ResourceManager.GetString("T14943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14944() As String
            Get
                Return ResourceManager.GetString("T14944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14945() As String
            Get
                Return ResourceManager.GetString("T14945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14946() As String
            Get
                Return ResourceManager.GetString("T14946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14947() As String
            Get
                Return ResourceManager.GetString("T14947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14948() As String
            Get
                Return ResourceManager.GetString("T14948", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14949() As String
            Get
                Return ResourceManager.GetString("T14949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1495() As String
            Get
                Return ResourceManager.GetString("T1495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14950() As String
            Get
                Return ResourceManager.GetString("T14950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14951() As String
            Get
                Return ResourceManager.GetString("T14951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14952() As String
            Get
                Return ResourceManager.GetString("T14952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14953() As String
            Get
                Return ResourceManager.GetString("T14953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14954() As String
            Get
                Return ResourceManager.GetString("T14954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14955() As String
            Get
                Return ResourceManager.GetString("T14955", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14956() As String
            Get
                Return ResourceManager.GetString("T14956", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14957() As String
            Get
                Return ResourceManager.GetString("T14957", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14958() As String
            Get
                Return ResourceManager.GetString("T14958", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14959() As String
            Get
                Return ResourceManager.GetString("T14959", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1496() As String
            Get
                Return ResourceManager.GetString("T1496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14960() As String
            Get
                Return ResourceManager.GetString("T14960", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14961() As String
            Get
                Return ResourceManager.GetString("T14961", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14962() As String
            Get
                Return ResourceManager.GetString("T14962", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14963() As String
            Get
                Return ResourceManager.GetString("T14963", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14964() As String
            Get
                Return ResourceManager.GetString("T14964", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14965() As String
            Get
                Return ResourceManager.GetString("T14965", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14966() As String
            Get
                Return ResourceManager.GetString("T14966", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14967() As String
            Get
                Return ResourceManager.GetString("T14967", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14968() As String
            Get
                Return ResourceManager.GetString("T14968", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14969() As String
            Get
                Return ResourceManager.GetString("T14969", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1497() As String
            Get
                Return ResourceManager.GetString("T1497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14970() As String
            Get
                Return ResourceManager.GetString("T14970", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14971() As String
            Get
                Return ResourceManager.GetString("T14971", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14972() As String
            Get
                Return ResourceManager.GetString("T14972", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14973() As String
            Get
                Return ResourceManager.GetString("T14973", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14974() As String
            Get
                Return ResourceManager.GetString("T14974", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14975() As String
            Get
                Return ResourceManager.GetString("T14975", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14976() As String
            Get
                Return ResourceManager.GetString("T14976", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14977() As String
            Get
                Return ResourceManager.GetString("T14977", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14978() As String
            Get
                Return ResourceManager.GetString("T14978", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14979() As String
            Get
                Return ResourceManager.GetString("T14979", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1498() As String
            Get
                Return ResourceManager.GetString("T1498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14980() As String
            Get
                Return ResourceManager.GetString("T14980", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14981() As String
            Get
                Return ResourceManager.GetString("T14981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14982() As String
            Get
                Return ResourceManager.GetString("T14982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14983() As String
            Get
                Return ResourceManager.GetString("T14983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14984() As String
            Get
                Return ResourceManager.GetString("T14984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14985() As String
            Get
                Return ResourceManager.GetString("T14985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14986() As String
            Get
                Return ResourceManager.GetString("T14986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14987() As String
            Get
                Return ResourceManager.GetString("T14987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14988() As String
            Get
                Return ResourceManager.GetString("T14988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14989() As String
            Get
                Return ResourceManager.GetString("T14989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1499() As String
            Get
                Return ResourceManager.GetString("T1499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14990() As String
            Get
                Return ResourceManager.GetString("T14990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14991() As String
            Get
                Return ResourceManager.GetString("T14991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14992() As String
            Get
                Return ResourceManager.GetString("T14992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14993() As String
            Get
                Return ResourceManager.GetString("T14993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14994() As String
            Get
                Return ResourceManager.GetString("T14994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T15() As String
            Get
                Return ResourceManager.GetString("T15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T150() As String
            Get
                Return ResourceManager.GetString("T150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1500() As String
            Get
                Return ResourceManager.GetString("T1500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1501() As String
            Get
                Return ResourceManager.GetString("T1501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1502() As String
            Get
                Return ResourceManager.GetString("T1502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1503() As String
            Get
                Return ResourceManager.GetString("T1503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1504() As String
            Get
                Return ResourceManager.GetString("T1504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1505() As String
            Get
                Return ResourceManager.GetString("T1505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1506() As String
            Get
                Return ResourceManager.GetString("T1506", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1507() As String
            Get
                Return ResourceManager.GetString("T1507", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1508() As String
            Get
                Return ResourceManager.GetString("T1508", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1509() As String
            Get
                Return ResourceManager.GetString("T1509", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T151() As String
            Get
                Return ResourceManager.GetString("T151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1510() As String
            Get
                Return ResourceManager.GetString("T1510", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1511() As String
            Get
                Return ResourceManager.GetString("T1511", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1512() As String
            Get
                Return ResourceManager.GetString("T1512", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1513() As String
            Get
                Return ResourceManager.GetString("T1513", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1514() As String
            Get
                Return ResourceManager.GetString("T1514", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1515() As String
            Get
                Return ResourceManager.GetString("T1515", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1516() As String
            Get
                Return ResourceManager.GetString("T1516", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1517() As String
            Get
                Return ResourceManager.GetString("T1517", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1518() As String
            Get
                Return ResourceManager.GetString("T1518", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1519() As String
            Get
                Return ResourceManager.GetString("T1519", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T152() As String
            Get
                Return ResourceManager.GetString("T152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1520() As String
            Get
                Return ResourceManager.GetString("T1520", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1521() As String
            Get
                Return ResourceManager.GetString("T1521", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1522() As String
            Get
                Return ResourceManager.GetString("T1522", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1523() As String
            Get
                Return ResourceManager.GetString("T1523", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1524() As String
            Get
                Return ResourceManager.GetString("T1524", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1525() As String
            Get
                Return ResourceManager.GetString("T1525", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1527() As String
            Get
                Return ResourceManager.GetString("T1527", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1528() As String
            Get
                Return ResourceManager.GetString("T1528", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1529() As String
            Get
                Return ResourceManager.GetString("T1529", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T153() As String
            Get
                Return ResourceManager.GetString("T153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1530() As String
            Get
                Return ResourceManager.GetString("T1530", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1531() As String
            Get
                Return ResourceManager.GetString("T1531", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1532() As String
            Get
                Return ResourceManager.GetString("T1532", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1533() As String
            Get
                Return ResourceManager.GetString("T1533", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1534() As String
            Get
                Return ResourceManager.GetString("T1534", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1535() As String
            Get
                Return ResourceManager.GetString("T1535", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1536() As String
            Get
                Return ResourceManager.GetString("T1536", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1537() As String
            Get
                Return ResourceManager.GetString("T1537", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1538() As String
            Get
                Return ResourceManager.GetString("T1538", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1539() As String
            Get
                Return ResourceManager.GetString("T1539", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T154() As String
            Get
                Return ResourceManager.GetString("T154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1540() As String
            Get
                Return ResourceManager.GetString("T1540", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1541() As String
            Get
                Return ResourceManager.GetString("T1541", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1542() As String
            Get
                Return ResourceManager.GetString("T1542", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1543() As String
            Get
                Return ResourceManager.GetString("T1543", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1544() As String
            Get
                Return ResourceManager.GetString("T1544", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1546() As String
            Get
                Return ResourceManager.GetString("T1546", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1549() As String
            Get
                Return ResourceManager.GetString("T1549", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T155() As String
            Get
                Return ResourceManager.GetString("T155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1550() As String
            Get
                Return ResourceManager.GetString("T1550", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1551() As String
            Get
                Return ResourceManager.GetString("T1551", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1552() As String
            Get
                Return ResourceManager.GetString("T1552", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1553() As String
            Get
                Return ResourceManager.GetString("T1553", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1554() As String
            Get
                Return ResourceManager.GetString("T1554", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1555() As String
            Get
                Return ResourceManager.GetString("T1555", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1556() As String
            Get
                Return ResourceManager.GetString("T1556", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1557() As String
            Get
                Return ResourceManager.GetString("T1557", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1558() As String
            Get
                Return ResourceManager.GetString("T1558", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1559() As String
            Get
                Return ResourceManager.GetString("T1559", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T156() As String
            Get
                Return ResourceManager.GetString("T156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1560() As String
            Get
                Return ResourceManager.GetString("T1560", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1561() As String
            Get
                Return ResourceManager.GetString("T1561", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1562() As String
            Get
                Return ResourceManager.GetString("T1562", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1563() As String
            Get
                Return ResourceManager.GetString("T1563", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1564() As String
            Get
                Return ResourceManager.GetString("T1564", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1565() As String
            Get
                Return ResourceManager.GetString("T1565", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1566() As String
            Get
                Return ResourceManager.GetString("T1566", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1567() As String
            Get
                Return ResourceManager.GetString("T1567", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1568() As String
            Get
                Return ResourceManager.GetString("T1568", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1569() As String
            Get
                Return ResourceManager.GetString("T1569", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T157() As String
            Get
                Return ResourceManager.GetString("T157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1570() As String
            Get
                Return ResourceManager.GetString("T1570", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1571() As String
            Get
                Return ResourceManager.GetString("T1571", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
