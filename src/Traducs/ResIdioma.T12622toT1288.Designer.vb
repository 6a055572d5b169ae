Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T12622() As String
            Get
                Return ResourceManager.GetString("T12622", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12623() As String
            Get
                Return ResourceManager.GetString("T12623", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12624() As String
            Get
                Return ResourceManager.GetString("T12624", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12625() As String
            Get
                Return ResourceManager.GetString("T12625", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12626() As String
            Get
                Return ResourceManager.GetString("T12626", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12627() As String
            Get
                Return ResourceManager.GetString("T12627", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12628() As String
            Get
                Return ResourceManager.GetString("T12628", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12629() As String
            Get
                Return ResourceManager.GetString("T12629", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1263() As String
            Get
                Return ResourceManager.GetString("T1263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12630() As String
            Get
                Return ResourceManager.GetString("T12630", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12631() As String
            Get
                Return ResourceManager.GetString("T12631", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12632() As String
            Get
                Return ResourceManager.GetString("T12632", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12633() As String
            Get
                Return ResourceManager.GetString("T12633", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12634() As String
            Get
                Return ResourceManager.GetString("T12634", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12635() As String
            Get
                Return ResourceManager.GetString("T12635", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12636() As String
            Get
                Return ResourceManager.GetString("T12636", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12637() As String
            Get
                Return ResourceManager.GetString("T12637", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12638() As String
            Get
                Return ResourceManager.GetString("T12638", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12639() As String
            Get
                Return ResourceManager.GetString("T12639", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1264() As String
            Get
                Return ResourceManager.GetString("T1264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12640() As String
            Get
                Return ResourceManager.GetString("T12640", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12641() As String
            Get
                Return ResourceManager.GetString("T12641", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12642() As String
            Get
                Return ResourceManager.GetString("T12642", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12643() As String
            Get
                Return ResourceManager.GetString("T12643", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12644() As String
            Get
                Return ResourceManager.GetString("T12644", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12645() As String
            Get
                Return ResourceManager.GetString("T12645", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12646() As String
            Get
                Return ResourceManager.GetString("T12646", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12647() As String
            Get
                Return ResourceManager.GetString("T12647", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12648() As String
            Get
                Return ResourceManager.GetString("T12648", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12649() As String
            Get
                Return ResourceManager.GetString("T12649", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1265() As String
            Get
                Return ResourceManager.GetString("T1265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12650() As String
            Get
                Return ResourceManager.GetString("T12650", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12651() As String
            Get
                Return ResourceManager.GetString("T12651", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12652() As String
            Get
                Return ResourceManager.GetString("T12652", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12653() As String
            Get
                Return ResourceManager.GetString("T12653", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12654() As String
            Get
                Return ResourceManager.GetString("T12654", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12655() As String
            Get
                Return ResourceManager.GetString("T12655", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12656() As String
            Get
                Return ResourceManager.GetString("T12656", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12657() As String
            Get
                Return ResourceManager.GetString("T12657", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12658() As String
            Get
                Return ResourceManager.GetString("T12658", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12659() As String
            Get
                Return ResourceManager.GetString("T12659", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1266() As String
            Get
                Return ResourceManager.GetString("T1266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12660() As String
            Get
                Return ResourceManager.GetString("T12660", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12661() As String
            Get
                Return ResourceManager.GetString("T12661", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12662() As String
            Get
                Return ResourceManager.GetString("T12662", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12663() As String
            Get
                Return ResourceManager.GetString("T12663", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12664() As String
            Get
                Return ResourceManager.GetString("T12664", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12665() As String
            Get
                Return ResourceManager.GetString("T12665", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12666() As String
            Get
                Return ResourceManager.GetString("T12666", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12667() As String
            Get
                Return ResourceManager.GetString("T12667", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12668() As String
            Get
                Return ResourceManager.GetString("T12668", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12669() As String
            Get
                Return ResourceManager.GetString("T12669", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1267() As String
            Get
                Return ResourceManager.GetString("T1267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12670() As String
            Get
                Return ResourceManager.GetString("T12670", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12671() As String
            Get
                Return ResourceManager.GetString("T12671", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12672() As String
            Get
                Return ResourceManager.GetString("T12672", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12673() As String
            Get
                Return ResourceManager.GetString("T12673", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12674() As String
            Get
                Return ResourceManager.GetString("T12674", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12675() As String
            Get
                Return ResourceManager.GetString("T12675", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12676() As String
            Get
                Return ResourceManager.GetString("T12676", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12677() As String
            Get
                Return ResourceManager.GetString("T12677", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12678() As String
            Get
                Return ResourceManager.GetString("T12678", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12679() As String
            Get
                Return ResourceManager.GetString("T12679", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1268() As String
            Get
                Return ResourceManager.GetString("T1268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12680() As String
            Get
                Return ResourceManager.GetString("T12680", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12681() As String
            Get
                Return ResourceManager.GetString("T12681", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12682() As String
            Get
                Return ResourceManager.GetString("T12682", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12683() As String
            Get
                Return ResourceManager.GetString("T12683", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12684() As String
            Get
                Return ResourceManager.GetString("T12684", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12685() As String
            Get
                Return ResourceManager.GetString("T12685", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12686() As String
            Get
                Return ResourceManager.GetString("T12686", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12687() As String
            Get
                Return ResourceManager.GetString("T12687", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12688() As String
            Get
                Return ResourceManager.GetString("T12688", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12689() As String
            Get
                Return ResourceManager.GetString("T12689", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1269() As String
            Get
                Return ResourceManager.GetString("T1269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12690() As String
            Get
                Return ResourceManager.GetString("T12690", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12691() As String
            Get
                Return ResourceManager.GetString("T12691", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12692() As String
            Get
                Return ResourceManager.GetString("T12692", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12693() As String
            Get
                Return ResourceManager.GetString("T12693", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12694() As String
            Get
                Return ResourceManager.GetString("T12694", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12695() As String
            Get
                Return ResourceManager.GetString("T12695", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12696() As String
            Get
                Return ResourceManager.GetString("T12696", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12697() As String
            Get
                Return ResourceManager.GetString("T12697", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12698() As String
            Get
                Return ResourceManager.GetString("T12698", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12699() As String
            Get
                Return ResourceManager.GetString("T12699", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T127() As String
            Get
                Return ResourceManager.GetString("T127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1270() As String
            Get
                Return ResourceManager.GetString("T1270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12700() As String
            Get
                Return ResourceManager.GetString("T12700", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12701() As String
            Get
                Return ResourceManager.GetString("T12701", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12702() As String
            Get
                Return ResourceManager.GetString("T12702", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12703() As String
            Get
                Return ResourceManager.GetString("T12703", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12704() As String
            Get
                Return ResourceManager.GetString("T12704", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12705() As String
            Get
                Return ResourceManager.GetString("T12705", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12706() As String
            Get
                Return ResourceManager.GetString("T12706", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12707() As String
            Get
                Return ResourceManager.GetString("T12707", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12708() As String
            Get
                Return ResourceManager.GetString("T12708", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12709() As String
            Get
                Return ResourceManager.GetString("T12709", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1271() As String
            Get
                Return ResourceManager.GetString("T1271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12710() As String
            Get
                Return ResourceManager.GetString("T12710", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12711() As String
            Get
                Return ResourceManager.GetString("T12711", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12712() As String
            Get
                Return ResourceManager.GetString("T12712", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12713() As String
            Get
                Return ResourceManager.GetString("T12713", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12714() As String
            Get
                Return ResourceManager.GetString("T12714", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12715() As String
            Get
                Return ResourceManager.GetString("T12715", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12716() As String
            Get
                Return ResourceManager.GetString("T12716", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12717() As String
            Get
                Return ResourceManager.GetString("T12717", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12718() As String
            Get
                Return ResourceManager.GetString("T12718", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12719() As String
            Get
                Return ResourceManager.GetString("T12719", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1272() As String
            Get
                Return ResourceManager.GetString("T1272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12720() As String
            Get
                Return ResourceManager.GetString("T12720", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12721() As String
            Get
                Return ResourceManager.GetString("T12721", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12722() As String
            Get
                Return ResourceManager.GetString("T12722", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12723() As String
            Get
                Return ResourceManager.GetString("T12723", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12724() As String
            Get
                Return ResourceManager.GetString("T12724", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12725() As String
            Get
                Return ResourceManager.GetString("T12725", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12726() As String
            Get
                Return ResourceManager.GetString("T12726", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12727() As String
            Get
                Return ResourceManager.GetString("T12727", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12728() As String
            Get
                Return ResourceManager.GetString("T12728", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12729() As String
            Get
                Return ResourceManager.GetString("T12729", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1273() As String
            Get
                Return ResourceManager.GetString("T1273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12730() As String
            Get
                Return ResourceManager.GetString("T12730", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12731() As String
            Get
                Return ResourceManager.GetString("T12731", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12732() As String
            Get
                Return ResourceManager.GetString("T12732", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12733() As String
            Get
                Return ResourceManager.GetString("T12733", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12734() As String
            Get
                Return ResourceManager.GetString("T12734", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12735() As String
            Get
                Return ResourceManager.GetString("T12735", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12736() As String
            Get
                Return ResourceManager.GetString("T12736", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12737() As String
            Get
                Return ResourceManager.GetString("T12737", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12738() As String
            Get
                Return ResourceManager.GetString("T12738", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12739() As String
            Get
                Return ResourceManager.GetString("T12739", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1274() As String
            Get
                Return ResourceManager.GetString("T1274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12740() As String
            Get
                Return ResourceManager.GetString("T12740", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12741() As String
            Get
                Return ResourceManager.GetString("T12741", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12742() As String
            Get
                Return ResourceManager.GetString("T12742", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12743() As String
            Get
                Return ResourceManager.GetString("T12743", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12744() As String
            Get
                Return ResourceManager.GetString("T12744", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12745() As String
            Get
                Return ResourceManager.GetString("T12745", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12746() As String
            Get
                Return ResourceManager.GetString("T12746", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12747() As String
            Get
                Return ResourceManager.GetString("T12747", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12748() As String
            Get
                Return ResourceManager.GetString("T12748", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12749() As String
            Get
                Return ResourceManager.GetString("T12749", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1275() As String
            Get
                Return ResourceManager.GetString("T1275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12750() As String
            Get
                Return ResourceManager.GetString("T12750", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12751() As String
            Get
                Return ResourceManager.GetString("T12751", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12752() As String
            Get
                Return ResourceManager.GetString("T12752", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12753() As String
            Get
                Return ResourceManager.GetString("T12753", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12754() As String
            Get
                Return ResourceManager.GetString("T12754", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12755() As String
            Get
                Return ResourceManager.GetString("T12755", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12756() As String
            Get
                Return ResourceManager.GetString("T12756", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12757() As String
            Get
                Return ResourceManager.GetString("T12757", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12758() As String
            Get
                Return ResourceManager.GetString("T12758", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12759() As String
            Get
                Return ResourceManager.GetString("T12759", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1276() As String
            Get
                Return ResourceManager.GetString("T1276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12760() As String
            Get
                Return ResourceManager.GetString("T12760", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12761() As String
            Get
                Return ResourceManager.GetString("T12761", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12762() As String
            Get
                Return ResourceManager.GetString("T12762", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12763() As String
            Get
                Return ResourceManager.GetString("T12763", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12764() As String
            Get
                Return ResourceManager.GetString("T12764", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12765() As String
            Get
                Return ResourceManager.GetString("T12765", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12766() As String
            Get
                Return ResourceManager.GetString("T12766", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12767() As String
            Get
                Return ResourceManager.GetString("T12767", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12768() As String
            Get
                Return ResourceManager.GetString("T12768", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12769() As String
            Get
                Return ResourceManager.GetString("T12769", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1277() As String
            Get
                Return ResourceManager.GetString("T1277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12770() As String
            Get
                Return ResourceManager.GetString("T12770", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12771() As String
            Get
                Return ResourceManager.GetString("T12771", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12772() As String
            Get
                Return ResourceManager.GetString("T12772", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12773() As String
            Get
                Return ResourceManager.GetString("T12773", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12774() As String
            Get
                Return ResourceManager.GetString("T12774", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12775() As String
            Get
                Return ResourceManager.GetString("T12775", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12776() As String
            Get
                Return ResourceManager.GetString("T12776", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12777() As String
            Get
                Return ResourceManager.GetString("T12777", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12778() As String
            Get
                Return ResourceManager.GetString("T12778", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12779() As String
            Get
                Return ResourceManager.GetString("T12779", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1278() As String
            Get
                Return ResourceManager.GetString("T1278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12780() As String
            Get
                Return ResourceManager.GetString("T12780", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12781() As String
            Get
                Return ResourceManager.GetString("T12781", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12782() As String
            Get
                Return ResourceManager.GetString("T12782", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12783() As String
            Get
                Return ResourceManager.GetString("T12783", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12784() As String
            Get
                Return ResourceManager.GetString("T12784", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12785() As String
            Get
                Return ResourceManager.GetString("T12785", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12786() As String
            Get
                Return ResourceManager.GetString("T12786", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12787() As String
            Get
                Return ResourceManager.GetString("T12787", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12788() As String
            Get
                Return ResourceManager.GetString("T12788", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12789() As String
            Get
                Return ResourceManager.GetString("T12789", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1279() As String
            Get
                Return ResourceManager.GetString("T1279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12790() As String
            Get
                Return ResourceManager.GetString("T12790", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12791() As String
            Get
                Return ResourceManager.GetString("T12791", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12792() As String
            Get
                Return ResourceManager.GetString("T12792", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12793() As String
            Get
                Return ResourceManager.GetString("T12793", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12794() As String
            Get
                Return ResourceManager.GetString("T12794", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12795() As String
            Get
                Return ResourceManager.GetString("T12795", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12796() As String
            Get
                Return ResourceManager.GetString("T12796", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12797() As String
            Get
                Return ResourceManager.GetString("T12797", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12798() As String
            Get
                Return ResourceManager.GetString("T12798", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12799() As String
            Get
                Return ResourceManager.GetString("T12799", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T128() As String
            Get
                Return ResourceManager.GetString("T128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1280() As String
            Get
                Return ResourceManager.GetString("T1280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12800() As String
            Get
                Return ResourceManager.GetString("T12800", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12801() As String
            Get
                Return ResourceManager.GetString("T12801", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12802() As String
            Get
                Return ResourceManager.GetString("T12802", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12803() As String
            Get
                Return ResourceManager.GetString("T12803", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12804() As String
            Get
                Return ResourceManager.GetString("T12804", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12805() As String
            Get
                Return ResourceManager.GetString("T12805", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12806() As String
            Get
                Return ResourceManager.GetString("T12806", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12807() As String
            Get
                Return ResourceManager.GetString("T12807", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12808() As String
            Get
                Return ResourceManager.GetString("T12808", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12809() As String
            Get
                Return ResourceManager.GetString("T12809", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1281() As String
            Get
                Return ResourceManager.GetString("T1281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12810() As String
            Get
                Return ResourceManager.GetString("T12810", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12811() As String
            Get
                Return ResourceManager.GetString("T12811", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12812() As String
            Get
                Return ResourceManager.GetString("T12812", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12813() As String
            Get
                Return ResourceManager.GetString("T12813", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12814() As String
            Get
                Return ResourceManager.GetString("T12814", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12815() As String
            Get
                Return ResourceManager.GetString("T12815", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12816() As String
            Get
                Return ResourceManager.GetString("T12816", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12817() As String
            Get
                Return ResourceManager.GetString("T12817", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12818() As String
            Get
                Return ResourceManager.GetString("T12818", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12819() As String
            Get
                Return ResourceManager.GetString("T12819", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1282() As String
            Get
                Return ResourceManager.GetString("T1282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12820() As String
            Get
                Return ResourceManager.GetString("T12820", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12821() As String
            Get
                Return ResourceManager.GetString("T12821", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12822() As String
            Get
                Return ResourceManager.GetString("T12822", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12823() As String
            Get
                Return ResourceManager.GetString("T12823", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12824() As String
            Get
                Return ResourceManager.GetString("T12824", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12825() As String
            Get
                Return ResourceManager.GetString("T12825", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12826() As String
            Get
                Return ResourceManager.GetString("T12826", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12827() As String
            Get
                Return ResourceManager.GetString("T12827", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12828() As String
            Get
                Return ResourceManager.GetString("T12828", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12829() As String
            Get
                Return ResourceManager.GetString("T12829", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1283() As String
            Get
                Return ResourceManager.GetString("T1283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12830() As String
            Get
                Return ResourceManager.GetString("T12830", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12831() As String
            Get
                Return ResourceManager.GetString("T12831", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12832() As String
            Get
                Return ResourceManager.GetString("T12832", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12833() As String
            Get
                Return ResourceManager.GetString("T12833", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12834() As String
            Get
                Return ResourceManager.GetString("T12834", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12835() As String
            Get
                Return ResourceManager.GetString("T12835", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12836() As String
            Get
                Return ResourceManager.GetString("T12836", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12837() As String
            Get
                Return ResourceManager.GetString("T12837", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12838() As String
            Get
                Return ResourceManager.GetString("T12838", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12839() As String
            Get
                Return ResourceManager.GetString("T12839", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1284() As String
            Get
                Return ResourceManager.GetString("T1284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12840() As String
            Get
                Return ResourceManager.GetString("T12840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12841() As String
            Get
                Return ResourceManager.GetString("T12841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12842() As String
            Get
                Return ResourceManager.GetString("T12842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12843() As String
            Get
                Return ResourceManager.GetString("T12843", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12844() As String
            Get
                Return ResourceManager.GetString("T12844", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12845() As String
            Get
                Return ResourceManager.GetString("T12845", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12846() As String
            Get
                Return ResourceManager.GetString("T12846", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12847() As String
            Get
                Return ResourceManager.GetString("T12847", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12848() As String
            Get
                Return ResourceManager.GetString("T12848", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12849() As String
            Get
                Return ResourceManager.GetString("T12849", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1285() As String
            Get
                Return ResourceManager.GetString("T1285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12850() As String
            Get
                Return ResourceManager.GetString("T12850", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12851() As String
            Get
                Return ResourceManager.GetString("T12851", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12852() As String
            Get
                Return ResourceManager.GetString("T12852", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12853() As String
            Get
                Return ResourceManager.GetString("T12853", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12854() As String
            Get
                Return ResourceManager.GetString("T12854", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12855() As String
            Get
                Return ResourceManager.GetString("T12855", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12856() As String
            Get
                Return ResourceManager.GetString("T12856", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12857() As String
            Get
                Return ResourceManager.GetString("T12857", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12858() As String
            Get
                Return ResourceManager.GetString("T12858", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12859() As String
            Get
                Return ResourceManager.GetString("T12859", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1286() As String
            Get
                Return ResourceManager.GetString("T1286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12860() As String
            Get
                Return ResourceManager.GetString("T12860", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12861() As String
            Get
                Return ResourceManager.GetString("T12861", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12862() As String
            Get
                Return ResourceManager.GetString("T12862", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12863() As String
            Get
                Return ResourceManager.GetString("T12863", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12864() As String
            Get
                Return ResourceManager.GetString("T12864", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12865() As String
            Get
                Return ResourceManager.GetString("T12865", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12866() As String
            Get
                Return ResourceManager.GetString("T12866", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12867() As String
            Get
                Return ResourceManager.GetString("T12867", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12868() As String
            Get
                Return ResourceManager.GetString("T12868", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12869() As String
            Get
                Return ResourceManager.GetString("T12869", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1287() As String
            Get
                Return ResourceManager.GetString("T1287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12870() As String
            Get
                Return ResourceManager.GetString("T12870", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12871() As String
            Get
                Return ResourceManager.GetString("T12871", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12872() As String
            Get
                Return ResourceManager.GetString("T12872", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12873() As String
            Get
                Return ResourceManager.GetString("T12873", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12874() As String
            Get
                Return ResourceManager.GetString("T12874", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12875() As String
            Get
                Return ResourceManager.GetString("T12875", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12876() As String
            Get
                Return ResourceManager.GetString("T12876", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12877() As String
            Get
                Return ResourceManager.GetString("T12877", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12878() As String
            Get
                Return ResourceManager.GetString("T12878", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T12879() As String
            Get
                Return ResourceManager.GetString("T12879", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1288() As String
            Get
                Return ResourceManager.GetString("T1288", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
