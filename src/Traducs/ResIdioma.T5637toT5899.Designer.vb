Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T5637() As String
            Get
                Return ResourceManager.GetString("T5637", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5638() As String
            Get
                Return ResourceManager.GetString("T5638", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5639() As String
            Get
                Return ResourceManager.GetString("T5639", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T564() As String
            Get
                Return ResourceManager.GetString("T564", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5640() As String
            Get
                Return ResourceManager.GetString("T5640", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5641() As String
            Get
                Return ResourceManager.GetString("T5641", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5642() As String
            Get
                Return ResourceManager.GetString("T5642", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5643() As String
            Get
                Return ResourceManager.GetString("T5643", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5644() As String
            Get
                Return ResourceManager.GetString("T5644", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5645() As String
            Get
                Return ResourceManager.GetString("T5645", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5646() As String
            Get
                Return ResourceManager.GetString("T5646", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5647() As String
            Get
                Return ResourceManager.GetString("T5647", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5648() As String
            Get
                Return ResourceManager.GetString("T5648", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5649() As String
            Get
                Return ResourceManager.GetString("T5649", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T565() As String
            Get
                Return ResourceManager.GetString("T565", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5650() As String
            Get
                Return ResourceManager.GetString("T5650", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5651() As String
            Get
                Return ResourceManager.GetString("T5651", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5652() As String
            Get
                Return ResourceManager.GetString("T5652", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5653() As String
            Get
                Return ResourceManager.GetString("T5653", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5654() As String
            Get
                Return ResourceManager.GetString("T5654", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5655() As String
            Get
                Return ResourceManager.GetString("T5655", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5656() As String
            Get
                Return ResourceManager.GetString("T5656", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5657() As String
            Get
                Return ResourceManager.GetString("T5657", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5658() As String
            Get
                Return ResourceManager.GetString("T5658", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5659() As String
            Get
                Return ResourceManager.GetString("T5659", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T566() As String
            Get
                Return ResourceManager.GetString("T566", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5660() As String
            Get
                Return ResourceManager.GetString("T5660", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5661() As String
            Get
                Return ResourceManager.GetString("T5661", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5662() As String
            Get
                Return ResourceManager.GetString("T5662", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5663() As String
            Get
                Return ResourceManager.GetString("T5663", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5664() As String
            Get
                Return ResourceManager.GetString("T5664", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5665() As String
            Get
                Return ResourceManager.GetString("T5665", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5666() As String
            Get
                Return ResourceManager.GetString("T5666", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5667() As String
            Get
                Return ResourceManager.GetString("T5667", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5668() As String
            Get
                Return ResourceManager.GetString("T5668", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5669() As String
            Get
                Return ResourceManager.GetString("T5669", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T567() As String
            Get
                Return ResourceManager.GetString("T567", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5670() As String
            Get
                Return ResourceManager.GetString("T5670", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5671() As String
            Get
                Return ResourceManager.GetString("T5671", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5672() As String
            Get
                Return ResourceManager.GetString("T5672", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5673() As String
            Get
                Return ResourceManager.GetString("T5673", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5674() As String
            Get
                Return ResourceManager.GetString("T5674", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5675() As String
            Get
                Return ResourceManager.GetString("T5675", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5676() As String
            Get
                Return ResourceManager.GetString("T5676", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5677() As String
            Get
                Return ResourceManager.GetString("T5677", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5678() As String
            Get
                Return ResourceManager.GetString("T5678", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5679() As String
            Get
                Return ResourceManager.GetString("T5679", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T568() As String
            Get
                Return ResourceManager.GetString("T568", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5680() As String
            Get
                Return ResourceManager.GetString("T5680", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5681() As String
            Get
                Return ResourceManager.GetString("T5681", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5682() As String
            Get
                Return ResourceManager.GetString("T5682", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5683() As String
            Get
                Return ResourceManager.GetString("T5683", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5684() As String
            Get
                Return ResourceManager.GetString("T5684", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5685() As String
            Get
                Return ResourceManager.GetString("T5685", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5686() As String
            Get
                Return ResourceManager.GetString("T5686", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5687() As String
            Get
                Return ResourceManager.GetString("T5687", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5688() As String
            Get
                Return ResourceManager.GetString("T5688", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5689() As String
            Get
                Return ResourceManager.GetString("T5689", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T569() As String
            Get
                Return ResourceManager.GetString("T569", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5690() As String
            Get
                Return ResourceManager.GetString("T5690", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5691() As String
            Get
                Return ResourceManager.GetString("T5691", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5692() As String
            Get
                Return ResourceManager.GetString("T5692", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5693() As String
            Get
                Return ResourceManager.GetString("T5693", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5694() As String
            Get
                Return ResourceManager.GetString("T5694", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5695() As String
            Get
                Return ResourceManager.GetString("T5695", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5696() As String
            Get
                Return ResourceManager.GetString("T5696", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5697() As String
            Get
                Return ResourceManager.GetString("T5697", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5698() As String
            Get
                Return ResourceManager.GetString("T5698", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5699() As String
            Get
                Return ResourceManager.GetString("T5699", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T570() As String
            Get
                Return ResourceManager.GetString("T570", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5700() As String
            Get
                Return ResourceManager.GetString("T5700", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5701() As String
            Get
                Return ResourceManager.GetString("T5701", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5702() As String
            Get
                Return ResourceManager.GetString("T5702", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5703() As String
            Get
                Return ResourceManager.GetString("T5703", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5704() As String
            Get
                Return ResourceManager.GetString("T5704", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5705() As String
            Get
                Return ResourceManager.GetString("T5705", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5706() As String
            Get
                Return ResourceManager.GetString("T5706", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5707() As String
            Get
                Return ResourceManager.GetString("T5707", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5708() As String
            Get
                Return ResourceManager.GetString("T5708", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5709() As String
            Get
                Return ResourceManager.GetString("T5709", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T571() As String
            Get
                Return ResourceManager.GetString("T571", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5710() As String
            Get
                Return ResourceManager.GetString("T5710", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5711() As String
            Get
                Return ResourceManager.GetString("T5711", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5712() As String
            Get
                Return ResourceManager.GetString("T5712", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5713() As String
            Get
                Return ResourceManager.GetString("T5713", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5714() As String
            Get
                Return ResourceManager.GetString("T5714", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5715() As String
            Get
                Return ResourceManager.GetString("T5715", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5716() As String
            Get
                Return ResourceManager.GetString("T5716", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5717() As String
            Get
                Return ResourceManager.GetString("T5717", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5718() As String
            Get
                Return ResourceManager.GetString("T5718", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5719() As String
            Get
                Return ResourceManager.GetString("T5719", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T572() As String
            Get
                Return ResourceManager.GetString("T572", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5720() As String
            Get
                Return ResourceManager.GetString("T5720", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5721() As String
            Get
                Return ResourceManager.GetString("T5721", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5722() As String
            Get
                Return ResourceManager.GetString("T5722", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5723() As String
            Get
                Return ResourceManager.GetString("T5723", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5724() As String
            Get
                Return ResourceManager.GetString("T5724", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5725() As String
            Get
                Return ResourceManager.GetString("T5725", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5726() As String
            Get
                Return ResourceManager.GetString("T5726", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5727() As String
            Get
                Return ResourceManager.GetString("T5727", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5728() As String
            Get
                Return ResourceManager.GetString("T5728", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5729() As String
            Get
                Return ResourceManager.GetString("T5729", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T573() As String
            Get
                Return ResourceManager.GetString("T573", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5730() As String
            Get
                Return ResourceManager.GetString("T5730", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5731() As String
            Get
                Return ResourceManager.GetString("T5731", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5732() As String
            Get
                Return ResourceManager.GetString("T5732", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5733() As String
            Get
                Return ResourceManager.GetString("T5733", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5734() As String
            Get
                Return ResourceManager.GetString("T5734", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5735() As String
            Get
                Return ResourceManager.GetString("T5735", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5736() As String
            Get
                Return ResourceManager.GetString("T5736", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5737() As String
            Get
                Return ResourceManager.GetString("T5737", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5738() As String
            Get
                Return ResourceManager.GetString("T5738", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5739() As String
            Get
                Return ResourceManager.GetString("T5739", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5740() As String
            Get
                Return ResourceManager.GetString("T5740", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5741() As String
            Get
                Return ResourceManager.GetString("T5741", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5742() As String
            Get
                Return ResourceManager.GetString("T5742", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5743() As String
            Get
                Return ResourceManager.GetString("T5743", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5744() As String
            Get
                Return ResourceManager.GetString("T5744", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5745() As String
            Get
                Return ResourceManager.GetString("T5745", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5746() As String
            Get
                Return ResourceManager.GetString("T5746", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5747() As String
            Get
                Return ResourceManager.GetString("T5747", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5748() As String
            Get
                Return ResourceManager.GetString("T5748", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5749() As String
            Get
                Return ResourceManager.GetString("T5749", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T575() As String
            Get
                Return ResourceManager.GetString("T575", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5750() As String
            Get
                Return ResourceManager.GetString("T5750", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5751() As String
            Get
                Return ResourceManager.GetString("T5751", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5752() As String
            Get
                Return ResourceManager.GetString("T5752", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5753() As String
            Get
                Return ResourceManager.GetString("T5753", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5754() As String
            Get
                Return ResourceManager.GetString("T5754", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5755() As String
            Get
                Return ResourceManager.GetString("T5755", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5756() As String
            Get
                Return ResourceManager.GetString("T5756", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5757() As String
            Get
                Return ResourceManager.GetString("T5757", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5758() As String
            Get
                Return ResourceManager.GetString("T5758", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5759() As String
            Get
                Return ResourceManager.GetString("T5759", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T576() As String
            Get
                Return ResourceManager.GetString("T576", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5760() As String
            Get
                Return ResourceManager.GetString("T5760", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5761() As String
            Get
                Return ResourceManager.GetString("T5761", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5762() As String
            Get
                Return ResourceManager.GetString("T5762", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5763() As String
            Get
                Return ResourceManager.GetString("T5763", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5764() As String
            Get
                Return ResourceManager.GetString("T5764", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5765() As String
            Get
                Return ResourceManager.GetString("T5765", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5766() As String
            Get
                Return ResourceManager.GetString("T5766", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5767() As String
            Get
                Return ResourceManager.GetString("T5767", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5768() As String
            Get
                Return ResourceManager.GetString("T5768", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5769() As String
            Get
                Return ResourceManager.GetString("T5769", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T577() As String
            Get
                Return ResourceManager.GetString("T577", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5770() As String
            Get
                Return ResourceManager.GetString("T5770", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5771() As String
            Get
                Return ResourceManager.GetString("T5771", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5772() As String
            Get
                Return ResourceManager.GetString("T5772", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5773() As String
            Get
                Return ResourceManager.GetString("T5773", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5774() As String
            Get
                Return ResourceManager.GetString("T5774", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5775() As String
            Get
                Return ResourceManager.GetString("T5775", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5776() As String
            Get
                Return ResourceManager.GetString("T5776", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5777() As String
            Get
                Return ResourceManager.GetString("T5777", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5778() As String
            Get
                Return ResourceManager.GetString("T5778", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5779() As String
            Get
                Return ResourceManager.GetString("T5779", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T578() As String
            Get
                Return ResourceManager.GetString("T578", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5780() As String
            Get
                Return ResourceManager.GetString("T5780", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5781() As String
            Get
                Return ResourceManager.GetString("T5781", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5782() As String
            Get
                Return ResourceManager.GetString("T5782", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5783() As String
            Get
                Return ResourceManager.GetString("T5783", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5784() As String
            Get
                Return ResourceManager.GetString("T5784", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5785() As String
            Get
                Return ResourceManager.GetString("T5785", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5786() As String
            Get
                Return ResourceManager.GetString("T5786", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5787() As String
            Get
                Return ResourceManager.GetString("T5787", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5788() As String
            Get
                Return ResourceManager.GetString("T5788", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5789() As String
            Get
                Return ResourceManager.GetString("T5789", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T579() As String
            Get
                Return ResourceManager.GetString("T579", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5790() As String
            Get
                Return ResourceManager.GetString("T5790", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5791() As String
            Get
                Return ResourceManager.GetString("T5791", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5792() As String
            Get
                Return ResourceManager.GetString("T5792", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5793() As String
            Get
                Return ResourceManager.GetString("T5793", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5794() As String
            Get
                Return ResourceManager.GetString("T5794", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5795() As String
            Get
                Return ResourceManager.GetString("T5795", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5796() As String
            Get
                Return ResourceManager.GetString("T5796", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5797() As String
            Get
                Return ResourceManager.GetString("T5797", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5798() As String
            Get
                Return ResourceManager.GetString("T5798", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5799() As String
            Get
                Return ResourceManager.GetString("T5799", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T58() As String
            Get
                Return ResourceManager.GetString("T58", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T580() As String
            Get
                Return ResourceManager.GetString("T580", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5800() As String
            Get
                Return ResourceManager.GetString("T5800", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5801() As String
            Get
                Return ResourceManager.GetString("T5801", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5802() As String
            Get
                Return ResourceManager.GetString("T5802", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5804() As String
            Get
                Return ResourceManager.GetString("T5804", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5805() As String
            Get
                Return ResourceManager.GetString("T5805", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5806() As String
            Get
                Return ResourceManager.GetString("T5806", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5807() As String
            Get
                Return ResourceManager.GetString("T5807", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5808() As String
            Get
                Return ResourceManager.GetString("T5808", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5809() As String
            Get
                Return ResourceManager.GetString("T5809", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T581() As String
            Get
                Return ResourceManager.GetString("T581", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5810() As String
            Get
                Return ResourceManager.GetString("T5810", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5811() As String
            Get
                Return ResourceManager.GetString("T5811", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5812() As String
            Get
                Return ResourceManager.GetString("T5812", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5813() As String
            Get
                Return ResourceManager.GetString("T5813", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5814() As String
            Get
                Return ResourceManager.GetString("T5814", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5815() As String
            Get
                Return ResourceManager.GetString("T5815", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5816() As String
            Get
                Return ResourceManager.GetString("T5816", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5817() As String
            Get
                Return ResourceManager.GetString("T5817", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5818() As String
            Get
                Return ResourceManager.GetString("T5818", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5819() As String
            Get
                Return ResourceManager.GetString("T5819", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5820() As String
            Get
                Return ResourceManager.GetString("T5820", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5821() As String
            Get
                Return ResourceManager.GetString("T5821", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5822() As String
            Get
                Return ResourceManager.GetString("T5822", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5823() As String
            Get
                Return ResourceManager.GetString("T5823", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5824() As String
            Get
                Return ResourceManager.GetString("T5824", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5825() As String
            Get
                Return ResourceManager.GetString("T5825", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5826() As String
            Get
                Return ResourceManager.GetString("T5826", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5827() As String
            Get
                Return ResourceManager.GetString("T5827", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5828() As String
            Get
                Return ResourceManager.GetString("T5828", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5829() As String
            Get
                Return ResourceManager.GetString("T5829", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T583() As String
            Get
                Return ResourceManager.GetString("T583", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5830() As String
            Get
                Return ResourceManager.GetString("T5830", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5831() As String
            Get
                Return ResourceManager.GetString("T5831", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5832() As String
            Get
                Return ResourceManager.GetString("T5832", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5833() As String
            Get
                Return ResourceManager.GetString("T5833", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5834() As String
            Get
                Return ResourceManager.GetString("T5834", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5835() As String
            Get
                Return ResourceManager.GetString("T5835", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5836() As String
            Get
                Return ResourceManager.GetString("T5836", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5837() As String
            Get
                Return ResourceManager.GetString("T5837", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5838() As String
            Get
                Return ResourceManager.GetString("T5838", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5839() As String
            Get
                Return ResourceManager.GetString("T5839", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T584() As String
            Get
                Return ResourceManager.GetString("T584", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5840() As String
            Get
                Return ResourceManager.GetString("T5840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5841() As String
            Get
                Return ResourceManager.GetString("T5841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5842() As String
            Get
                Return ResourceManager.GetString("T5842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5843() As String
            Get
                Return ResourceManager.GetString("T5843", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5844() As String
            Get
                Return ResourceManager.GetString("T5844", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5845() As String
            Get
                Return ResourceManager.GetString("T5845", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5846() As String
            Get
                Return ResourceManager.GetString("T5846", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5847() As String
            Get
                Return ResourceManager.GetString("T5847", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5848() As String
            Get
                Return ResourceManager.GetString("T5848", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5849() As String
            Get
                Return ResourceManager.GetString("T5849", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T585() As String
            Get
                Return ResourceManager.GetString("T585", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5850() As String
            Get
                Return ResourceManager.GetString("T5850", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5851() As String
            Get
                Return ResourceManager.GetString("T5851", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5852() As String
            Get
                Return ResourceManager.GetString("T5852", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5853() As String
            Get
                Return ResourceManager.GetString("T5853", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5854() As String
            Get
                Return ResourceManager.GetString("T5854", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5855() As String
            Get
                Return ResourceManager.GetString("T5855", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5856() As String
            Get
                Return ResourceManager.GetString("T5856", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5857() As String
            Get
                Return ResourceManager.GetString("T5857", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5858() As String
            Get
                Return ResourceManager.GetString("T5858", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5859() As String
            Get
                Return ResourceManager.GetString("T5859", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T586() As String
            Get
                Return ResourceManager.GetString("T586", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5860() As String
            Get
                Return ResourceManager.GetString("T5860", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5861() As String
            Get
                Return ResourceManager.GetString("T5861", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5862() As String
            Get
                Return ResourceManager.GetString("T5862", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5863() As String
            Get
                Return ResourceManager.GetString("T5863", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5864() As String
            Get
                Return ResourceManager.GetString("T5864", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5865() As String
            Get
                Return ResourceManager.GetString("T5865", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5866() As String
            Get
                Return ResourceManager.GetString("T5866", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5867() As String
            Get
                Return ResourceManager.GetString("T5867", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5868() As String
            Get
                Return ResourceManager.GetString("T5868", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5869() As String
            Get
                Return ResourceManager.GetString("T5869", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T587() As String
            Get
                Return ResourceManager.GetString("T587", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5870() As String
            Get
                Return ResourceManager.GetString("T5870", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5871() As String
            Get
                Return ResourceManager.GetString("T5871", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5872() As String
            Get
                Return ResourceManager.GetString("T5872", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5873() As String
            Get
                Return ResourceManager.GetString("T5873", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5874() As String
            Get
                Return ResourceManager.GetString("T5874", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5875() As String
            Get
                Return ResourceManager.GetString("T5875", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5876() As String
            Get
                Return ResourceManager.GetString("T5876", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5877() As String
            Get
                Return ResourceManager.GetString("T5877", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5878() As String
            Get
                Return ResourceManager.GetString("T5878", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5879() As String
            Get
                Return ResourceManager.GetString("T5879", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T588() As String
            Get
                Return ResourceManager.GetString("T588", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5880() As String
            Get
                Return ResourceManager.GetString("T5880", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5881() As String
            Get
                Return ResourceManager.GetString("T5881", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5882() As String
            Get
                Return ResourceManager.GetString("T5882", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5883() As String
            Get
                Return ResourceManager.GetString("T5883", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5884() As String
            Get
                Return ResourceManager.GetString("T5884", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5885() As String
            Get
                Return ResourceManager.GetString("T5885", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5886() As String
            Get
                Return ResourceManager.GetString("T5886", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5887() As String
            Get
                Return ResourceManager.GetString("T5887", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5888() As String
            Get
                Return ResourceManager.GetString("T5888", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5889() As String
            Get
                Return ResourceManager.GetString("T5889", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T589() As String
            Get
                Return ResourceManager.GetString("T589", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5890() As String
            Get
                Return ResourceManager.GetString("T5890", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5891() As String
            Get
                Return ResourceManager.GetString("T5891", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5892() As String
            Get
                Return ResourceManager.GetString("T5892", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5893() As String
            Get
                Return ResourceManager.GetString("T5893", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5894() As String
            Get
                Return ResourceManager.GetString("T5894", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5895() As String
            Get
                Return ResourceManager.GetString("T5895", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5896() As String
            Get
                Return ResourceManager.GetString("T5896", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5897() As String
            Get
                Return ResourceManager.GetString("T5897", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5898() As String
            Get
                Return ResourceManager.GetString("T5898", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5899() As String
            Get
                Return ResourceManager.GetString("T5899", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
