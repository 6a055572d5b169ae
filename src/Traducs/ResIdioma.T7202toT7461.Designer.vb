Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T7202() As String
            Get
                Return ResourceManager.GetString("T7202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7203() As String
            Get
                Return ResourceManager.GetString("T7203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7204() As String
            Get
                Return ResourceManager.GetString("T7204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7205() As String
            Get
                Return ResourceManager.GetString("T7205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7206() As String
            Get
                Return ResourceManager.GetString("T7206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7207() As String
            Get
                Return ResourceManager.GetString("T7207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7208() As String
            Get
                Return ResourceManager.GetString("T7208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7209() As String
            Get
                Return ResourceManager.GetString("T7209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T721() As String
            Get
                Return ResourceManager.GetString("T721", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7210() As String
            Get
                Return ResourceManager.GetString("T7210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7211() As String
            Get
                Return ResourceManager.GetString("T7211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7212() As String
            Get
                Return ResourceManager.GetString("T7212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7213() As String
            Get
                Return ResourceManager.GetString("T7213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7214() As String
            Get
                Return ResourceManager.GetString("T7214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7215() As String
            Get
                Return ResourceManager.GetString("T7215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7216() As String
            Get
                Return ResourceManager.GetString("T7216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7217() As String
            Get
                Return ResourceManager.GetString("T7217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7218() As String
            Get
                Return ResourceManager.GetString("T7218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7219() As String
            Get
                Return ResourceManager.GetString("T7219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T722() As String
            Get
                Return ResourceManager.GetString("T722", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7220() As String
            Get
                Return ResourceManager.GetString("T7220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7221() As String
            Get
                Return ResourceManager.GetString("T7221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7222() As String
            Get
                Return ResourceManager.GetString("T7222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7223() As String
            Get
                Return ResourceManager.GetString("T7223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7224() As String
            Get
                Return ResourceManager.GetString("T7224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7225() As String
            Get
                Return ResourceManager.GetString("T7225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7226() As String
            Get
                Return ResourceManager.GetString("T7226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7227() As String
            Get
                Return ResourceManager.GetString("T7227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7228() As String
            Get
                Return ResourceManager.GetString("T7228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7229() As String
            Get
                Return ResourceManager.GetString("T7229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T723() As String
            Get
                Return ResourceManager.GetString("T723", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7230() As String
            Get
                Return ResourceManager.GetString("T7230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7231() As String
            Get
                Return ResourceManager.GetString("T7231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7232() As String
            Get
                Return ResourceManager.GetString("T7232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7233() As String
            Get
                Return ResourceManager.GetString("T7233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7234() As String
            Get
                Return ResourceManager.GetString("T7234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7235() As String
            Get
                Return ResourceManager.GetString("T7235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7236() As String
            Get
                Return ResourceManager.GetString("T7236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7237() As String
            Get
                Return ResourceManager.GetString("T7237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7238() As String
            Get
                Return ResourceManager.GetString("T7238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7239() As String
            Get
                Return ResourceManager.GetString("T7239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T724() As String
            Get
                Return ResourceManager.GetString("T724", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7240() As String
            Get
                Return ResourceManager.GetString("T7240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7241() As String
            Get
                Return ResourceManager.GetString("T7241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7242() As String
            Get
                Return ResourceManager.GetString("T7242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7243() As String
            Get
                Return ResourceManager.GetString("T7243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7244() As String
            Get
                Return ResourceManager.GetString("T7244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7245() As String
            Get
                Return ResourceManager.GetString("T7245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7246() As String
            Get
                Return ResourceManager.GetString("T7246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7247() As String
            Get
                Return ResourceManager.GetString("T7247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7248() As String
            Get
                Return ResourceManager.GetString("T7248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7249() As String
            Get
                Return ResourceManager.GetString("T7249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T725() As String
            Get
                Return ResourceManager.GetString("T725", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7250() As String
            Get
                Return ResourceManager.GetString("T7250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7251() As String
            Get
                Return ResourceManager.GetString("T7251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7252() As String
            Get
                Return ResourceManager.GetString("T7252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7253() As String
            Get
                Return ResourceManager.GetString("T7253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7254() As String
            Get
                Return ResourceManager.GetString("T7254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7255() As String
            Get
                Return ResourceManager.GetString("T7255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7256() As String
            Get
                Return ResourceManager.GetString("T7256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7257() As String
            Get
                Return ResourceManager.GetString("T7257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7258() As String
            Get
                Return ResourceManager.GetString("T7258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7259() As String
            Get
                Return ResourceManager.GetString("T7259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T726() As String
            Get
                Return ResourceManager.GetString("T726", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7260() As String
            Get
                Return ResourceManager.GetString("T7260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7261() As String
            Get
                Return ResourceManager.GetString("T7261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7262() As String
            Get
                Return ResourceManager.GetString("T7262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7263() As String
            Get
                Return ResourceManager.GetString("T7263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7264() As String
            Get
                Return ResourceManager.GetString("T7264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7265() As String
            Get
                Return ResourceManager.GetString("T7265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7266() As String
            Get
                Return ResourceManager.GetString("T7266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7267() As String
            Get
                Return ResourceManager.GetString("T7267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7268() As String
            Get
                Return ResourceManager.GetString("T7268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7269() As String
            Get
                Return ResourceManager.GetString("T7269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T727() As String
            Get
                Return ResourceManager.GetString("T727", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7270() As String
            Get
                Return ResourceManager.GetString("T7270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7271() As String
            Get
                Return ResourceManager.GetString("T7271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7273() As String
            Get
                Return ResourceManager.GetString("T7273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7274() As String
            Get
                Return ResourceManager.GetString("T7274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7275() As String
            Get
                Return ResourceManager.GetString("T7275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7276() As String
            Get
                Return ResourceManager.GetString("T7276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7277() As String
            Get
                Return ResourceManager.GetString("T7277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7278() As String
            Get
                Return ResourceManager.GetString("T7278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7279() As String
            Get
                Return ResourceManager.GetString("T7279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T728() As String
            Get
                Return ResourceManager.GetString("T728", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7280() As String
            Get
                Return ResourceManager.GetString("T7280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7281() As String
            Get
                Return ResourceManager.GetString("T7281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7282() As String
            Get
                Return ResourceManager.GetString("T7282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7283() As String
            Get
                Return ResourceManager.GetString("T7283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7284() As String
            Get
                Return ResourceManager.GetString("T7284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7285() As String
            Get
                Return ResourceManager.GetString("T7285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7286() As String
            Get
                Return ResourceManager.GetString("T7286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7287() As String
            Get
                Return ResourceManager.GetString("T7287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7288() As String
            Get
                Return ResourceManager.GetString("T7288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7289() As String
            Get
                Return ResourceManager.GetString("T7289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T729() As String
            Get
                Return ResourceManager.GetString("T729", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7290() As String
            Get
                Return ResourceManager.GetString("T7290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7291() As String
            Get
                Return ResourceManager.GetString("T7291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7292() As String
            Get
                Return ResourceManager.GetString("T7292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7293() As String
            Get
                Return ResourceManager.GetString("T7293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7294() As String
            Get
                Return ResourceManager.GetString("T7294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7295() As String
            Get
                Return ResourceManager.GetString("T7295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7296() As String
            Get
                Return ResourceManager.GetString("T7296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7297() As String
            Get
                Return ResourceManager.GetString("T7297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7298() As String
            Get
                Return ResourceManager.GetString("T7298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7299() As String
            Get
                Return ResourceManager.GetString("T7299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T73() As String
            Get
                Return ResourceManager.GetString("T73", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T730() As String
            Get
                Return ResourceManager.GetString("T730", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7300() As String
            Get
                Return ResourceManager.GetString("T7300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7301() As String
            Get
                Return ResourceManager.GetString("T7301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7302() As String
            Get
                Return ResourceManager.GetString("T7302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7303() As String
            Get
                Return ResourceManager.GetString("T7303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7304() As String
            Get
                Return ResourceManager.GetString("T7304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7305() As String
            Get
                Return ResourceManager.GetString("T7305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7306() As String
            Get
                Return ResourceManager.GetString("T7306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7307() As String
            Get
                Return ResourceManager.GetString("T7307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7308() As String
            Get
                Return ResourceManager.GetString("T7308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7309() As String
            Get
                Return ResourceManager.GetString("T7309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T731() As String
            Get
                Return ResourceManager.GetString("T731", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7310() As String
            Get
                Return ResourceManager.GetString("T7310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7311() As String
            Get
                Return ResourceManager.GetString("T7311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7312() As String
            Get
                Return ResourceManager.GetString("T7312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7313() As String
            Get
                Return ResourceManager.GetString("T7313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7314() As String
            Get
                Return ResourceManager.GetString("T7314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7315() As String
            Get
                Return ResourceManager.GetString("T7315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7316() As String
            Get
                Return ResourceManager.GetString("T7316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7317() As String
            Get
                Return ResourceManager.GetString("T7317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7318() As String
            Get
                Return ResourceManager.GetString("T7318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7319() As String
            Get
                Return ResourceManager.GetString("T7319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T732() As String
            Get
                Return ResourceManager.GetString("T732", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7320() As String
            Get
                Return ResourceManager.GetString("T7320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7321() As String
            Get
                Return ResourceManager.GetString("T7321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7322() As String
            Get
                Return ResourceManager.GetString("T7322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7323() As String
            Get
                Return ResourceManager.GetString("T7323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7324() As String
            Get
                Return ResourceManager.GetString("T7324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7325() As String
            Get
                Return ResourceManager.GetString("T7325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7326() As String
            Get
                Return ResourceManager.GetString("T7326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7327() As String
            Get
                Return ResourceManager.GetString("T7327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7328() As String
            Get
                Return ResourceManager.GetString("T7328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7329() As String
            Get
                Return ResourceManager.GetString("T7329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T733() As String
            Get
                Return ResourceManager.GetString("T733", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7330() As String
            Get
                Return ResourceManager.GetString("T7330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7331() As String
            Get
                Return ResourceManager.GetString("T7331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7332() As String
            Get
                Return ResourceManager.GetString("T7332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7333() As String
            Get
                Return ResourceManager.GetString("T7333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7334() As String
            Get
                Return ResourceManager.GetString("T7334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7335() As String
            Get
                Return ResourceManager.GetString("T7335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7336() As String
            Get
                Return ResourceManager.GetString("T7336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7337() As String
            Get
                Return ResourceManager.GetString("T7337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7338() As String
            Get
                Return ResourceManager.GetString("T7338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7339() As String
            Get
                Return ResourceManager.GetString("T7339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T734() As String
            Get
                Return ResourceManager.GetString("T734", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7340() As String
            Get
                Return ResourceManager.GetString("T7340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7341() As String
            Get
                Return ResourceManager.GetString("T7341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7342() As String
            Get
                Return ResourceManager.GetString("T7342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7343() As String
            Get
                Return ResourceManager.GetString("T7343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7344() As String
            Get
                Return ResourceManager.GetString("T7344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7345() As String
            Get
                Return ResourceManager.GetString("T7345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7346() As String
            Get
                Return ResourceManager.GetString("T7346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7347() As String
            Get
                Return ResourceManager.GetString("T7347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7348() As String
            Get
                Return ResourceManager.GetString("T7348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7349() As String
            Get
                Return ResourceManager.GetString("T7349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T735() As String
            Get
                Return ResourceManager.GetString("T735", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7350() As String
            Get
                Return ResourceManager.GetString("T7350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7351() As String
            Get
                Return ResourceManager.GetString("T7351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7352() As String
            Get
                Return ResourceManager.GetString("T7352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7353() As String
            Get
                Return ResourceManager.GetString("T7353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7354() As String
            Get
                Return ResourceManager.GetString("T7354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7355() As String
            Get
                Return ResourceManager.GetString("T7355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7356() As String
            Get
                Return ResourceManager.GetString("T7356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7357() As String
            Get
                Return ResourceManager.GetString("T7357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7358() As String
            Get
                Return ResourceManager.GetString("T7358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7359() As String
            Get
                Return ResourceManager.GetString("T7359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T736() As String
            Get
                Return ResourceManager.GetString("T736", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7360() As String
            Get
                Return ResourceManager.GetString("T7360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7361() As String
            Get
                Return ResourceManager.GetString("T7361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7362() As String
            Get
                Return ResourceManager.GetString("T7362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7363() As String
            Get
                Return ResourceManager.GetString("T7363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7364() As String
            Get
                Return ResourceManager.GetString("T7364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7365() As String
            Get
                Return ResourceManager.GetString("T7365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7366() As String
            Get
                Return ResourceManager.GetString("T7366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7367() As String
            Get
                Return ResourceManager.GetString("T7367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7368() As String
            Get
                Return ResourceManager.GetString("T7368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7369() As String
            Get
                Return ResourceManager.GetString("T7369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T737() As String
            Get
                Return ResourceManager.GetString("T737", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7370() As String
            Get
                Return ResourceManager.GetString("T7370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7371() As String
            Get
                Return ResourceManager.GetString("T7371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7372() As String
            Get
                Return ResourceManager.GetString("T7372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7373() As String
            Get
                Return ResourceManager.GetString("T7373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7374() As String
            Get
                Return ResourceManager.GetString("T7374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7375() As String
            Get
                Return ResourceManager.GetString("T7375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7376() As String
            Get
                Return ResourceManager.GetString("T7376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7377() As String
            Get
                Return ResourceManager.GetString("T7377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7378() As String
            Get
                Return ResourceManager.GetString("T7378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7379() As String
            Get
                Return ResourceManager.GetString("T7379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T738() As String
            Get
                Return ResourceManager.GetString("T738", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7380() As String
            Get
                Return ResourceManager.GetString("T7380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7381() As String
            Get
                Return ResourceManager.GetString("T7381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7382() As String
            Get
                Return ResourceManager.GetString("T7382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7383() As String
            Get
                Return ResourceManager.GetString("T7383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7384() As String
            Get
                Return ResourceManager.GetString("T7384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7385() As String
            Get
                Return ResourceManager.GetString("T7385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7386() As String
            Get
                Return ResourceManager.GetString("T7386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7387() As String
            Get
                Return ResourceManager.GetString("T7387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7388() As String
            Get
                Return ResourceManager.GetString("T7388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7389() As String
            Get
                Return ResourceManager.GetString("T7389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T739() As String
            Get
                Return ResourceManager.GetString("T739", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7390() As String
            Get
                Return ResourceManager.GetString("T7390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7391() As String
            Get
                Return ResourceManager.GetString("T7391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7392() As String
            Get
                Return ResourceManager.GetString("T7392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7393() As String
            Get
                Return ResourceManager.GetString("T7393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7394() As String
            Get
                Return ResourceManager.GetString("T7394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7395() As String
            Get
                Return ResourceManager.GetString("T7395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7396() As String
            Get
                Return ResourceManager.GetString("T7396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7397() As String
            Get
                Return ResourceManager.GetString("T7397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7398() As String
            Get
                Return ResourceManager.GetString("T7398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7399() As String
            Get
                Return ResourceManager.GetString("T7399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T74() As String
            Get
                Return ResourceManager.GetString("T74", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T740() As String
            Get
                Return ResourceManager.GetString("T740", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7400() As String
            Get
                Return ResourceManager.GetString("T7400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7401() As String
            Get
                Return ResourceManager.GetString("T7401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7402() As String
            Get
                Return ResourceManager.GetString("T7402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7403() As String
            Get
                Return ResourceManager.GetString("T7403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7404() As String
            Get
                Return ResourceManager.GetString("T7404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7405() As String
            Get
                Return ResourceManager.GetString("T7405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7406() As String
            Get
                Return ResourceManager.GetString("T7406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7407() As String
            Get
                Return ResourceManager.GetString("T7407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7408() As String
            Get
                Return ResourceManager.GetString("T7408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7409() As String
            Get
                Return ResourceManager.GetString("T7409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T741() As String
            Get
                Return ResourceManager.GetString("T741", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7410() As String
            Get
                Return ResourceManager.GetString("T7410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7411() As String
            Get
                Return ResourceManager.GetString("T7411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7412() As String
            Get
                Return ResourceManager.GetString("T7412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7413() As String
            Get
                Return ResourceManager.GetString("T7413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7414() As String
            Get
                Return ResourceManager.GetString("T7414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7415() As String
            Get
                Return ResourceManager.GetString("T7415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7416() As String
            Get
                Return ResourceManager.GetString("T7416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7417() As String
            Get
                Return ResourceManager.GetString("T7417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7418() As String
            Get
                Return ResourceManager.GetString("T7418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7419() As String
            Get
                Return ResourceManager.GetString("T7419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T742() As String
            Get
                Return ResourceManager.GetString("T742", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7420() As String
            Get
                Return ResourceManager.GetString("T7420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7421() As String
            Get
                Return ResourceManager.GetString("T7421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7422() As String
            Get
                Return ResourceManager.GetString("T7422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7423() As String
            Get
                Return ResourceManager.GetString("T7423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7424() As String
            Get
                Return ResourceManager.GetString("T7424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7425() As String
            Get
                Return ResourceManager.GetString("T7425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7426() As String
            Get
                Return ResourceManager.GetString("T7426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7427() As String
            Get
                Return ResourceManager.GetString("T7427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7428() As String
            Get
                Return ResourceManager.GetString("T7428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7429() As String
            Get
                Return ResourceManager.GetString("T7429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T743() As String
            Get
                Return ResourceManager.GetString("T743", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7430() As String
            Get
                Return ResourceManager.GetString("T7430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7431() As String
            Get
                Return ResourceManager.GetString("T7431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7432() As String
            Get
                Return ResourceManager.GetString("T7432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7433() As String
            Get
                Return ResourceManager.GetString("T7433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7434() As String
            Get
                Return ResourceManager.GetString("T7434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7435() As String
            Get
                Return ResourceManager.GetString("T7435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7436() As String
            Get
                Return ResourceManager.GetString("T7436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7437() As String
            Get
                Return ResourceManager.GetString("T7437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7438() As String
            Get
                Return ResourceManager.GetString("T7438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7439() As String
            Get
                Return ResourceManager.GetString("T7439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T744() As String
            Get
                Return ResourceManager.GetString("T744", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7440() As String
            Get
                Return ResourceManager.GetString("T7440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7441() As String
            Get
                Return ResourceManager.GetString("T7441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7442() As String
            Get
                Return ResourceManager.GetString("T7442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7443() As String
            Get
                Return ResourceManager.GetString("T7443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7444() As String
            Get
                Return ResourceManager.GetString("T7444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7445() As String
            Get
                Return ResourceManager.GetString("T7445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7446() As String
            Get
                Return ResourceManager.GetString("T7446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7447() As String
            Get
                Return ResourceManager.GetString("T7447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7448() As String
            Get
                Return ResourceManager.GetString("T7448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7449() As String
            Get
                Return ResourceManager.GetString("T7449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T745() As String
            Get
                Return ResourceManager.GetString("T745", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7450() As String
            Get
                Return ResourceManager.GetString("T7450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7451() As String
            Get
                Return ResourceManager.GetString("T7451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7452() As String
            Get
                Return ResourceManager.GetString("T7452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7453() As String
            Get
                Return ResourceManager.GetString("T7453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7454() As String
            Get
                Return ResourceManager.GetString("T7454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7455() As String
            Get
                Return ResourceManager.GetString("T7455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7456() As String
            Get
                Return ResourceManager.GetString("T7456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7457() As String
            Get
                Return ResourceManager.GetString("T7457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7458() As String
            Get
                Return ResourceManager.GetString("T7458", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7459() As String
            Get
                Return ResourceManager.GetString("T7459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T746() As String
            Get
                Return ResourceManager.GetString("T746", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7460() As String
            Get
                Return ResourceManager.GetString("T7460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T7461() As String
            Get
                Return ResourceManager.GetString("T7461", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
