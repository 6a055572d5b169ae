Namespace My.Resources

    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T1375() As String
            Get
                Return ResourceManager.GetString("T1375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13750() As String
            Get
                Return ResourceManager.GetString("T13750", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13751() As String
            Get
                Return ResourceManager.GetString("T13751", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13752() As String
            Get
                Return ResourceManager.GetString("T13752", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13753() As String
            Get
                Return ResourceManager.GetString("T13753", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13754() As String
            Get
                Return ResourceManager.GetString("T13754", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13755() As String
            Get
                Return ResourceManager.GetString("T13755", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13756() As String
            Get
                Return ResourceManager.GetString("T13756", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13757() As String
            Get
                Return ResourceManager.GetString("T13757", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13758() As String
            Get
                Return ResourceManager.GetString("T13758", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13759() As String
            Get
                Return ResourceManager.GetString("T13759", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1376() As String
            Get
                Return ResourceManager.GetString("T1376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13760() As String
            Get
                Return ResourceManager.GetString("T13760", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13761() As String
            Get
                Return ResourceManager.GetString("T13761", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13762() As String
            Get
                Return ResourceManager.GetString("T13762", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13763() As String
            Get
                Return ResourceManager.GetString("T13763", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13764() As String
            Get
                Return ResourceManager.GetString("T13764", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13765() As String
            Get
                Return ResourceManager.GetString("T13765", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13766() As String
            Get
                Return ResourceManager.GetString("T13766", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13767() As String
            Get
                Return ResourceManager.GetString("T13767", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13768() As String
            Get
                Return ResourceManager.GetString("T13768", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13769() As String
            Get
                Return ResourceManager.GetString("T13769", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1377() As String
            Get
                Return ResourceManager.GetString("T1377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13770() As String
            Get
                Return ResourceManager.GetString("T13770", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13771() As String
            Get
                Return ResourceManager.GetString("T13771", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13772() As String
            Get
                Return ResourceManager.GetString("T13772", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13773() As String
            Get
                Return ResourceManager.GetString("T13773", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13774() As String
            Get
                Return ResourceManager.GetString("T13774", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13775() As String
            Get
                Return ResourceManager.GetString("T13775", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13776() As String
            Get
                Return ResourceManager.GetString("T13776", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13777() As String
            Get
                Return ResourceManager.GetString("T13777", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13778() As String
            Get
                Return ResourceManager.GetString("T13778", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13779() As String
            Get
                Return ResourceManager.GetString("T13779", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1378() As String
            Get
                Return ResourceManager.GetString("T1378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13780() As String
            Get
                Return ResourceManager.GetString("T13780", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13781() As String
            Get
                Return ResourceManager.GetString("T13781", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13782() As String
            Get
                Return ResourceManager.GetString("T13782", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13783() As String
            Get
                Return ResourceManager.GetString("T13783", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13784() As String
            Get
                Return ResourceManager.GetString("T13784", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13785() As String
            Get
                Return ResourceManager.GetString("T13785", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13786() As String
            Get
                Return ResourceManager.GetString("T13786", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13787() As String
            Get
                Return ResourceManager.GetString("T13787", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13788() As String
            Get
                Return ResourceManager.GetString("T13788", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13789() As String
            Get
                Return ResourceManager.GetString("T13789", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1379() As String
            Get
                Return ResourceManager.GetString("T1379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13790() As String
            Get
                Return ResourceManager.GetString("T13790", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13791() As String
            Get
                Return ResourceManager.GetString("T13791", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13792() As String
            Get
                Return ResourceManager.GetString("T13792", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13793() As String
            Get
                Return ResourceManager.GetString("T13793", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13794() As String
            Get
                Return ResourceManager.GetString("T13794", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13795() As String
            Get
                Return ResourceManager.GetString("T13795", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13796() As String
            Get
                Return ResourceManager.GetString("T13796", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13797() As String
            Get
                Return ResourceManager.GetString("T13797", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13798() As String
            Get
                Return ResourceManager.GetString("T13798", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13799() As String
            Get
                Return ResourceManager.GetString("T13799", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T138() As String
            Get
                Return ResourceManager.GetString("T138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1380() As String
            Get
                Return ResourceManager.GetString("T1380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13800() As String
            Get
                Return ResourceManager.GetString("T13800", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13801() As String
            Get
                Return ResourceManager.GetString("T13801", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13802() As String
            Get
                Return ResourceManager.GetString("T13802", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13803() As String
            Get
                Return ResourceManager.GetString("T13803", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13804() As String
            Get
                Return ResourceManager.GetString("T13804", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13805() As String
            Get
                Return ResourceManager.GetString("T13805", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13806() As String
            Get
                Return ResourceManager.GetString("T13806", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13807() As String
            Get
                Return ResourceManager.GetString("T13807", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13808() As String
            Get
                Return ResourceManager.GetString("T13808", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13809() As String
            Get
                Return ResourceManager.GetString("T13809", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1381() As String
            Get
                Return ResourceManager.GetString("T1381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13811() As String
            Get
                Return ResourceManager.GetString("T13811", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13812() As String
            Get
                Return ResourceManager.GetString("T13812", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13813() As String
            Get
                Return ResourceManager.GetString("T13813", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13814() As String
            Get
                Return ResourceManager.GetString("T13814", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13815() As String
            Get
                Return ResourceManager.GetString("T13815", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13816() As String
            Get
                Return ResourceManager.GetString("T13816", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13817() As String
            Get
                Return ResourceManager.GetString("T13817", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13818() As String
            Get
                Return ResourceManager.GetString("T13818", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13819() As String
            Get
                Return ResourceManager.GetString("T13819", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1382() As String
            Get
                Return ResourceManager.GetString("T1382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13820() As String
            Get
                Return ResourceManager.GetString("T13820", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13821() As String
            Get
                Return ResourceManager.GetString("T13821", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13822() As String
            Get
                Return ResourceManager.GetString("T13822", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13823() As String
            Get
                Return ResourceManager.GetString("T13823", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13824() As String
            Get
                Return ResourceManager.GetString("T13824", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13825() As String
            Get
                Return ResourceManager.GetString("T13825", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13826() As String
            Get
                Return ResourceManager.GetString("T13826", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13827() As String
            Get
                Return ResourceManager.GetString("T13827", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13828() As String
            Get
                Return ResourceManager.GetString("T13828", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13829() As String
            Get
                Return ResourceManager.GetString("T13829", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1383() As String
            Get
                Return ResourceManager.GetString("T1383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13830() As String
            Get
                Return ResourceManager.GetString("T13830", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13831() As String
            Get
                Return ResourceManager.GetString("T13831", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13832() As String
            Get
                Return ResourceManager.GetString("T13832", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13833() As String
            Get
                Return ResourceManager.GetString("T13833", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13834() As String
            Get
                Return ResourceManager.GetString("T13834", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13835() As String
            Get
                Return ResourceManager.GetString("T13835", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13837() As String
            Get
                Return ResourceManager.GetString("T13837", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13839() As String
            Get
                Return ResourceManager.GetString("T13839", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1384() As String
            Get
                Return ResourceManager.GetString("T1384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13840() As String
            Get
                Return ResourceManager.GetString("T13840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13841() As String
            Get
                Return ResourceManager.GetString("T13841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13842() As String
            Get
                Return ResourceManager.GetString("T13842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13843() As String
            Get
                Return ResourceManager.GetString("T13843", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13844() As String
            Get
                Return ResourceManager.GetString("T13844", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13845() As String
            Get
                Return ResourceManager.GetString("T13845", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13846() As String
            Get
                Return ResourceManager.GetString("T13846", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13847() As String
            Get
                Return ResourceManager.GetString("T13847", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13848() As String
            Get
                Return ResourceManager.GetString("T13848", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13849() As String
            Get
                Return ResourceManager.GetString("T13849", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1385() As String
            Get
                Return ResourceManager.GetString("T1385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13850() As String
            Get
                Return ResourceManager.GetString("T13850", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13851() As String
            Get
                Return ResourceManager.GetString("T13851", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13852() As String
            Get
                Return ResourceManager.GetString("T13852", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13857() As String
            Get
                Return ResourceManager.GetString("T13857", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13858() As String
            Get
                Return ResourceManager.GetString("T13858", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13859() As String
            Get
                Return ResourceManager.GetString("T13859", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1386() As String
            Get
                Return ResourceManager.GetString("T1386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13860() As String
            Get
                Return ResourceManager.GetString("T13860", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13861() As String
            Get
                Return ResourceManager.GetString("T13861", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13862() As String
            Get
                Return ResourceManager.GetString("T13862", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13863() As String
            Get
                Return ResourceManager.GetString("T13863", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13864() As String
            Get
                Return ResourceManager.GetString("T13864", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13865() As String
            Get
                Return ResourceManager.GetString("T13865", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13866() As String
            Get
                Return ResourceManager.GetString("T13866", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13867() As String
            Get
                Return ResourceManager.GetString("T13867", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13868() As String
            Get
                Return ResourceManager.GetString("T13868", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13869() As String
            Get
                Return ResourceManager.GetString("T13869", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1387() As String
            Get
                Return ResourceManager.GetString("T1387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13870() As String
            Get
                Return ResourceManager.GetString("T13870", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13871() As String
            Get
                Return ResourceManager.GetString("T13871", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13872() As String
            Get
                Return ResourceManager.GetString("T13872", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13873() As String
            Get
                Return ResourceManager.GetString("T13873", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13874() As String
            Get
                Return ResourceManager.GetString("T13874", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13875() As String
            Get
                Return ResourceManager.GetString("T13875", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13876() As String
            Get
                Return ResourceManager.GetString("T13876", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13877() As String
            Get
                Return ResourceManager.GetString("T13877", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13878() As String
            Get
                Return ResourceManager.GetString("T13878", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13879() As String
            Get
                Return ResourceManager.GetString("T13879", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1388() As String
            Get
                Return ResourceManager.GetString("T1388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13880() As String
            Get
                Return ResourceManager.GetString("T13880", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13881() As String
            Get
                Return ResourceManager.GetString("T13881", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13882() As String
            Get
                Return ResourceManager.GetString("T13882", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13883() As String
            Get
                Return ResourceManager.GetString("T13883", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13885() As String
            Get
                Return ResourceManager.GetString("T13885", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13886() As String
            Get
                Return ResourceManager.GetString("T13886", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13887() As String
            Get
                Return ResourceManager.GetString("T13887", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13888() As String
            Get
                Return ResourceManager.GetString("T13888", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13889() As String
            Get
                Return ResourceManager.GetString("T13889", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1389() As String
            Get
                Return ResourceManager.GetString("T1389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13890() As String
            Get
                Return ResourceManager.GetString("T13890", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13891() As String
            Get
                Return ResourceManager.GetString("T13891", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13892() As String
            Get
                Return ResourceManager.GetString("T13892", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13893() As String
            Get
                Return ResourceManager.GetString("T13893", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13894() As String
            Get
                Return ResourceManager.GetString("T13894", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13895() As String
            Get
                Return ResourceManager.GetString("T13895", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13896() As String
            Get
                Return ResourceManager.GetString("T13896", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13897() As String
            Get
                Return ResourceManager.GetString("T13897", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13898() As String
            Get
                Return ResourceManager.GetString("T13898", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13899() As String
            Get
                Return ResourceManager.GetString("T13899", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T139() As String
            Get
                Return ResourceManager.GetString("T139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1390() As String
            Get
                Return ResourceManager.GetString("T1390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13900() As String
            Get
                Return ResourceManager.GetString("T13900", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13901() As String
            Get
                Return ResourceManager.GetString("T13901", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13902() As String
            Get
                Return ResourceManager.GetString("T13902", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13903() As String
            Get
                Return ResourceManager.GetString("T13903", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13904() As String
            Get
                Return ResourceManager.GetString("T13904", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13905() As String
            Get
                Return ResourceManager.GetString("T13905", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13906() As String
            Get
                Return ResourceManager.GetString("T13906", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13907() As String
            Get
                Return ResourceManager.GetString("T13907", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13908() As String
            Get
                Return ResourceManager.GetString("T13908", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13909() As String
            Get
                Return ResourceManager.GetString("T13909", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1391() As String
            Get
                Return ResourceManager.GetString("T1391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13910() As String
            Get
                Return ResourceManager.GetString("T13910", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13911() As String
            Get
                Return ResourceManager.GetString("T13911", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13912() As String
            Get
                Return ResourceManager.GetString("T13912", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13913() As String
            Get
                Return ResourceManager.GetString("T13913", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13914() As String
            Get
                Return ResourceManager.GetString("T13914", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13915() As String
            Get
                Return ResourceManager.GetString("T13915", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13916() As String
            Get
                Return ResourceManager.GetString("T13916", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13917() As String
            Get
                Return ResourceManager.GetString("T13917", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13918() As String
            Get
                Return ResourceManager.GetString("T13918", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13919() As String
            Get
                Return ResourceManager.GetString("T13919", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1392() As String
            Get
                Return ResourceManager.GetString("T1392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13920() As String
            Get
                Return ResourceManager.GetString("T13920", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13921() As String
            Get
                Return ResourceManager.GetString("T13921", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13922() As String
            Get
                Return ResourceManager.GetString("T13922", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13923() As String
            Get
                Return ResourceManager.GetString("T13923", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13924() As String
            Get
                Return ResourceManager.GetString("T13924", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13925() As String
            Get
                Return ResourceManager.GetString("T13925", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13926() As String
            Get
                Return ResourceManager.GetString("T13926", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13927() As String
            Get
                Return ResourceManager.GetString("T13927", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13928() As String
            Get
                Return ResourceManager.GetString("T13928", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13929() As String
            Get
                Return ResourceManager.GetString("T13929", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1393() As String
            Get
                Return ResourceManager.GetString("T1393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13930() As String
            Get
                Return ResourceManager.GetString("T13930", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13931() As String
            Get
                Return ResourceManager.GetString("T13931", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13932() As String
            Get
                Return ResourceManager.GetString("T13932", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13933() As String
            Get
                Return ResourceManager.GetString("T13933", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13934() As String
            Get
                Return ResourceManager.GetString("T13934", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13935() As String
            Get
                Return ResourceManager.GetString("T13935", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13936() As String
            Get
                Return ResourceManager.GetString("T13936", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13937() As String
            Get
                Return ResourceManager.GetString("T13937", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13938() As String
            Get
                Return ResourceManager.GetString("T13938", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13939() As String
            Get
                Return ResourceManager.GetString("T13939", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1394() As String
            Get
                Return ResourceManager.GetString("T1394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13940() As String
            Get
                Return ResourceManager.GetString("T13940", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13941() As String
            Get
                Return ResourceManager.GetString("T13941", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13942() As String
            Get
                Return ResourceManager.GetString("T13942", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13943() As String
            Get
                Return ResourceManager.GetString("T13943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13944() As String
            Get
                Return ResourceManager.GetString("T13944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13945() As String
            Get
                Return ResourceManager.GetString("T13945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13946() As String
            Get
                Return ResourceManager.GetString("T13946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13947() As String
            Get
                Return ResourceManager.GetString("T13947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13948() As String
            Get
                Return ResourceManager.GetString("T13948", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13949() As String
            Get
                Return ResourceManager.GetString("T13949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1395() As String
            Get
                Return ResourceManager.GetString("T1395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13950() As String
            Get
                Return ResourceManager.GetString("T13950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13951() As String
            Get
                Return ResourceManager.GetString("T13951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13952() As String
            Get
                Return ResourceManager.GetString("T13952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13953() As String
            Get
                Return ResourceManager.GetString("T13953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13954() As String
            Get
                Return ResourceManager.GetString("T13954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13955() As String
            Get
                Return ResourceManager.GetString("T13955", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13956() As String
            Get
                Return ResourceManager.GetString("T13956", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13957() As String
            Get
                Return ResourceManager.GetString("T13957", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13958() As String
            Get
                Return ResourceManager.GetString("T13958", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13959() As String
            Get
                Return ResourceManager.GetString("T13959", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1396() As String
            Get
                Return ResourceManager.GetString("T1396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13960() As String
            Get
                Return ResourceManager.GetString("T13960", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13961() As String
            Get
                Return ResourceManager.GetString("T13961", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13962() As String
            Get
                Return ResourceManager.GetString("T13962", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13963() As String
            Get
                Return ResourceManager.GetString("T13963", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13964() As String
            Get
                Return ResourceManager.GetString("T13964", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13965() As String
            Get
                Return ResourceManager.GetString("T13965", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13966() As String
            Get
                Return ResourceManager.GetString("T13966", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13967() As String
            Get
                Return ResourceManager.GetString("T13967", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13968() As String
            Get
                Return ResourceManager.GetString("T13968", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13969() As String
            Get
                Return ResourceManager.GetString("T13969", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1397() As String
            Get
                Return ResourceManager.GetString("T1397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13970() As String
            Get
                Return ResourceManager.GetString("T13970", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13971() As String
            Get
                Return ResourceManager.GetString("T13971", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13972() As String
            Get
                Return ResourceManager.GetString("T13972", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13973() As String
            Get
                Return ResourceManager.GetString("T13973", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13974() As String
            Get
                Return ResourceManager.GetString("T13974", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13975() As String
            Get
                Return ResourceManager.GetString("T13975", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13976() As String
            Get
                Return ResourceManager.GetString("T13976", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13977() As String
            Get
                Return ResourceManager.GetString("T13977", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13978() As String
            Get
                Return ResourceManager.GetString("T13978", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13979() As String
            Get
                Return ResourceManager.GetString("T13979", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1398() As String
            Get
                Return ResourceManager.GetString("T1398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13980() As String
            Get
                Return ResourceManager.GetString("T13980", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13981() As String
            Get
                Return ResourceManager.GetString("T13981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13982() As String
            Get
                Return ResourceManager.GetString("T13982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13983() As String
            Get
                Return ResourceManager.GetString("T13983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13984() As String
            Get
                Return ResourceManager.GetString("T13984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13985() As String
            Get
                Return ResourceManager.GetString("T13985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13986() As String
            Get
                Return ResourceManager.GetString("T13986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13987() As String
            Get
                Return ResourceManager.GetString("T13987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13988() As String
            Get
                Return ResourceManager.GetString("T13988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13989() As String
            Get
                Return ResourceManager.GetString("T13989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1399() As String
            Get
                Return ResourceManager.GetString("T1399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13990() As String
            Get
                Return ResourceManager.GetString("T13990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13991() As String
            Get
                Return ResourceManager.GetString("T13991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13992() As String
            Get
                Return ResourceManager.GetString("T13992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13993() As String
            Get
                Return ResourceManager.GetString("T13993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13994() As String
            Get
                Return ResourceManager.GetString("T13994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13995() As String
            Get
                Return ResourceManager.GetString("T13995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13996() As String
            Get
                Return ResourceManager.GetString("T13996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13997() As String
            Get
                Return ResourceManager.GetString("T13997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13998() As String
            Get
                Return ResourceManager.GetString("T13998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T13999() As String
            Get
                Return ResourceManager.GetString("T13999", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14() As String
            Get
                Return ResourceManager.GetString("T14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T140() As String
            Get
                Return ResourceManager.GetString("T140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1400() As String
            Get
                Return ResourceManager.GetString("T1400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14000() As String
            Get
                Return ResourceManager.GetString("T14000", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14001() As String
            Get
                Return ResourceManager.GetString("T14001", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14002() As String
            Get
                Return ResourceManager.GetString("T14002", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14003() As String
            Get
                Return ResourceManager.GetString("T14003", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14004() As String
            Get
                Return ResourceManager.GetString("T14004", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14005() As String
            Get
                Return ResourceManager.GetString("T14005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14006() As String
            Get
                Return ResourceManager.GetString("T14006", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14007() As String
            Get
                Return ResourceManager.GetString("T14007", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14008() As String
            Get
                Return ResourceManager.GetString("T14008", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14009() As String
            Get
                Return ResourceManager.GetString("T14009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1401() As String
            Get
                Return ResourceManager.GetString("T1401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14010() As String
            Get
                Return ResourceManager.GetString("T14010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14011() As String
            Get
                Return ResourceManager.GetString("T14011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T14012() As String
            Get
                Return ResourceManager.GetString("T14012", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
