Namespace My.Resources
    
    Partial Friend Class ResIdioma
        
        Friend Shared ReadOnly Property T10507() As String
            Get
                Return ResourceManager.GetString("T10507", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10508() As String
            Get
                Return ResourceManager.GetString("T10508", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10509() As String
            Get
                Return ResourceManager.GetString("T10509", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1051() As String
            Get
                Return ResourceManager.GetString("T1051", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10510() As String
            Get
                Return ResourceManager.GetString("T10510", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10511() As String
            Get
                Return ResourceManager.GetString("T10511", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10512() As String
            Get
                Return ResourceManager.GetString("T10512", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10513() As String
            Get
                Return ResourceManager.GetString("T10513", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10514() As String
            Get
                Return ResourceManager.GetString("T10514", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10515() As String
            Get
                Return ResourceManager.GetString("T10515", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10516() As String
            Get
                Return ResourceManager.GetString("T10516", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10517() As String
            Get
                Return ResourceManager.GetString("T10517", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10518() As String
            Get
                Return ResourceManager.GetString("T10518", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10519() As String
            Get
                Return ResourceManager.GetString("T10519", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1052() As String
            Get
                Return ResourceManager.GetString("T1052", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10520() As String
            Get
                Return ResourceManager.GetString("T10520", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10521() As String
            Get
                Return ResourceManager.GetString("T10521", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10522() As String
            Get
                Return ResourceManager.GetString("T10522", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10523() As String
            Get
                Return ResourceManager.GetString("T10523", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10524() As String
            Get
                Return ResourceManager.GetString("T10524", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10525() As String
            Get
                Return ResourceManager.GetString("T10525", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10526() As String
            Get
                Return ResourceManager.GetString("T10526", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10527() As String
            Get
                Return ResourceManager.GetString("T10527", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10528() As String
            Get
                Return ResourceManager.GetString("T10528", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10529() As String
            Get
                Return ResourceManager.GetString("T10529", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1053() As String
            Get
                Return ResourceManager.GetString("T1053", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10530() As String
            Get
                Return ResourceManager.GetString("T10530", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10531() As String
            Get
                Return ResourceManager.GetString("T10531", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10532() As String
            Get
                Return ResourceManager.GetString("T10532", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10533() As String
            Get
                Return ResourceManager.GetString("T10533", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10534() As String
            Get
                Return ResourceManager.GetString("T10534", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10535() As String
            Get
                Return ResourceManager.GetString("T10535", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10536() As String
            Get
                Return ResourceManager.GetString("T10536", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10537() As String
            Get
                Return ResourceManager.GetString("T10537", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10538() As String
            Get
                Return ResourceManager.GetString("T10538", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10539() As String
            Get
                Return ResourceManager.GetString("T10539", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1054() As String
            Get
                Return ResourceManager.GetString("T1054", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10540() As String
            Get
                Return ResourceManager.GetString("T10540", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10541() As String
            Get
                Return ResourceManager.GetString("T10541", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10542() As String
            Get
                Return ResourceManager.GetString("T10542", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10543() As String
            Get
                Return ResourceManager.GetString("T10543", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10544() As String
            Get
                Return ResourceManager.GetString("T10544", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10545() As String
            Get
                Return ResourceManager.GetString("T10545", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10546() As String
            Get
                Return ResourceManager.GetString("T10546", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10547() As String
            Get
                Return ResourceManager.GetString("T10547", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10548() As String
            Get
                Return ResourceManager.GetString("T10548", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10549() As String
            Get
                Return ResourceManager.GetString("T10549", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1055() As String
            Get
                Return ResourceManager.GetString("T1055", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10550() As String
            Get
                Return ResourceManager.GetString("T10550", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10551() As String
            Get
                Return ResourceManager.GetString("T10551", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10552() As String
            Get
                Return ResourceManager.GetString("T10552", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10553() As String
            Get
                Return ResourceManager.GetString("T10553", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10554() As String
            Get
                Return ResourceManager.GetString("T10554", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10555() As String
            Get
                Return ResourceManager.GetString("T10555", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10556() As String
            Get
                Return ResourceManager.GetString("T10556", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10557() As String
            Get
                Return ResourceManager.GetString("T10557", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10558() As String
            Get
                Return ResourceManager.GetString("T10558", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10559() As String
            Get
                Return ResourceManager.GetString("T10559", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1056() As String
            Get
                Return ResourceManager.GetString("T1056", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10560() As String
            Get
                Return ResourceManager.GetString("T10560", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10561() As String
            Get
                Return ResourceManager.GetString("T10561", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10562() As String
            Get
                Return ResourceManager.GetString("T10562", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10563() As String
            Get
                Return ResourceManager.GetString("T10563", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10564() As String
            Get
                Return ResourceManager.GetString("T10564", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10565() As String
            Get
                Return ResourceManager.GetString("T10565", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10566() As String
            Get
                Return ResourceManager.GetString("T10566", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10567() As String
            Get
                Return ResourceManager.GetString("T10567", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10568() As String
            Get
                Return ResourceManager.GetString("T10568", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10569() As String
            Get
                Return ResourceManager.GetString("T10569", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1057() As String
            Get
                Return ResourceManager.GetString("T1057", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10570() As String
            Get
                Return ResourceManager.GetString("T10570", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10571() As String
            Get
                Return ResourceManager.GetString("T10571", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10572() As String
            Get
                Return ResourceManager.GetString("T10572", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10573() As String
            Get
                Return ResourceManager.GetString("T10573", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10574() As String
            Get
                Return ResourceManager.GetString("T10574", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10575() As String
            Get
                Return ResourceManager.GetString("T10575", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10576() As String
            Get
                Return ResourceManager.GetString("T10576", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10577() As String
            Get
                Return ResourceManager.GetString("T10577", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10578() As String
            Get
                Return ResourceManager.GetString("T10578", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10579() As String
            Get
                Return ResourceManager.GetString("T10579", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1058() As String
            Get
                Return ResourceManager.GetString("T1058", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10580() As String
            Get
                Return ResourceManager.GetString("T10580", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10581() As String
            Get
                Return ResourceManager.GetString("T10581", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10582() As String
            Get
                Return ResourceManager.GetString("T10582", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10583() As String
            Get
                Return ResourceManager.GetString("T10583", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10584() As String
            Get
                Return ResourceManager.GetString("T10584", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10585() As String
            Get
                Return ResourceManager.GetString("T10585", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10586() As String
            Get
                Return ResourceManager.GetString("T10586", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10587() As String
            Get
                Return ResourceManager.GetString("T10587", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10588() As String
            Get
                Return ResourceManager.GetString("T10588", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10589() As String
            Get
                Return ResourceManager.GetString("T10589", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1059() As String
            Get
                Return ResourceManager.GetString("T1059", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10592() As String
            Get
                Return ResourceManager.GetString("T10592", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10593() As String
            Get
                Return ResourceManager.GetString("T10593", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10594() As String
            Get
                Return ResourceManager.GetString("T10594", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10595() As String
            Get
                Return ResourceManager.GetString("T10595", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10596() As String
            Get
                Return ResourceManager.GetString("T10596", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10597() As String
            Get
                Return ResourceManager.GetString("T10597", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10598() As String
            Get
                Return ResourceManager.GetString("T10598", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10599() As String
            Get
                Return ResourceManager.GetString("T10599", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T106() As String
            Get
                Return ResourceManager.GetString("T106", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1060() As String
            Get
                Return ResourceManager.GetString("T1060", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10600() As String
            Get
                Return ResourceManager.GetString("T10600", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10601() As String
            Get
                Return ResourceManager.GetString("T10601", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10602() As String
            Get
                Return ResourceManager.GetString("T10602", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10603() As String
            Get
                Return ResourceManager.GetString("T10603", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10604() As String
            Get
                Return ResourceManager.GetString("T10604", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10605() As String
            Get
                Return ResourceManager.GetString("T10605", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10606() As String
            Get
                Return ResourceManager.GetString("T10606", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10607() As String
            Get
                Return ResourceManager.GetString("T10607", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10608() As String
            Get
                Return ResourceManager.GetString("T10608", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10609() As String
            Get
                Return ResourceManager.GetString("T10609", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1061() As String
            Get
                Return ResourceManager.GetString("T1061", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10610() As String
            Get
                Return ResourceManager.GetString("T10610", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10611() As String
            Get
                Return ResourceManager.GetString("T10611", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10612() As String
            Get
                Return ResourceManager.GetString("T10612", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10613() As String
            Get
                Return ResourceManager.GetString("T10613", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10614() As String
            Get
                Return ResourceManager.GetString("T10614", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10615() As String
            Get
                Return ResourceManager.GetString("T10615", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10616() As String
            Get
                Return ResourceManager.GetString("T10616", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10617() As String
            Get
                Return ResourceManager.GetString("T10617", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10618() As String
            Get
                Return ResourceManager.GetString("T10618", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10619() As String
            Get
                Return ResourceManager.GetString("T10619", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1062() As String
            Get
                Return ResourceManager.GetString("T1062", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10620() As String
            Get
                Return ResourceManager.GetString("T10620", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10621() As String
            Get
                Return ResourceManager.GetString("T10621", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10622() As String
            Get
                Return ResourceManager.GetString("T10622", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10623() As String
            Get
                Return ResourceManager.GetString("T10623", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10624() As String
            Get
                Return ResourceManager.GetString("T10624", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10625() As String
            Get
                Return ResourceManager.GetString("T10625", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10626() As String
            Get
                Return ResourceManager.GetString("T10626", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10627() As String
            Get
                Return ResourceManager.GetString("T10627", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10628() As String
            Get
                Return ResourceManager.GetString("T10628", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10629() As String
            Get
                Return ResourceManager.GetString("T10629", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1063() As String
            Get
                Return ResourceManager.GetString("T1063", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10630() As String
            Get
                Return ResourceManager.GetString("T10630", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10631() As String
            Get
                Return ResourceManager.GetString("T10631", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10632() As String
            Get
                Return ResourceManager.GetString("T10632", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10633() As String
            Get
                Return ResourceManager.GetString("T10633", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10634() As String
            Get
                Return ResourceManager.GetString("T10634", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10635() As String
            Get
                Return ResourceManager.GetString("T10635", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10636() As String
            Get
                Return ResourceManager.GetString("T10636", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10637() As String
            Get
                Return ResourceManager.GetString("T10637", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10638() As String
            Get
                Return ResourceManager.GetString("T10638", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10639() As String
            Get
                Return ResourceManager.GetString("T10639", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10640() As String
            Get
                Return ResourceManager.GetString("T10640", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10641() As String
            Get
                Return ResourceManager.GetString("T10641", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10642() As String
            Get
                Return ResourceManager.GetString("T10642", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10643() As String
            Get
                Return ResourceManager.GetString("T10643", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10644() As String
            Get
                Return ResourceManager.GetString("T10644", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10645() As String
            Get
                Return ResourceManager.GetString("T10645", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10646() As String
            Get
                Return ResourceManager.GetString("T10646", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10647() As String
            Get
                Return ResourceManager.GetString("T10647", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10648() As String
            Get
                Return ResourceManager.GetString("T10648", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10649() As String
            Get
                Return ResourceManager.GetString("T10649", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10650() As String
            Get
                Return ResourceManager.GetString("T10650", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10651() As String
            Get
                Return ResourceManager.GetString("T10651", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10652() As String
            Get
                Return ResourceManager.GetString("T10652", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10653() As String
            Get
                Return ResourceManager.GetString("T10653", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10654() As String
            Get
                Return ResourceManager.GetString("T10654", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10655() As String
            Get
                Return ResourceManager.GetString("T10655", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10656() As String
            Get
                Return ResourceManager.GetString("T10656", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10657() As String
            Get
                Return ResourceManager.GetString("T10657", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10658() As String
            Get
                Return ResourceManager.GetString("T10658", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10659() As String
            Get
                Return ResourceManager.GetString("T10659", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10660() As String
            Get
                Return ResourceManager.GetString("T10660", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10661() As String
            Get
                Return ResourceManager.GetString("T10661", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10662() As String
            Get
                Return ResourceManager.GetString("T10662", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10663() As String
            Get
                Return ResourceManager.GetString("T10663", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10664() As String
            Get
                Return ResourceManager.GetString("T10664", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10665() As String
            Get
                Return ResourceManager.GetString("T10665", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10666() As String
            Get
                Return ResourceManager.GetString("T10666", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10667() As String
            Get
                Return ResourceManager.GetString("T10667", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10668() As String
            Get
                Return ResourceManager.GetString("T10668", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10669() As String
            Get
                Return ResourceManager.GetString("T10669", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10670() As String
            Get
                Return ResourceManager.GetString("T10670", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10671() As String
            Get
                Return ResourceManager.GetString("T10671", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10672() As String
            Get
                Return ResourceManager.GetString("T10672", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10673() As String
            Get
                Return ResourceManager.GetString("T10673", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10674() As String
            Get
                Return ResourceManager.GetString("T10674", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10675() As String
            Get
                Return ResourceManager.GetString("T10675", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10676() As String
            Get
                Return ResourceManager.GetString("T10676", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10677() As String
            Get
                Return ResourceManager.GetString("T10677", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10678() As String
            Get
                Return ResourceManager.GetString("T10678", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10679() As String
            Get
                Return ResourceManager.GetString("T10679", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1068() As String
            Get
                Return ResourceManager.GetString("T1068", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10680() As String
            Get
                Return ResourceManager.GetString("T10680", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10681() As String
            Get
                Return ResourceManager.GetString("T10681", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10682() As String
            Get
                Return ResourceManager.GetString("T10682", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10683() As String
            Get
                Return ResourceManager.GetString("T10683", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10684() As String
            Get
                Return ResourceManager.GetString("T10684", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10685() As String
            Get
                Return ResourceManager.GetString("T10685", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10686() As String
            Get
                Return ResourceManager.GetString("T10686", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10687() As String
            Get
                Return ResourceManager.GetString("T10687", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10688() As String
            Get
                Return ResourceManager.GetString("T10688", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10689() As String
            Get
                Return ResourceManager.GetString("T10689", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1069() As String
            Get
                Return ResourceManager.GetString("T1069", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10690() As String
            Get
                Return ResourceManager.GetString("T10690", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10691() As String
            Get
                Return ResourceManager.GetString("T10691", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10692() As String
            Get
                Return ResourceManager.GetString("T10692", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10693() As String
            Get
                Return ResourceManager.GetString("T10693", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10694() As String
            Get
                Return ResourceManager.GetString("T10694", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10695() As String
            Get
                Return ResourceManager.GetString("T10695", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10696() As String
            Get
                Return ResourceManager.GetString("T10696", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10697() As String
            Get
                Return ResourceManager.GetString("T10697", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10698() As String
            Get
                Return ResourceManager.GetString("T10698", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10699() As String
            Get
                Return ResourceManager.GetString("T10699", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T107() As String
            Get
                Return ResourceManager.GetString("T107", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1070() As String
            Get
                Return ResourceManager.GetString("T1070", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10700() As String
            Get
                Return ResourceManager.GetString("T10700", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10701() As String
            Get
                Return ResourceManager.GetString("T10701", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10702() As String
            Get
                Return ResourceManager.GetString("T10702", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10703() As String
            Get
                Return ResourceManager.GetString("T10703", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10704() As String
            Get
                Return ResourceManager.GetString("T10704", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10705() As String
            Get
                Return ResourceManager.GetString("T10705", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10706() As String
            Get
                Return ResourceManager.GetString("T10706", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10707() As String
            Get
                Return ResourceManager.GetString("T10707", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10708() As String
            Get
                Return ResourceManager.GetString("T10708", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10709() As String
            Get
                Return ResourceManager.GetString("T10709", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1071() As String
            Get
                Return ResourceManager.GetString("T1071", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10710() As String
            Get
                Return ResourceManager.GetString("T10710", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10711() As String
            Get
                Return ResourceManager.GetString("T10711", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10712() As String
            Get
                Return ResourceManager.GetString("T10712", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10713() As String
            Get
                Return ResourceManager.GetString("T10713", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10714() As String
            Get
                Return ResourceManager.GetString("T10714", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10715() As String
            Get
                Return ResourceManager.GetString("T10715", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10716() As String
            Get
                Return ResourceManager.GetString("T10716", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10717() As String
            Get
                Return ResourceManager.GetString("T10717", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10718() As String
            Get
                Return ResourceManager.GetString("T10718", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10719() As String
            Get
                Return ResourceManager.GetString("T10719", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1072() As String
            Get
                Return ResourceManager.GetString("T1072", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10720() As String
            Get
                Return ResourceManager.GetString("T10720", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10721() As String
            Get
                Return ResourceManager.GetString("T10721", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10722() As String
            Get
                Return ResourceManager.GetString("T10722", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10723() As String
            Get
                Return ResourceManager.GetString("T10723", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10724() As String
            Get
                Return ResourceManager.GetString("T10724", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10725() As String
            Get
                Return ResourceManager.GetString("T10725", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10726() As String
            Get
                Return ResourceManager.GetString("T10726", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10727() As String
            Get
                Return ResourceManager.GetString("T10727", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10728() As String
            Get
                Return ResourceManager.GetString("T10728", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10729() As String
            Get
                Return ResourceManager.GetString("T10729", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1073() As String
            Get
                Return ResourceManager.GetString("T1073", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10730() As String
            Get
                Return ResourceManager.GetString("T10730", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10731() As String
            Get
                Return ResourceManager.GetString("T10731", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10732() As String
            Get
                Return ResourceManager.GetString("T10732", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10733() As String
            Get
                Return ResourceManager.GetString("T10733", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10734() As String
            Get
                Return ResourceManager.GetString("T10734", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10735() As String
            Get
                Return ResourceManager.GetString("T10735", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10736() As String
            Get
                Return ResourceManager.GetString("T10736", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10737() As String
            Get
                Return ResourceManager.GetString("T10737", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10738() As String
            Get
                Return ResourceManager.GetString("T10738", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10739() As String
            Get
                Return ResourceManager.GetString("T10739", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1074() As String
            Get
                Return ResourceManager.GetString("T1074", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10740() As String
            Get
                Return ResourceManager.GetString("T10740", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10741() As String
            Get
                Return ResourceManager.GetString("T10741", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10742() As String
            Get
                Return ResourceManager.GetString("T10742", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10743() As String
            Get
                Return ResourceManager.GetString("T10743", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10744() As String
            Get
                Return ResourceManager.GetString("T10744", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10745() As String
            Get
                Return ResourceManager.GetString("T10745", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10746() As String
            Get
                Return ResourceManager.GetString("T10746", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10747() As String
            Get
                Return ResourceManager.GetString("T10747", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10748() As String
            Get
                Return ResourceManager.GetString("T10748", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10749() As String
            Get
                Return ResourceManager.GetString("T10749", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1075() As String
            Get
                Return ResourceManager.GetString("T1075", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10750() As String
            Get
                Return ResourceManager.GetString("T10750", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10751() As String
            Get
                Return ResourceManager.GetString("T10751", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10752() As String
            Get
                Return ResourceManager.GetString("T10752", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10753() As String
            Get
                Return ResourceManager.GetString("T10753", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10754() As String
            Get
                Return ResourceManager.GetString("T10754", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10755() As String
            Get
                Return ResourceManager.GetString("T10755", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10756() As String
            Get
                Return ResourceManager.GetString("T10756", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10757() As String
            Get
                Return ResourceManager.GetString("T10757", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10758() As String
            Get
                Return ResourceManager.GetString("T10758", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10759() As String
            Get
                Return ResourceManager.GetString("T10759", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1076() As String
            Get
                Return ResourceManager.GetString("T1076", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10760() As String
            Get
                Return ResourceManager.GetString("T10760", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10761() As String
            Get
                Return ResourceManager.GetString("T10761", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10762() As String
            Get
                Return ResourceManager.GetString("T10762", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10763() As String
            Get
                Return ResourceManager.GetString("T10763", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10764() As String
            Get
                Return ResourceManager.GetString("T10764", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10765() As String
            Get
                Return ResourceManager.GetString("T10765", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10766() As String
            Get
                Return ResourceManager.GetString("T10766", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10767() As String
            Get
                Return ResourceManager.GetString("T10767", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10768() As String
            Get
                Return ResourceManager.GetString("T10768", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T10769() As String
            Get
                Return ResourceManager.GetString("T10769", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1077() As String
            Get
                Return ResourceManager.GetString("T1077", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
