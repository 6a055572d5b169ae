Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  Una classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T6161() As String
            Get
                Return ResourceManager.GetString("T6161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6162() As String
            Get
                Return ResourceManager.GetString("T6162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6163() As String
            Get
                Return ResourceManager.GetString("T6163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6164() As String
            Get
                Return ResourceManager.GetString("T6164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6165() As String
            Get
                Return ResourceManager.GetString("T6165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6166() As String
            Get
                Return ResourceManager.GetString("T6166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6167() As String
            Get
                Return ResourceManager.GetString("T6167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6168() As String
            Get
                Return ResourceManager.GetString("T6168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6169() As String
            Get
                Return ResourceManager.GetString("T6169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T617() As String
            Get
                Return ResourceManager.GetString("T617", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6170() As String
            Get
                Return ResourceManager.GetString("T6170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6171() As String
            Get
                Return ResourceManager.GetString("T6171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6172() As String
            Get
                Return ResourceManager.GetString("T6172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6173() As String
            Get
                Return ResourceManager.GetString("T6173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6174() As String
            Get
                Return ResourceManager.GetString("T6174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6175() As String
            Get
                Return ResourceManager.GetString("T6175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6176() As String
            Get
                Return ResourceManager.GetString("T6176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6177() As String
            Get
                Return ResourceManager.GetString("T6177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6178() As String
            Get
                Return ResourceManager.GetString("T6178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6179() As String
            Get
                Return ResourceManager.GetString("T6179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T618() As String
            Get
                Return ResourceManager.GetString("T618", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6180() As String
            Get
                Return ResourceManager.GetString("T6180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6181() As String
            Get
                Return ResourceManager.GetString("T6181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6182() As String
            Get
                Return ResourceManager.GetString("T6182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6183() As String
            Get
                Return ResourceManager.GetString("T6183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6184() As String
            Get
                Return ResourceManager.GetString("T6184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6185() As String
            Get
                Return ResourceManager.GetString("T6185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6186() As String
            Get
                Return ResourceManager.GetString("T6186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6187() As String
            Get
                Return ResourceManager.GetString("T6187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6188() As String
            Get
                Return ResourceManager.GetString("T6188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6189() As String
            Get
                Return ResourceManager.GetString("T6189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T619() As String
            Get
                Return ResourceManager.GetString("T619", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6190() As String
            Get
                Return ResourceManager.GetString("T6190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6191() As String
            Get
                Return ResourceManager.GetString("T6191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6192() As String
            Get
                Return ResourceManager.GetString("T6192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6193() As String
            Get
                Return ResourceManager.GetString("T6193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6194() As String
            Get
                Return ResourceManager.GetString("T6194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6195() As String
            Get
                Return ResourceManager.GetString("T6195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6196() As String
            Get
                Return ResourceManager.GetString("T6196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6197() As String
            Get
                Return ResourceManager.GetString("T6197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6198() As String
            Get
                Return ResourceManager.GetString("T6198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6199() As String
            Get
                Return ResourceManager.GetString("T6199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T62() As String
            Get
                Return ResourceManager.GetString("T62", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T620() As String
            Get
                Return ResourceManager.GetString("T620", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6200() As String
            Get
                Return ResourceManager.GetString("T6200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6201() As String
            Get
                Return ResourceManager.GetString("T6201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6202() As String
            Get
                Return ResourceManager.GetString("T6202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6203() As String
            Get
                Return ResourceManager.GetString("T6203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6204() As String
            Get
                Return ResourceManager.GetString("T6204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6205() As String
            Get
                Return ResourceManager.GetString("T6205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6206() As String
            Get
                Return ResourceManager.GetString("T6206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6207() As String
            Get
                Return ResourceManager.GetString("T6207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6208() As String
            Get
                Return ResourceManager.GetString("T6208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6209() As String
            Get
                Return ResourceManager.GetString("T6209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T621() As String
            Get
                Return ResourceManager.GetString("T621", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6210() As String
            Get
                Return ResourceManager.GetString("T6210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6211() As String
            Get
                Return ResourceManager.GetString("T6211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6212() As String
            Get
                Return ResourceManager.GetString("T6212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6213() As String
            Get
                Return ResourceManager.GetString("T6213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6214() As String
            Get
                Return ResourceManager.GetString("T6214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6215() As String
            Get
                Return ResourceManager.GetString("T6215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6216() As String
            Get
                Return ResourceManager.GetString("T6216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6217() As String
            Get
                Return ResourceManager.GetString("T6217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6218() As String
            Get
                Return ResourceManager.GetString("T6218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6219() As String
            Get
                Return ResourceManager.GetString("T6219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T622() As String
            Get
                Return ResourceManager.GetString("T622", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6220() As String
            Get
                Return ResourceManager.GetString("T6220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6221() As String
            Get
                Return ResourceManager.GetString("T6221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6222() As String
            Get
                Return ResourceManager.GetString("T6222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6223() As String
            Get
                Return ResourceManager.GetString("T6223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6224() As String
            Get
                Return ResourceManager.GetString("T6224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6225() As String
            Get
                Return ResourceManager.GetString("T6225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6226() As String
            Get
                Return ResourceManager.GetString("T6226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6227() As String
            Get
                Return ResourceManager.GetString("T6227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6228() As String
            Get
                Return ResourceManager.GetString("T6228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6229() As String
            Get
                Return ResourceManager.GetString("T6229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T623() As String
            Get
                Return ResourceManager.GetString("T623", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6230() As String
            Get
                Return ResourceManager.GetString("T6230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6231() As String
            Get
                Return ResourceManager.GetString("T6231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6232() As String
            Get
                Return ResourceManager.GetString("T6232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6233() As String
            Get
                Return ResourceManager.GetString("T6233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6234() As String
            Get
                Return ResourceManager.GetString("T6234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6235() As String
            Get
                Return ResourceManager.GetString("T6235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6236() As String
            Get
                Return ResourceManager.GetString("T6236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6237() As String
            Get
                Return ResourceManager.GetString("T6237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6238() As String
            Get
                Return ResourceManager.GetString("T6238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6239() As String
            Get
                Return ResourceManager.GetString("T6239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T624() As String
            Get
                Return ResourceManager.GetString("T624", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6240() As String
            Get
                Return ResourceManager.GetString("T6240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6241() As String
            Get
                Return ResourceManager.GetString("T6241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6242() As String
            Get
                Return ResourceManager.GetString("T6242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6243() As String
            Get
                Return ResourceManager.GetString("T6243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6244() As String
            Get
                Return ResourceManager.GetString("T6244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6245() As String
            Get
                Return ResourceManager.GetString("T6245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6246() As String
            Get
                Return ResourceManager.GetString("T6246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6247() As String
            Get
                Return ResourceManager.GetString("T6247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6248() As String
            Get
                Return ResourceManager.GetString("T6248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6249() As String
            Get
                Return ResourceManager.GetString("T6249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T625() As String
            Get
                Return ResourceManager.GetString("T625", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6250() As String
            Get
                Return ResourceManager.GetString("T6250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6251() As String
            Get
                Return ResourceManager.GetString("T6251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6252() As String
            Get
                Return ResourceManager.GetString("T6252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6253() As String
            Get
                Return ResourceManager.GetString("T6253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6254() As String
            Get
                Return ResourceManager.GetString("T6254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6255() As String
            Get
                Return ResourceManager.GetString("T6255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6256() As String
            Get
                Return ResourceManager.GetString("T6256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6257() As String
            Get
                Return ResourceManager.GetString("T6257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6258() As String
            Get
                Return ResourceManager.GetString("T6258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6259() As String
            Get
                Return ResourceManager.GetString("T6259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T626() As String
            Get
                Return ResourceManager.GetString("T626", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6260() As String
            Get
                Return ResourceManager.GetString("T6260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6261() As String
            Get
                Return ResourceManager.GetString("T6261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6262() As String
            Get
                Return ResourceManager.GetString("T6262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6263() As String
            Get
                Return ResourceManager.GetString("T6263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6264() As String
            Get
                Return ResourceManager.GetString("T6264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6265() As String
            Get
                Return ResourceManager.GetString("T6265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6266() As String
            Get
                Return ResourceManager.GetString("T6266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6267() As String
            Get
                Return ResourceManager.GetString("T6267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6268() As String
            Get
                Return ResourceManager.GetString("T6268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6269() As String
            Get
                Return ResourceManager.GetString("T6269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T627() As String
            Get
                Return ResourceManager.GetString("T627", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6270() As String
            Get
                Return ResourceManager.GetString("T6270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6271() As String
            Get
                Return ResourceManager.GetString("T6271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6272() As String
            Get
                Return ResourceManager.GetString("T6272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6273() As String
            Get
                Return ResourceManager.GetString("T6273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6274() As String
            Get
                Return ResourceManager.GetString("T6274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6275() As String
            Get
                Return ResourceManager.GetString("T6275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6276() As String
            Get
                Return ResourceManager.GetString("T6276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6277() As String
            Get
                Return ResourceManager.GetString("T6277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6278() As String
            Get
                Return ResourceManager.GetString("T6278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6279() As String
            Get
                Return ResourceManager.GetString("T6279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T628() As String
            Get
                Return ResourceManager.GetString("T628", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6280() As String
            Get
                Return ResourceManager.GetString("T6280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6281() As String
            Get
                Return ResourceManager.GetString("T6281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6282() As String
            Get
                Return ResourceManager.GetString("T6282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6283() As String
            Get
                Return ResourceManager.GetString("T6283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6284() As String
            Get
                Return ResourceManager.GetString("T6284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6285() As String
            Get
                Return ResourceManager.GetString("T6285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6286() As String
            Get
                Return ResourceManager.GetString("T6286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6287() As String
            Get
                Return ResourceManager.GetString("T6287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6288() As String
            Get
                Return ResourceManager.GetString("T6288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6289() As String
            Get
                Return ResourceManager.GetString("T6289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T629() As String
            Get
                Return ResourceManager.GetString("T629", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6290() As String
            Get
                Return ResourceManager.GetString("T6290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6291() As String
            Get
                Return ResourceManager.GetString("T6291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6292() As String
            Get
                Return ResourceManager.GetString("T6292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6293() As String
            Get
                Return ResourceManager.GetString("T6293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6294() As String
            Get
                Return ResourceManager.GetString("T6294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6295() As String
            Get
                Return ResourceManager.GetString("T6295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6296() As String
            Get
                Return ResourceManager.GetString("T6296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6297() As String
            Get
                Return ResourceManager.GetString("T6297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6298() As String
            Get
                Return ResourceManager.GetString("T6298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6299() As String
            Get
                Return ResourceManager.GetString("T6299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T63() As String
            Get
                Return ResourceManager.GetString("T63", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6300() As String
            Get
                Return ResourceManager.GetString("T6300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6301() As String
            Get
                Return ResourceManager.GetString("T6301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6302() As String
            Get
                Return ResourceManager.GetString("T6302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6303() As String
            Get
                Return ResourceManager.GetString("T6303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6304() As String
            Get
                Return ResourceManager.GetString("T6304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6305() As String
            Get
                Return ResourceManager.GetString("T6305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6306() As String
            Get
                Return ResourceManager.GetString("T6306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6307() As String
            Get
                Return ResourceManager.GetString("T6307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6308() As String
            Get
                Return ResourceManager.GetString("T6308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6309() As String
            Get
                Return ResourceManager.GetString("T6309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T631() As String
            Get
                Return ResourceManager.GetString("T631", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6310() As String
            Get
                Return ResourceManager.GetString("T6310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6311() As String
            Get
                Return ResourceManager.GetString("T6311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6312() As String
            Get
                Return ResourceManager.GetString("T6312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6313() As String
            Get
                Return ResourceManager.GetString("T6313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6314() As String
            Get
                Return ResourceManager.GetString("T6314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6315() As String
            Get
                Return ResourceManager.GetString("T6315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6316() As String
            Get
                Return ResourceManager.GetString("T6316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6317() As String
            Get
                Return ResourceManager.GetString("T6317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6318() As String
            Get
                Return ResourceManager.GetString("T6318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6319() As String
            Get
                Return ResourceManager.GetString("T6319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T632() As String
            Get
                Return ResourceManager.GetString("T632", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6320() As String
            Get
                Return ResourceManager.GetString("T6320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6321() As String
            Get
                Return ResourceManager.GetString("T6321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6322() As String
            Get
                Return ResourceManager.GetString("T6322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6323() As String
            Get
                Return ResourceManager.GetString("T6323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6324() As String
            Get
                Return ResourceManager.GetString("T6324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6325() As String
            Get
                Return ResourceManager.GetString("T6325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6326() As String
            Get
                Return ResourceManager.GetString("T6326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6327() As String
            Get
                Return ResourceManager.GetString("T6327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6328() As String
            Get
                Return ResourceManager.GetString("T6328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6329() As String
            Get
                Return ResourceManager.GetString("T6329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T633() As String
            Get
                Return ResourceManager.GetString("T633", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6330() As String
            Get
                Return ResourceManager.GetString("T6330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6331() As String
            Get
                Return ResourceManager.GetString("T6331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6332() As String
            Get
                Return ResourceManager.GetString("T6332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6333() As String
            Get
                Return ResourceManager.GetString("T6333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6334() As String
            Get
                Return ResourceManager.GetString("T6334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6335() As String
            Get
                Return ResourceManager.GetString("T6335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6336() As String
            Get
                Return ResourceManager.GetString("T6336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6337() As String
            Get
                Return ResourceManager.GetString("T6337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6338() As String
            Get
                Return ResourceManager.GetString("T6338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6339() As String
            Get
                Return ResourceManager.GetString("T6339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T634() As String
            Get
                Return ResourceManager.GetString("T634", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6340() As String
            Get
                Return ResourceManager.GetString("T6340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6341() As String
            Get
                Return ResourceManager.GetString("T6341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6342() As String
            Get
                Return ResourceManager.GetString("T6342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6343() As String
            Get
                Return ResourceManager.GetString("T6343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6344() As String
            Get
                Return ResourceManager.GetString("T6344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6345() As String
            Get
                Return ResourceManager.GetString("T6345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6346() As String
            Get
                Return ResourceManager.GetString("T6346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6347() As String
            Get
                Return ResourceManager.GetString("T6347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6348() As String
            Get
                Return ResourceManager.GetString("T6348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6349() As String
            Get
                Return ResourceManager.GetString("T6349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T635() As String
            Get
                Return ResourceManager.GetString("T635", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6350() As String
            Get
                Return ResourceManager.GetString("T6350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6351() As String
            Get
                Return ResourceManager.GetString("T6351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6352() As String
            Get
                Return ResourceManager.GetString("T6352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6353() As String
            Get
                Return ResourceManager.GetString("T6353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6354() As String
            Get
                Return ResourceManager.GetString("T6354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6355() As String
            Get
                Return ResourceManager.GetString("T6355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6356() As String
            Get
                Return ResourceManager.GetString("T6356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6357() As String
            Get
                Return ResourceManager.GetString("T6357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6358() As String
            Get
                Return ResourceManager.GetString("T6358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6359() As String
            Get
                Return ResourceManager.GetString("T6359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T636() As String
            Get
                Return ResourceManager.GetString("T636", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6360() As String
            Get
                Return ResourceManager.GetString("T6360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6361() As String
            Get
                Return ResourceManager.GetString("T6361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6362() As String
            Get
                Return ResourceManager.GetString("T6362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6363() As String
            Get
                Return ResourceManager.GetString("T6363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6364() As String
            Get
                Return ResourceManager.GetString("T6364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6365() As String
            Get
                Return ResourceManager.GetString("T6365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6366() As String
            Get
                Return ResourceManager.GetString("T6366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6367() As String
            Get
                Return ResourceManager.GetString("T6367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6368() As String
            Get
                Return ResourceManager.GetString("T6368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6369() As String
            Get
                Return ResourceManager.GetString("T6369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T637() As String
            Get
                Return ResourceManager.GetString("T637", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6370() As String
            Get
                Return ResourceManager.GetString("T6370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6371() As String
            Get
                Return ResourceManager.GetString("T6371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6372() As String
            Get
                Return ResourceManager.GetString("T6372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6373() As String
            Get
                Return ResourceManager.GetString("T6373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6374() As String
            Get
                Return ResourceManager.GetString("T6374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6375() As String
            Get
                Return ResourceManager.GetString("T6375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6376() As String
            Get
                Return ResourceManager.GetString("T6376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6377() As String
            Get
                Return ResourceManager.GetString("T6377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6378() As String
            Get
                Return ResourceManager.GetString("T6378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6379() As String
            Get
                Return ResourceManager.GetString("T6379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T638() As String
            Get
                Return ResourceManager.GetString("T638", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6380() As String
            Get
                Return ResourceManager.GetString("T6380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6381() As String
            Get
                Return ResourceManager.GetString("T6381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6382() As String
            Get
                Return ResourceManager.GetString("T6382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6383() As String
            Get
                Return ResourceManager.GetString("T6383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6384() As String
            Get
                Return ResourceManager.GetString("T6384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6385() As String
            Get
                Return ResourceManager.GetString("T6385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6386() As String
            Get
                Return ResourceManager.GetString("T6386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6387() As String
            Get
                Return ResourceManager.GetString("T6387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6388() As String
            Get
                Return ResourceManager.GetString("T6388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6389() As String
            Get
                Return ResourceManager.GetString("T6389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T639() As String
            Get
                Return ResourceManager.GetString("T639", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6390() As String
            Get
                Return ResourceManager.GetString("T6390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6391() As String
            Get
                Return ResourceManager.GetString("T6391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6392() As String
            Get
                Return ResourceManager.GetString("T6392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6393() As String
            Get
                Return ResourceManager.GetString("T6393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6394() As String
            Get
                Return ResourceManager.GetString("T6394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6395() As String
            Get
                Return ResourceManager.GetString("T6395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6396() As String
            Get
                Return ResourceManager.GetString("T6396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6397() As String
            Get
                Return ResourceManager.GetString("T6397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6398() As String
            Get
                Return ResourceManager.GetString("T6398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6399() As String
            Get
                Return ResourceManager.GetString("T6399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T64() As String
            Get
                Return ResourceManager.GetString("T64", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T640() As String
            Get
                Return ResourceManager.GetString("T640", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6400() As String
            Get
                Return ResourceManager.GetString("T6400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6401() As String
            Get
                Return ResourceManager.GetString("T6401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6402() As String
            Get
                Return ResourceManager.GetString("T6402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6403() As String
            Get
                Return ResourceManager.GetString("T6403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6404() As String
            Get
                Return ResourceManager.GetString("T6404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6405() As String
            Get
                Return ResourceManager.GetString("T6405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6406() As String
            Get
                Return ResourceManager.GetString("T6406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6407() As String
            Get
                Return ResourceManager.GetString("T6407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6408() As String
            Get
                Return ResourceManager.GetString("T6408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6409() As String
            Get
                Return ResourceManager.GetString("T6409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T641() As String
            Get
                Return ResourceManager.GetString("T641", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6410() As String
            Get
                Return ResourceManager.GetString("T6410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6411() As String
            Get
                Return ResourceManager.GetString("T6411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6412() As String
            Get
                Return ResourceManager.GetString("T6412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6413() As String
            Get
                Return ResourceManager.GetString("T6413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6414() As String
            Get
                Return ResourceManager.GetString("T6414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6415() As String
            Get
                Return ResourceManager.GetString("T6415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6416() As String
            Get
                Return ResourceManager.GetString("T6416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6417() As String
            Get
                Return ResourceManager.GetString("T6417", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6418() As String
            Get
                Return ResourceManager.GetString("T6418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6419() As String
            Get
                Return ResourceManager.GetString("T6419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T642() As String
            Get
                Return ResourceManager.GetString("T642", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
