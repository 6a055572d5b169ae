Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T59() As String
            Get
                Return ResourceManager.GetString("T59", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T590() As String
            Get
                Return ResourceManager.GetString("T590", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5900() As String
            Get
                Return ResourceManager.GetString("T5900", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5901() As String
            Get
                Return ResourceManager.GetString("T5901", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5902() As String
            Get
                Return ResourceManager.GetString("T5902", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5903() As String
            Get
                Return ResourceManager.GetString("T5903", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5904() As String
            Get
                Return ResourceManager.GetString("T5904", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5905() As String
            Get
                Return ResourceManager.GetString("T5905", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5906() As String
            Get
                Return ResourceManager.GetString("T5906", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5907() As String
            Get
                Return ResourceManager.GetString("T5907", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5908() As String
            Get
                Return ResourceManager.GetString("T5908", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5909() As String
            Get
                Return ResourceManager.GetString("T5909", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5910() As String
            Get
                Return ResourceManager.GetString("T5910", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5911() As String
            Get
                Return ResourceManager.GetString("T5911", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5912() As String
            Get
                Return ResourceManager.GetString("T5912", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5913() As String
            Get
                Return ResourceManager.GetString("T5913", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5914() As String
            Get
                Return ResourceManager.GetString("T5914", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5915() As String
            Get
                Return ResourceManager.GetString("T5915", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5916() As String
            Get
                Return ResourceManager.GetString("T5916", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5917() As String
            Get
                Return ResourceManager.GetString("T5917", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5918() As String
            Get
                Return ResourceManager.GetString("T5918", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5919() As String
            Get
                Return ResourceManager.GetString("T5919", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5920() As String
            Get
                Return ResourceManager.GetString("T5920", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5921() As String
            Get
                Return ResourceManager.GetString("T5921", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5922() As String
            Get
                Return ResourceManager.GetString("T5922", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5923() As String
            Get
                Return ResourceManager.GetString("T5923", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5924() As String
            Get
                Return ResourceManager.GetString("T5924", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5925() As String
            Get
                Return ResourceManager.GetString("T5925", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5926() As String
            Get
                Return ResourceManager.GetString("T5926", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5927() As String
            Get
                Return ResourceManager.GetString("T5927", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5928() As String
            Get
                Return ResourceManager.GetString("T5928", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5929() As String
            Get
                Return ResourceManager.GetString("T5929", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5930() As String
            Get
                Return ResourceManager.GetString("T5930", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5931() As String
            Get
                Return ResourceManager.GetString("T5931", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5932() As String
            Get
                Return ResourceManager.GetString("T5932", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5933() As String
            Get
                Return ResourceManager.GetString("T5933", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5934() As String
            Get
                Return ResourceManager.GetString("T5934", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5935() As String
            Get
                Return ResourceManager.GetString("T5935", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5936() As String
            Get
                Return ResourceManager.GetString("T5936", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5937() As String
            Get
                Return ResourceManager.GetString("T5937", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5938() As String
            Get
                Return ResourceManager.GetString("T5938", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5939() As String
            Get
                Return ResourceManager.GetString("T5939", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5940() As String
            Get
                Return ResourceManager.GetString("T5940", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5941() As String
            Get
                Return ResourceManager.GetString("T5941", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5942() As String
            Get
                Return ResourceManager.GetString("T5942", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5943() As String
            Get
                Return ResourceManager.GetString("T5943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5944() As String
            Get
                Return ResourceManager.GetString("T5944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5945() As String
            Get
                Return ResourceManager.GetString("T5945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5946() As String
            Get
                Return ResourceManager.GetString("T5946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5947() As String
            Get
                Return ResourceManager.GetString("T5947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5948() As String
            Get
                Return ResourceManager.GetString("T5948", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5949() As String
            Get
                Return ResourceManager.GetString("T5949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T595() As String
            Get
                Return ResourceManager.GetString("T595", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5950() As String
            Get
                Return ResourceManager.GetString("T5950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5951() As String
            Get
                Return ResourceManager.GetString("T5951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5952() As String
            Get
                Return ResourceManager.GetString("T5952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5953() As String
            Get
                Return ResourceManager.GetString("T5953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5954() As String
            Get
                Return ResourceManager.GetString("T5954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5955() As String
            Get
                Return ResourceManager.GetString("T5955", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5956() As String
            Get
                Return ResourceManager.GetString("T5956", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5957() As String
            Get
                Return ResourceManager.GetString("T5957", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5958() As String
            Get
                Return ResourceManager.GetString("T5958", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5959() As String
            Get
                Return ResourceManager.GetString("T5959", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T596() As String
            Get
                Return ResourceManager.GetString("T596", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5960() As String
            Get
                Return ResourceManager.GetString("T5960", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5961() As String
            Get
                Return ResourceManager.GetString("T5961", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5962() As String
            Get
                Return ResourceManager.GetString("T5962", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5963() As String
            Get
                Return ResourceManager.GetString("T5963", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5964() As String
            Get
                Return ResourceManager.GetString("T5964", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5965() As String
            Get
                Return ResourceManager.GetString("T5965", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5966() As String
            Get
                Return ResourceManager.GetString("T5966", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5967() As String
            Get
                Return ResourceManager.GetString("T5967", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5968() As String
            Get
                Return ResourceManager.GetString("T5968", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5969() As String
            Get
                Return ResourceManager.GetString("T5969", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T597() As String
            Get
                Return ResourceManager.GetString("T597", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5970() As String
            Get
                Return ResourceManager.GetString("T5970", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5971() As String
            Get
                Return ResourceManager.GetString("T5971", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5972() As String
            Get
                Return ResourceManager.GetString("T5972", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5973() As String
            Get
                Return ResourceManager.GetString("T5973", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5974() As String
            Get
                Return ResourceManager.GetString("T5974", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5975() As String
            Get
                Return ResourceManager.GetString("T5975", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5976() As String
            Get
                Return ResourceManager.GetString("T5976", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5977() As String
            Get
                Return ResourceManager.GetString("T5977", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5978() As String
            Get
                Return ResourceManager.GetString("T5978", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5979() As String
            Get
                Return ResourceManager.GetString("T5979", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T598() As String
            Get
                Return ResourceManager.GetString("T598", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5980() As String
            Get
                Return ResourceManager.GetString("T5980", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5981() As String
            Get
                Return ResourceManager.GetString("T5981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5982() As String
            Get
                Return ResourceManager.GetString("T5982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5983() As String
            Get
                Return ResourceManager.GetString("T5983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5984() As String
            Get
                Return ResourceManager.GetString("T5984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5985() As String
            Get
                Return ResourceManager.GetString("T5985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5986() As String
            Get
                Return ResourceManager.GetString("T5986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5987() As String
            Get
                Return ResourceManager.GetString("T5987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5988() As String
            Get
                Return ResourceManager.GetString("T5988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5989() As String
            Get
                Return ResourceManager.GetString("T5989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T599() As String
            Get
                Return ResourceManager.GetString("T599", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5990() As String
            Get
                Return ResourceManager.GetString("T5990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5991() As String
            Get
                Return ResourceManager.GetString("T5991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5992() As String
            Get
                Return ResourceManager.GetString("T5992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5993() As String
            Get
                Return ResourceManager.GetString("T5993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5994() As String
            Get
                Return ResourceManager.GetString("T5994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5995() As String
            Get
                Return ResourceManager.GetString("T5995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5996() As String
            Get
                Return ResourceManager.GetString("T5996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5997() As String
            Get
                Return ResourceManager.GetString("T5997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5998() As String
            Get
                Return ResourceManager.GetString("T5998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5999() As String
            Get
                Return ResourceManager.GetString("T5999", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6() As String
            Get
                Return ResourceManager.GetString("T6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T60() As String
            Get
                Return ResourceManager.GetString("T60", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T600() As String
            Get
                Return ResourceManager.GetString("T600", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6000() As String
            Get
                Return ResourceManager.GetString("T6000", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6001() As String
            Get
                Return ResourceManager.GetString("T6001", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6002() As String
            Get
                Return ResourceManager.GetString("T6002", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6003() As String
            Get
                Return ResourceManager.GetString("T6003", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6004() As String
            Get
                Return ResourceManager.GetString("T6004", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6005() As String
            Get
                Return ResourceManager.GetString("T6005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6006() As String
            Get
                Return ResourceManager.GetString("T6006", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6007() As String
            Get
                Return ResourceManager.GetString("T6007", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6008() As String
            Get
                Return ResourceManager.GetString("T6008", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6009() As String
            Get
                Return ResourceManager.GetString("T6009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T601() As String
            Get
                Return ResourceManager.GetString("T601", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6010() As String
            Get
                Return ResourceManager.GetString("T6010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6011() As String
            Get
                Return ResourceManager.GetString("T6011", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6012() As String
            Get
                Return ResourceManager.GetString("T6012", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6013() As String
            Get
                Return ResourceManager.GetString("T6013", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6014() As String
            Get
                Return ResourceManager.GetString("T6014", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6015() As String
            Get
                Return ResourceManager.GetString("T6015", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6016() As String
            Get
                Return ResourceManager.GetString("T6016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6017() As String
            Get
                Return ResourceManager.GetString("T6017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6018() As String
            Get
                Return ResourceManager.GetString("T6018", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6019() As String
            Get
                Return ResourceManager.GetString("T6019", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T602() As String
            Get
                Return ResourceManager.GetString("T602", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6020() As String
            Get
                Return ResourceManager.GetString("T6020", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6021() As String
            Get
                Return ResourceManager.GetString("T6021", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6022() As String
            Get
                Return ResourceManager.GetString("T6022", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6023() As String
            Get
                Return ResourceManager.GetString("T6023", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6024() As String
            Get
                Return ResourceManager.GetString("T6024", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6025() As String
            Get
                Return ResourceManager.GetString("T6025", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6026() As String
            Get
                Return ResourceManager.GetString("T6026", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6027() As String
            Get
                Return ResourceManager.GetString("T6027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6028() As String
            Get
                Return ResourceManager.GetString("T6028", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6029() As String
            Get
                Return ResourceManager.GetString("T6029", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T603() As String
            Get
                Return ResourceManager.GetString("T603", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6030() As String
            Get
                Return ResourceManager.GetString("T6030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6031() As String
            Get
                Return ResourceManager.GetString("T6031", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6032() As String
            Get
                Return ResourceManager.GetString("T6032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6033() As String
            Get
                Return ResourceManager.GetString("T6033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6034() As String
            Get
                Return ResourceManager.GetString("T6034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6035() As String
            Get
                Return ResourceManager.GetString("T6035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6036() As String
            Get
                Return ResourceManager.GetString("T6036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6037() As String
            Get
                Return ResourceManager.GetString("T6037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6038() As String
            Get
                Return ResourceManager.GetString("T6038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6039() As String
            Get
                Return ResourceManager.GetString("T6039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T604() As String
            Get
                Return ResourceManager.GetString("T604", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6040() As String
            Get
                Return ResourceManager.GetString("T6040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6041() As String
            Get
                Return ResourceManager.GetString("T6041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6042() As String
            Get
                Return ResourceManager.GetString("T6042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6043() As String
            Get
                Return ResourceManager.GetString("T6043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6044() As String
            Get
                Return ResourceManager.GetString("T6044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6045() As String
            Get
                Return ResourceManager.GetString("T6045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6046() As String
            Get
                Return ResourceManager.GetString("T6046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6047() As String
            Get
                Return ResourceManager.GetString("T6047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6048() As String
            Get
                Return ResourceManager.GetString("T6048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6049() As String
            Get
                Return ResourceManager.GetString("T6049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T605() As String
            Get
                Return ResourceManager.GetString("T605", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6050() As String
            Get
                Return ResourceManager.GetString("T6050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6051() As String
            Get
                Return ResourceManager.GetString("T6051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6052() As String
            Get
                Return ResourceManager.GetString("T6052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6053() As String
            Get
                Return ResourceManager.GetString("T6053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6055() As String
            Get
                Return ResourceManager.GetString("T6055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6056() As String
            Get
                Return ResourceManager.GetString("T6056", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6057() As String
            Get
                Return ResourceManager.GetString("T6057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6058() As String
            Get
                Return ResourceManager.GetString("T6058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6059() As String
            Get
                Return ResourceManager.GetString("T6059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T606() As String
            Get
                Return ResourceManager.GetString("T606", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6060() As String
            Get
                Return ResourceManager.GetString("T6060", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6061() As String
            Get
                Return ResourceManager.GetString("T6061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6062() As String
            Get
                Return ResourceManager.GetString("T6062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6063() As String
            Get
                Return ResourceManager.GetString("T6063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6064() As String
            Get
                Return ResourceManager.GetString("T6064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6065() As String
            Get
                Return ResourceManager.GetString("T6065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6066() As String
            Get
                Return ResourceManager.GetString("T6066", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6067() As String
            Get
                Return ResourceManager.GetString("T6067", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6068() As String
            Get
                Return ResourceManager.GetString("T6068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6069() As String
            Get
                Return ResourceManager.GetString("T6069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T607() As String
            Get
                Return ResourceManager.GetString("T607", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6070() As String
            Get
                Return ResourceManager.GetString("T6070", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6071() As String
            Get
                Return ResourceManager.GetString("T6071", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6072() As String
            Get
                Return ResourceManager.GetString("T6072", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6073() As String
            Get
                Return ResourceManager.GetString("T6073", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6074() As String
            Get
                Return ResourceManager.GetString("T6074", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6075() As String
            Get
                Return ResourceManager.GetString("T6075", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6076() As String
            Get
                Return ResourceManager.GetString("T6076", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6077() As String
            Get
                Return ResourceManager.GetString("T6077", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6078() As String
            Get
                Return ResourceManager.GetString("T6078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6079() As String
            Get
                Return ResourceManager.GetString("T6079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T608() As String
            Get
                Return ResourceManager.GetString("T608", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6080() As String
            Get
                Return ResourceManager.GetString("T6080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6081() As String
            Get
                Return ResourceManager.GetString("T6081", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6082() As String
            Get
                Return ResourceManager.GetString("T6082", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6083() As String
            Get
                Return ResourceManager.GetString("T6083", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6084() As String
            Get
                Return ResourceManager.GetString("T6084", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6085() As String
            Get
                Return ResourceManager.GetString("T6085", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6086() As String
            Get
                Return ResourceManager.GetString("T6086", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6087() As String
            Get
                Return ResourceManager.GetString("T6087", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6088() As String
            Get
                Return ResourceManager.GetString("T6088", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6089() As String
            Get
                Return ResourceManager.GetString("T6089", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T609() As String
            Get
                Return ResourceManager.GetString("T609", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6090() As String
            Get
                Return ResourceManager.GetString("T6090", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6091() As String
            Get
                Return ResourceManager.GetString("T6091", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6092() As String
            Get
                Return ResourceManager.GetString("T6092", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6093() As String
            Get
                Return ResourceManager.GetString("T6093", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6094() As String
            Get
                Return ResourceManager.GetString("T6094", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6095() As String
            Get
                Return ResourceManager.GetString("T6095", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6096() As String
            Get
                Return ResourceManager.GetString("T6096", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6097() As String
            Get
                Return ResourceManager.GetString("T6097", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6098() As String
            Get
                Return ResourceManager.GetString("T6098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6099() As String
            Get
                Return ResourceManager.GetString("T6099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T61() As String
            Get
                Return ResourceManager.GetString("T61", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T610() As String
            Get
                Return ResourceManager.GetString("T610", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6100() As String
            Get
                Return ResourceManager.GetString("T6100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6101() As String
            Get
                Return ResourceManager.GetString("T6101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6102() As String
            Get
                Return ResourceManager.GetString("T6102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6103() As String
            Get
                Return ResourceManager.GetString("T6103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6104() As String
            Get
                Return ResourceManager.GetString("T6104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6105() As String
            Get
                Return ResourceManager.GetString("T6105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6106() As String
            Get
                Return ResourceManager.GetString("T6106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6107() As String
            Get
                Return ResourceManager.GetString("T6107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6108() As String
            Get
                Return ResourceManager.GetString("T6108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6109() As String
            Get
                Return ResourceManager.GetString("T6109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T611() As String
            Get
                Return ResourceManager.GetString("T611", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6110() As String
            Get
                Return ResourceManager.GetString("T6110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6111() As String
            Get
                Return ResourceManager.GetString("T6111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6112() As String
            Get
                Return ResourceManager.GetString("T6112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6113() As String
            Get
                Return ResourceManager.GetString("T6113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6114() As String
            Get
                Return ResourceManager.GetString("T6114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6115() As String
            Get
                Return ResourceManager.GetString("T6115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6116() As String
            Get
                Return ResourceManager.GetString("T6116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6117() As String
            Get
                Return ResourceManager.GetString("T6117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6118() As String
            Get
                Return ResourceManager.GetString("T6118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6119() As String
            Get
                Return ResourceManager.GetString("T6119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T612() As String
            Get
                Return ResourceManager.GetString("T612", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6120() As String
            Get
                Return ResourceManager.GetString("T6120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6121() As String
            Get
                Return ResourceManager.GetString("T6121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6122() As String
            Get
                Return ResourceManager.GetString("T6122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6123() As String
            Get
                Return ResourceManager.GetString("T6123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6124() As String
            Get
                Return ResourceManager.GetString("T6124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6125() As String
            Get
                Return ResourceManager.GetString("T6125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6126() As String
            Get
                Return ResourceManager.GetString("T6126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6127() As String
            Get
                Return ResourceManager.GetString("T6127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6128() As String
            Get
                Return ResourceManager.GetString("T6128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6129() As String
            Get
                Return ResourceManager.GetString("T6129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T613() As String
            Get
                Return ResourceManager.GetString("T613", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6130() As String
            Get
                Return ResourceManager.GetString("T6130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6131() As String
            Get
                Return ResourceManager.GetString("T6131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6132() As String
            Get
                Return ResourceManager.GetString("T6132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6133() As String
            Get
                Return ResourceManager.GetString("T6133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6134() As String
            Get
                Return ResourceManager.GetString("T6134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6135() As String
            Get
                Return ResourceManager.GetString("T6135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6136() As String
            Get
                Return ResourceManager.GetString("T6136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6137() As String
            Get
                Return ResourceManager.GetString("T6137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6138() As String
            Get
                Return ResourceManager.GetString("T6138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6139() As String
            Get
                Return ResourceManager.GetString("T6139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T614() As String
            Get
                Return ResourceManager.GetString("T614", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6140() As String
            Get
                Return ResourceManager.GetString("T6140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6141() As String
            Get
                Return ResourceManager.GetString("T6141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6142() As String
            Get
                Return ResourceManager.GetString("T6142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6143() As String
            Get
                Return ResourceManager.GetString("T6143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6144() As String
            Get
                Return ResourceManager.GetString("T6144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6145() As String
            Get
                Return ResourceManager.GetString("T6145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6146() As String
            Get
                Return ResourceManager.GetString("T6146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6147() As String
            Get
                Return ResourceManager.GetString("T6147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6148() As String
            Get
                Return ResourceManager.GetString("T6148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6149() As String
            Get
                Return ResourceManager.GetString("T6149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T615() As String
            Get
                Return ResourceManager.GetString("T615", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6150() As String
            Get
                Return ResourceManager.GetString("T6150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6151() As String
            Get
                Return ResourceManager.GetString("T6151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6152() As String
            Get
                Return ResourceManager.GetString("T6152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6153() As String
            Get
                Return ResourceManager.GetString("T6153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6154() As String
            Get
                Return ResourceManager.GetString("T6154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6155() As String
            Get
                Return ResourceManager.GetString("T6155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6156() As String
            Get
                Return ResourceManager.GetString("T6156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6157() As String
            Get
                Return ResourceManager.GetString("T6157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6158() As String
            Get
                Return ResourceManager.GetString("T6158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6159() As String
            Get
                Return ResourceManager.GetString("T6159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T616() As String
            Get
                Return ResourceManager.GetString("T616", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6160() As String
            Get
                Return ResourceManager.GetString("T6160", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
