Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T7462() As String
            Get
                Return ResourceManager.GetString("T7462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7463() As String
            Get
                Return ResourceManager.GetString("T7463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7464() As String
            Get
                Return ResourceManager.GetString("T7464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7465() As String
            Get
                Return ResourceManager.GetString("T7465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7466() As String
            Get
                Return ResourceManager.GetString("T7466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7467() As String
            Get
                Return ResourceManager.GetString("T7467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7468() As String
            Get
                Return ResourceManager.GetString("T7468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7469() As String
            Get
                Return ResourceManager.GetString("T7469", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T747() As String
            Get
                Return ResourceManager.GetString("T747", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7470() As String
            Get
                Return ResourceManager.GetString("T7470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7471() As String
            Get
                Return ResourceManager.GetString("T7471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7472() As String
            Get
                Return ResourceManager.GetString("T7472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7473() As String
            Get
                Return ResourceManager.GetString("T7473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7474() As String
            Get
                Return ResourceManager.GetString("T7474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7475() As String
            Get
                Return ResourceManager.GetString("T7475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7476() As String
            Get
                Return ResourceManager.GetString("T7476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7477() As String
            Get
                Return ResourceManager.GetString("T7477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7478() As String
            Get
                Return ResourceManager.GetString("T7478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7479() As String
            Get
                Return ResourceManager.GetString("T7479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T748() As String
            Get
                Return ResourceManager.GetString("T748", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7480() As String
            Get
                Return ResourceManager.GetString("T7480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7481() As String
            Get
                Return ResourceManager.GetString("T7481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7482() As String
            Get
                Return ResourceManager.GetString("T7482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7483() As String
            Get
                Return ResourceManager.GetString("T7483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7484() As String
            Get
                Return ResourceManager.GetString("T7484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7485() As String
            Get
                Return ResourceManager.GetString("T7485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7486() As String
            Get
                Return ResourceManager.GetString("T7486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7487() As String
            Get
                Return ResourceManager.GetString("T7487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7488() As String
            Get
                Return ResourceManager.GetString("T7488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7489() As String
            Get
                Return ResourceManager.GetString("T7489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T749() As String
            Get
                Return ResourceManager.GetString("T749", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7490() As String
            Get
                Return ResourceManager.GetString("T7490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7491() As String
            Get
                Return ResourceManager.GetString("T7491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7492() As String
            Get
                Return ResourceManager.GetString("T7492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7493() As String
            Get
                Return ResourceManager.GetString("T7493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7494() As String
            Get
                Return ResourceManager.GetString("T7494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7495() As String
            Get
                Return ResourceManager.GetString("T7495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7496() As String
            Get
                Return ResourceManager.GetString("T7496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7497() As String
            Get
                Return ResourceManager.GetString("T7497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7498() As String
            Get
                Return ResourceManager.GetString("T7498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7499() As String
            Get
                Return ResourceManager.GetString("T7499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T75() As String
            Get
                Return ResourceManager.GetString("T75", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T750() As String
            Get
                Return ResourceManager.GetString("T750", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7500() As String
            Get
                Return ResourceManager.GetString("T7500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7501() As String
            Get
                Return ResourceManager.GetString("T7501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7502() As String
            Get
                Return ResourceManager.GetString("T7502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7503() As String
            Get
                Return ResourceManager.GetString("T7503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7504() As String
            Get
                Return ResourceManager.GetString("T7504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7505() As String
            Get
                Return ResourceManager.GetString("T7505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7506() As String
            Get
                Return ResourceManager.GetString("T7506", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7507() As String
            Get
                Return ResourceManager.GetString("T7507", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7508() As String
            Get
                Return ResourceManager.GetString("T7508", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7509() As String
            Get
                Return ResourceManager.GetString("T7509", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T751() As String
            Get
                Return ResourceManager.GetString("T751", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7510() As String
            Get
                Return ResourceManager.GetString("T7510", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7511() As String
            Get
                Return ResourceManager.GetString("T7511", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7512() As String
            Get
                Return ResourceManager.GetString("T7512", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7513() As String
            Get
                Return ResourceManager.GetString("T7513", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7514() As String
            Get
                Return ResourceManager.GetString("T7514", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7515() As String
            Get
                Return ResourceManager.GetString("T7515", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7516() As String
            Get
                Return ResourceManager.GetString("T7516", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7517() As String
            Get
                Return ResourceManager.GetString("T7517", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7518() As String
            Get
                Return ResourceManager.GetString("T7518", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7519() As String
            Get
                Return ResourceManager.GetString("T7519", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T752() As String
            Get
                Return ResourceManager.GetString("T752", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7520() As String
            Get
                Return ResourceManager.GetString("T7520", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7521() As String
            Get
                Return ResourceManager.GetString("T7521", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7522() As String
            Get
                Return ResourceManager.GetString("T7522", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7523() As String
            Get
                Return ResourceManager.GetString("T7523", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7524() As String
            Get
                Return ResourceManager.GetString("T7524", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7525() As String
            Get
                Return ResourceManager.GetString("T7525", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7526() As String
            Get
                Return ResourceManager.GetString("T7526", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7527() As String
            Get
                Return ResourceManager.GetString("T7527", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7528() As String
            Get
                Return ResourceManager.GetString("T7528", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7529() As String
            Get
                Return ResourceManager.GetString("T7529", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T753() As String
            Get
                Return ResourceManager.GetString("T753", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7530() As String
            Get
                Return ResourceManager.GetString("T7530", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7531() As String
            Get
                Return ResourceManager.GetString("T7531", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7532() As String
            Get
                Return ResourceManager.GetString("T7532", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7533() As String
            Get
                Return ResourceManager.GetString("T7533", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7534() As String
            Get
                Return ResourceManager.GetString("T7534", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7535() As String
            Get
                Return ResourceManager.GetString("T7535", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7536() As String
            Get
                Return ResourceManager.GetString("T7536", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7537() As String
            Get
                Return ResourceManager.GetString("T7537", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7538() As String
            Get
                Return ResourceManager.GetString("T7538", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7539() As String
            Get
                Return ResourceManager.GetString("T7539", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T754() As String
            Get
                Return ResourceManager.GetString("T754", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7540() As String
            Get
                Return ResourceManager.GetString("T7540", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7541() As String
            Get
                Return ResourceManager.GetString("T7541", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7542() As String
            Get
                Return ResourceManager.GetString("T7542", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7543() As String
            Get
                Return ResourceManager.GetString("T7543", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7544() As String
            Get
                Return ResourceManager.GetString("T7544", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7545() As String
            Get
                Return ResourceManager.GetString("T7545", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7546() As String
            Get
                Return ResourceManager.GetString("T7546", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7547() As String
            Get
                Return ResourceManager.GetString("T7547", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7548() As String
            Get
                Return ResourceManager.GetString("T7548", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7549() As String
            Get
                Return ResourceManager.GetString("T7549", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T755() As String
            Get
                Return ResourceManager.GetString("T755", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7550() As String
            Get
                Return ResourceManager.GetString("T7550", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7551() As String
            Get
                Return ResourceManager.GetString("T7551", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7552() As String
            Get
                Return ResourceManager.GetString("T7552", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7553() As String
            Get
                Return ResourceManager.GetString("T7553", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7554() As String
            Get
                Return ResourceManager.GetString("T7554", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7555() As String
            Get
                Return ResourceManager.GetString("T7555", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7556() As String
            Get
                Return ResourceManager.GetString("T7556", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7557() As String
            Get
                Return ResourceManager.GetString("T7557", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7558() As String
            Get
                Return ResourceManager.GetString("T7558", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7559() As String
            Get
                Return ResourceManager.GetString("T7559", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T756() As String
            Get
                Return ResourceManager.GetString("T756", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7560() As String
            Get
                Return ResourceManager.GetString("T7560", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7561() As String
            Get
                Return ResourceManager.GetString("T7561", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7562() As String
            Get
                Return ResourceManager.GetString("T7562", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7563() As String
            Get
                Return ResourceManager.GetString("T7563", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7564() As String
            Get
                Return ResourceManager.GetString("T7564", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7565() As String
            Get
                Return ResourceManager.GetString("T7565", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7566() As String
            Get
                Return ResourceManager.GetString("T7566", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7567() As String
            Get
                Return ResourceManager.GetString("T7567", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7568() As String
            Get
                Return ResourceManager.GetString("T7568", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7569() As String
            Get
                Return ResourceManager.GetString("T7569", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7570() As String
            Get
                Return ResourceManager.GetString("T7570", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7571() As String
            Get
                Return ResourceManager.GetString("T7571", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7572() As String
            Get
                Return ResourceManager.GetString("T7572", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7573() As String
            Get
                Return ResourceManager.GetString("T7573", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7574() As String
            Get
                Return ResourceManager.GetString("T7574", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7575() As String
            Get
                Return ResourceManager.GetString("T7575", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7576() As String
            Get
                Return ResourceManager.GetString("T7576", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7577() As String
            Get
                Return ResourceManager.GetString("T7577", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7578() As String
            Get
                Return ResourceManager.GetString("T7578", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7579() As String
            Get
                Return ResourceManager.GetString("T7579", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T758() As String
            Get
                Return ResourceManager.GetString("T758", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7580() As String
            Get
                Return ResourceManager.GetString("T7580", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7581() As String
            Get
                Return ResourceManager.GetString("T7581", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7582() As String
            Get
                Return ResourceManager.GetString("T7582", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7583() As String
            Get
                Return ResourceManager.GetString("T7583", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7584() As String
            Get
                Return ResourceManager.GetString("T7584", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7585() As String
            Get
                Return ResourceManager.GetString("T7585", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7586() As String
            Get
                Return ResourceManager.GetString("T7586", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7587() As String
            Get
                Return ResourceManager.GetString("T7587", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7588() As String
            Get
                Return ResourceManager.GetString("T7588", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7589() As String
            Get
                Return ResourceManager.GetString("T7589", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T759() As String
            Get
                Return ResourceManager.GetString("T759", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7590() As String
            Get
                Return ResourceManager.GetString("T7590", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7591() As String
            Get
                Return ResourceManager.GetString("T7591", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7592() As String
            Get
                Return ResourceManager.GetString("T7592", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7593() As String
            Get
                Return ResourceManager.GetString("T7593", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7594() As String
            Get
                Return ResourceManager.GetString("T7594", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7595() As String
            Get
                Return ResourceManager.GetString("T7595", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7596() As String
            Get
                Return ResourceManager.GetString("T7596", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7597() As String
            Get
                Return ResourceManager.GetString("T7597", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7598() As String
            Get
                Return ResourceManager.GetString("T7598", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7599() As String
            Get
                Return ResourceManager.GetString("T7599", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T76() As String
            Get
                Return ResourceManager.GetString("T76", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T760() As String
            Get
                Return ResourceManager.GetString("T760", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7600() As String
            Get
                Return ResourceManager.GetString("T7600", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7601() As String
            Get
                Return ResourceManager.GetString("T7601", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7602() As String
            Get
                Return ResourceManager.GetString("T7602", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7603() As String
            Get
                Return ResourceManager.GetString("T7603", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7604() As String
            Get
                Return ResourceManager.GetString("T7604", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7605() As String
            Get
                Return ResourceManager.GetString("T7605", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7606() As String
            Get
                Return ResourceManager.GetString("T7606", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7607() As String
            Get
                Return ResourceManager.GetString("T7607", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7608() As String
            Get
                Return ResourceManager.GetString("T7608", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7609() As String
            Get
                Return ResourceManager.GetString("T7609", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T761() As String
            Get
                Return ResourceManager.GetString("T761", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7610() As String
            Get
                Return ResourceManager.GetString("T7610", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7611() As String
            Get
                Return ResourceManager.GetString("T7611", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7612() As String
            Get
                Return ResourceManager.GetString("T7612", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7613() As String
            Get
                Return ResourceManager.GetString("T7613", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7614() As String
            Get
                Return ResourceManager.GetString("T7614", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7615() As String
            Get
                Return ResourceManager.GetString("T7615", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7616() As String
            Get
                Return ResourceManager.GetString("T7616", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7617() As String
            Get
                Return ResourceManager.GetString("T7617", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7618() As String
            Get
                Return ResourceManager.GetString("T7618", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7619() As String
            Get
                Return ResourceManager.GetString("T7619", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T762() As String
            Get
                Return ResourceManager.GetString("T762", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7620() As String
            Get
                Return ResourceManager.GetString("T7620", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7621() As String
            Get
                Return ResourceManager.GetString("T7621", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7622() As String
            Get
                Return ResourceManager.GetString("T7622", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7623() As String
            Get
                Return ResourceManager.GetString("T7623", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7624() As String
            Get
                Return ResourceManager.GetString("T7624", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7625() As String
            Get
                Return ResourceManager.GetString("T7625", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7626() As String
            Get
                Return ResourceManager.GetString("T7626", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7627() As String
            Get
                Return ResourceManager.GetString("T7627", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7628() As String
            Get
                Return ResourceManager.GetString("T7628", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7629() As String
            Get
                Return ResourceManager.GetString("T7629", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T763() As String
            Get
                Return ResourceManager.GetString("T763", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7630() As String
            Get
                Return ResourceManager.GetString("T7630", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7631() As String
            Get
                Return ResourceManager.GetString("T7631", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7632() As String
            Get
                Return ResourceManager.GetString("T7632", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7633() As String
            Get
                Return ResourceManager.GetString("T7633", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7634() As String
            Get
                Return ResourceManager.GetString("T7634", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7635() As String
            Get
                Return ResourceManager.GetString("T7635", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7636() As String
            Get
                Return ResourceManager.GetString("T7636", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7637() As String
            Get
                Return ResourceManager.GetString("T7637", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7638() As String
            Get
                Return ResourceManager.GetString("T7638", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7639() As String
            Get
                Return ResourceManager.GetString("T7639", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T764() As String
            Get
                Return ResourceManager.GetString("T764", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7640() As String
            Get
                Return ResourceManager.GetString("T7640", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7641() As String
            Get
                Return ResourceManager.GetString("T7641", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7642() As String
            Get
                Return ResourceManager.GetString("T7642", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7643() As String
            Get
                Return ResourceManager.GetString("T7643", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7644() As String
            Get
                Return ResourceManager.GetString("T7644", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7645() As String
            Get
                Return ResourceManager.GetString("T7645", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7646() As String
            Get
                Return ResourceManager.GetString("T7646", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7647() As String
            Get
                Return ResourceManager.GetString("T7647", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7648() As String
            Get
                Return ResourceManager.GetString("T7648", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7649() As String
            Get
                Return ResourceManager.GetString("T7649", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T765() As String
            Get
                Return ResourceManager.GetString("T765", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7650() As String
            Get
                Return ResourceManager.GetString("T7650", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7651() As String
            Get
                Return ResourceManager.GetString("T7651", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7652() As String
            Get
                Return ResourceManager.GetString("T7652", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7653() As String
            Get
                Return ResourceManager.GetString("T7653", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7654() As String
            Get
                Return ResourceManager.GetString("T7654", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7655() As String
            Get
                Return ResourceManager.GetString("T7655", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7656() As String
            Get
                Return ResourceManager.GetString("T7656", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7657() As String
            Get
                Return ResourceManager.GetString("T7657", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7658() As String
            Get
                Return ResourceManager.GetString("T7658", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7659() As String
            Get
                Return ResourceManager.GetString("T7659", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T766() As String
            Get
                Return ResourceManager.GetString("T766", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7660() As String
            Get
                Return ResourceManager.GetString("T7660", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7661() As String
            Get
                Return ResourceManager.GetString("T7661", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7662() As String
            Get
                Return ResourceManager.GetString("T7662", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7663() As String
            Get
                Return ResourceManager.GetString("T7663", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7664() As String
            Get
                Return ResourceManager.GetString("T7664", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7665() As String
            Get
                Return ResourceManager.GetString("T7665", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7666() As String
            Get
                Return ResourceManager.GetString("T7666", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7667() As String
            Get
                Return ResourceManager.GetString("T7667", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7668() As String
            Get
                Return ResourceManager.GetString("T7668", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7669() As String
            Get
                Return ResourceManager.GetString("T7669", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T767() As String
            Get
                Return ResourceManager.GetString("T767", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7670() As String
            Get
                Return ResourceManager.GetString("T7670", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7671() As String
            Get
                Return ResourceManager.GetString("T7671", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7672() As String
            Get
                Return ResourceManager.GetString("T7672", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7673() As String
            Get
                Return ResourceManager.GetString("T7673", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7674() As String
            Get
                Return ResourceManager.GetString("T7674", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7675() As String
            Get
                Return ResourceManager.GetString("T7675", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7676() As String
            Get
                Return ResourceManager.GetString("T7676", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7677() As String
            Get
                Return ResourceManager.GetString("T7677", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7678() As String
            Get
                Return ResourceManager.GetString("T7678", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7679() As String
            Get
                Return ResourceManager.GetString("T7679", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T768() As String
            Get
                Return ResourceManager.GetString("T768", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7680() As String
            Get
                Return ResourceManager.GetString("T7680", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7681() As String
            Get
                Return ResourceManager.GetString("T7681", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7682() As String
            Get
                Return ResourceManager.GetString("T7682", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7683() As String
            Get
                Return ResourceManager.GetString("T7683", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7684() As String
            Get
                Return ResourceManager.GetString("T7684", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7685() As String
            Get
                Return ResourceManager.GetString("T7685", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7686() As String
            Get
                Return ResourceManager.GetString("T7686", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7687() As String
            Get
                Return ResourceManager.GetString("T7687", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7688() As String
            Get
                Return ResourceManager.GetString("T7688", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7689() As String
            Get
                Return ResourceManager.GetString("T7689", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T769() As String
            Get
                Return ResourceManager.GetString("T769", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7690() As String
            Get
                Return ResourceManager.GetString("T7690", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7691() As String
            Get
                Return ResourceManager.GetString("T7691", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7692() As String
            Get
                Return ResourceManager.GetString("T7692", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7693() As String
            Get
                Return ResourceManager.GetString("T7693", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7694() As String
            Get
                Return ResourceManager.GetString("T7694", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7695() As String
            Get
                Return ResourceManager.GetString("T7695", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7696() As String
            Get
                Return ResourceManager.GetString("T7696", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7697() As String
            Get
                Return ResourceManager.GetString("T7697", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7698() As String
            Get
                Return ResourceManager.GetString("T7698", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7699() As String
            Get
                Return ResourceManager.GetString("T7699", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T77() As String
            Get
                Return ResourceManager.GetString("T77", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T770() As String
            Get
                Return ResourceManager.GetString("T770", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7700() As String
            Get
                Return ResourceManager.GetString("T7700", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7701() As String
            Get
                Return ResourceManager.GetString("T7701", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7702() As String
            Get
                Return ResourceManager.GetString("T7702", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7703() As String
            Get
                Return ResourceManager.GetString("T7703", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7704() As String
            Get
                Return ResourceManager.GetString("T7704", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7705() As String
            Get
                Return ResourceManager.GetString("T7705", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7706() As String
            Get
                Return ResourceManager.GetString("T7706", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7707() As String
            Get
                Return ResourceManager.GetString("T7707", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7708() As String
            Get
                Return ResourceManager.GetString("T7708", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7709() As String
            Get
                Return ResourceManager.GetString("T7709", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T771() As String
            Get
                Return ResourceManager.GetString("T771", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7710() As String
            Get
                Return ResourceManager.GetString("T7710", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7711() As String
            Get
                Return ResourceManager.GetString("T7711", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7712() As String
            Get
                Return ResourceManager.GetString("T7712", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7713() As String
            Get
                Return ResourceManager.GetString("T7713", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7714() As String
            Get
                Return ResourceManager.GetString("T7714", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7715() As String
            Get
                Return ResourceManager.GetString("T7715", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7716() As String
            Get
                Return ResourceManager.GetString("T7716", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7717() As String
            Get
                Return ResourceManager.GetString("T7717", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7718() As String
            Get
                Return ResourceManager.GetString("T7718", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7719() As String
            Get
                Return ResourceManager.GetString("T7719", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T772() As String
            Get
                Return ResourceManager.GetString("T772", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7720() As String
            Get
                Return ResourceManager.GetString("T7720", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
