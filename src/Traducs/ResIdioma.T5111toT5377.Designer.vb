Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T5111() As String
            Get
                Return ResourceManager.GetString("T5111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5112() As String
            Get
                Return ResourceManager.GetString("T5112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5113() As String
            Get
                Return ResourceManager.GetString("T5113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5114() As String
            Get
                Return ResourceManager.GetString("T5114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5115() As String
            Get
                Return ResourceManager.GetString("T5115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5116() As String
            Get
                Return ResourceManager.GetString("T5116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5117() As String
            Get
                Return ResourceManager.GetString("T5117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5118() As String
            Get
                Return ResourceManager.GetString("T5118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5119() As String
            Get
                Return ResourceManager.GetString("T5119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T512() As String
            Get
                Return ResourceManager.GetString("T512", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5120() As String
            Get
                Return ResourceManager.GetString("T5120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5121() As String
            Get
                Return ResourceManager.GetString("T5121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5122() As String
            Get
                Return ResourceManager.GetString("T5122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5123() As String
            Get
                Return ResourceManager.GetString("T5123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5124() As String
            Get
                Return ResourceManager.GetString("T5124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5125() As String
            Get
                Return ResourceManager.GetString("T5125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5126() As String
            Get
                Return ResourceManager.GetString("T5126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5127() As String
            Get
                Return ResourceManager.GetString("T5127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5128() As String
            Get
                Return ResourceManager.GetString("T5128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5129() As String
            Get
                Return ResourceManager.GetString("T5129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T513() As String
            Get
                Return ResourceManager.GetString("T513", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5130() As String
            Get
                Return ResourceManager.GetString("T5130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5131() As String
            Get
                Return ResourceManager.GetString("T5131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5132() As String
            Get
                Return ResourceManager.GetString("T5132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5133() As String
            Get
                Return ResourceManager.GetString("T5133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5134() As String
            Get
                Return ResourceManager.GetString("T5134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5135() As String
            Get
                Return ResourceManager.GetString("T5135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5136() As String
            Get
                Return ResourceManager.GetString("T5136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5137() As String
            Get
                Return ResourceManager.GetString("T5137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5138() As String
            Get
                Return ResourceManager.GetString("T5138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5139() As String
            Get
                Return ResourceManager.GetString("T5139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T514() As String
            Get
                Return ResourceManager.GetString("T514", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5140() As String
            Get
                Return ResourceManager.GetString("T5140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5141() As String
            Get
                Return ResourceManager.GetString("T5141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5142() As String
            Get
                Return ResourceManager.GetString("T5142", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5143() As String
            Get
                Return ResourceManager.GetString("T5143", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5144() As String
            Get
                Return ResourceManager.GetString("T5144", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5145() As String
            Get
                Return ResourceManager.GetString("T5145", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5146() As String
            Get
                Return ResourceManager.GetString("T5146", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5147() As String
            Get
                Return ResourceManager.GetString("T5147", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5148() As String
            Get
                Return ResourceManager.GetString("T5148", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5149() As String
            Get
                Return ResourceManager.GetString("T5149", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T515() As String
            Get
                Return ResourceManager.GetString("T515", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5150() As String
            Get
                Return ResourceManager.GetString("T5150", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5151() As String
            Get
                Return ResourceManager.GetString("T5151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5152() As String
            Get
                Return ResourceManager.GetString("T5152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5153() As String
            Get
                Return ResourceManager.GetString("T5153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5154() As String
            Get
                Return ResourceManager.GetString("T5154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5155() As String
            Get
                Return ResourceManager.GetString("T5155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5156() As String
            Get
                Return ResourceManager.GetString("T5156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5157() As String
            Get
                Return ResourceManager.GetString("T5157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5158() As String
            Get
                Return ResourceManager.GetString("T5158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5159() As String
            Get
                Return ResourceManager.GetString("T5159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T516() As String
            Get
                Return ResourceManager.GetString("T516", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5160() As String
            Get
                Return ResourceManager.GetString("T5160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5161() As String
            Get
                Return ResourceManager.GetString("T5161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5162() As String
            Get
                Return ResourceManager.GetString("T5162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5163() As String
            Get
                Return ResourceManager.GetString("T5163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5164() As String
            Get
                Return ResourceManager.GetString("T5164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5165() As String
            Get
                Return ResourceManager.GetString("T5165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5166() As String
            Get
                Return ResourceManager.GetString("T5166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5167() As String
            Get
                Return ResourceManager.GetString("T5167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5168() As String
            Get
                Return ResourceManager.GetString("T5168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5169() As String
            Get
                Return ResourceManager.GetString("T5169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T517() As String
            Get
                Return ResourceManager.GetString("T517", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5170() As String
            Get
                Return ResourceManager.GetString("T5170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5171() As String
            Get
                Return ResourceManager.GetString("T5171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5172() As String
            Get
                Return ResourceManager.GetString("T5172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5173() As String
            Get
                Return ResourceManager.GetString("T5173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5174() As String
            Get
                Return ResourceManager.GetString("T5174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5175() As String
            Get
                Return ResourceManager.GetString("T5175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5176() As String
            Get
                Return ResourceManager.GetString("T5176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5177() As String
            Get
                Return ResourceManager.GetString("T5177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5178() As String
            Get
                Return ResourceManager.GetString("T5178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5179() As String
            Get
                Return ResourceManager.GetString("T5179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T518() As String
            Get
                Return ResourceManager.GetString("T518", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5180() As String
            Get
                Return ResourceManager.GetString("T5180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5181() As String
            Get
                Return ResourceManager.GetString("T5181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5182() As String
            Get
                Return ResourceManager.GetString("T5182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5183() As String
            Get
                Return ResourceManager.GetString("T5183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5184() As String
            Get
                Return ResourceManager.GetString("T5184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5185() As String
            Get
                Return ResourceManager.GetString("T5185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5186() As String
            Get
                Return ResourceManager.GetString("T5186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5187() As String
            Get
                Return ResourceManager.GetString("T5187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5188() As String
            Get
                Return ResourceManager.GetString("T5188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5189() As String
            Get
                Return ResourceManager.GetString("T5189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T519() As String
            Get
                Return ResourceManager.GetString("T519", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5190() As String
            Get
                Return ResourceManager.GetString("T5190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5191() As String
            Get
                Return ResourceManager.GetString("T5191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5192() As String
            Get
                Return ResourceManager.GetString("T5192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5193() As String
            Get
                Return ResourceManager.GetString("T5193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5194() As String
            Get
                Return ResourceManager.GetString("T5194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5195() As String
            Get
                Return ResourceManager.GetString("T5195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5196() As String
            Get
                Return ResourceManager.GetString("T5196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5197() As String
            Get
                Return ResourceManager.GetString("T5197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5198() As String
            Get
                Return ResourceManager.GetString("T5198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5199() As String
            Get
                Return ResourceManager.GetString("T5199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T52() As String
            Get
                Return ResourceManager.GetString("T52", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5200() As String
            Get
                Return ResourceManager.GetString("T5200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5201() As String
            Get
                Return ResourceManager.GetString("T5201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5202() As String
            Get
                Return ResourceManager.GetString("T5202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5203() As String
            Get
                Return ResourceManager.GetString("T5203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5204() As String
            Get
                Return ResourceManager.GetString("T5204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5205() As String
            Get
                Return ResourceManager.GetString("T5205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5206() As String
            Get
                Return ResourceManager.GetString("T5206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5207() As String
            Get
                Return ResourceManager.GetString("T5207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5208() As String
            Get
                Return ResourceManager.GetString("T5208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5209() As String
            Get
                Return ResourceManager.GetString("T5209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T521() As String
            Get
                Return ResourceManager.GetString("T521", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5210() As String
            Get
                Return ResourceManager.GetString("T5210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5211() As String
            Get
                Return ResourceManager.GetString("T5211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5212() As String
            Get
                Return ResourceManager.GetString("T5212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5213() As String
            Get
                Return ResourceManager.GetString("T5213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5214() As String
            Get
                Return ResourceManager.GetString("T5214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5215() As String
            Get
                Return ResourceManager.GetString("T5215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5216() As String
            Get
                Return ResourceManager.GetString("T5216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5217() As String
            Get
                Return ResourceManager.GetString("T5217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5218() As String
            Get
                Return ResourceManager.GetString("T5218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5219() As String
            Get
                Return ResourceManager.GetString("T5219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5220() As String
            Get
                Return ResourceManager.GetString("T5220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5221() As String
            Get
                Return ResourceManager.GetString("T5221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5222() As String
            Get
                Return ResourceManager.GetString("T5222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5223() As String
            Get
                Return ResourceManager.GetString("T5223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5224() As String
            Get
                Return ResourceManager.GetString("T5224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5225() As String
            Get
                Return ResourceManager.GetString("T5225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5226() As String
            Get
                Return ResourceManager.GetString("T5226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5227() As String
            Get
                Return ResourceManager.GetString("T5227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5228() As String
            Get
                Return ResourceManager.GetString("T5228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5229() As String
            Get
                Return ResourceManager.GetString("T5229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5230() As String
            Get
                Return ResourceManager.GetString("T5230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5231() As String
            Get
                Return ResourceManager.GetString("T5231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5232() As String
            Get
                Return ResourceManager.GetString("T5232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5233() As String
            Get
                Return ResourceManager.GetString("T5233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5234() As String
            Get
                Return ResourceManager.GetString("T5234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5235() As String
            Get
                Return ResourceManager.GetString("T5235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5236() As String
            Get
                Return ResourceManager.GetString("T5236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5237() As String
            Get
                Return ResourceManager.GetString("T5237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5238() As String
            Get
                Return ResourceManager.GetString("T5238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5239() As String
            Get
                Return ResourceManager.GetString("T5239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5240() As String
            Get
                Return ResourceManager.GetString("T5240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5241() As String
            Get
                Return ResourceManager.GetString("T5241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5242() As String
            Get
                Return ResourceManager.GetString("T5242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5243() As String
            Get
                Return ResourceManager.GetString("T5243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5244() As String
            Get
                Return ResourceManager.GetString("T5244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5245() As String
            Get
                Return ResourceManager.GetString("T5245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5246() As String
            Get
                Return ResourceManager.GetString("T5246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5247() As String
            Get
                Return ResourceManager.GetString("T5247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5248() As String
            Get
                Return ResourceManager.GetString("T5248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5249() As String
            Get
                Return ResourceManager.GetString("T5249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5250() As String
            Get
                Return ResourceManager.GetString("T5250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5251() As String
            Get
                Return ResourceManager.GetString("T5251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5252() As String
            Get
                Return ResourceManager.GetString("T5252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5253() As String
            Get
                Return ResourceManager.GetString("T5253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5254() As String
            Get
                Return ResourceManager.GetString("T5254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5255() As String
            Get
                Return ResourceManager.GetString("T5255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5256() As String
            Get
                Return ResourceManager.GetString("T5256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5257() As String
            Get
                Return ResourceManager.GetString("T5257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5258() As String
            Get
                Return ResourceManager.GetString("T5258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5259() As String
            Get
                Return ResourceManager.GetString("T5259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T526() As String
            Get
                Return ResourceManager.GetString("T526", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5260() As String
            Get
                Return ResourceManager.GetString("T5260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5261() As String
            Get
                Return ResourceManager.GetString("T5261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5262() As String
            Get
                Return ResourceManager.GetString("T5262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5263() As String
            Get
                Return ResourceManager.GetString("T5263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5264() As String
            Get
                Return ResourceManager.GetString("T5264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5265() As String
            Get
                Return ResourceManager.GetString("T5265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5266() As String
            Get
                Return ResourceManager.GetString("T5266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5267() As String
            Get
                Return ResourceManager.GetString("T5267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5268() As String
            Get
                Return ResourceManager.GetString("T5268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5269() As String
            Get
                Return ResourceManager.GetString("T5269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T527() As String
            Get
                Return ResourceManager.GetString("T527", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5270() As String
            Get
                Return ResourceManager.GetString("T5270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5271() As String
            Get
                Return ResourceManager.GetString("T5271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5272() As String
            Get
                Return ResourceManager.GetString("T5272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5273() As String
            Get
                Return ResourceManager.GetString("T5273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5274() As String
            Get
                Return ResourceManager.GetString("T5274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5275() As String
            Get
                Return ResourceManager.GetString("T5275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5276() As String
            Get
                Return ResourceManager.GetString("T5276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5277() As String
            Get
                Return ResourceManager.GetString("T5277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5278() As String
            Get
                Return ResourceManager.GetString("T5278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5279() As String
            Get
                Return ResourceManager.GetString("T5279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T528() As String
            Get
                Return ResourceManager.GetString("T528", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5280() As String
            Get
                Return ResourceManager.GetString("T5280", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5281() As String
            Get
                Return ResourceManager.GetString("T5281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5282() As String
            Get
                Return ResourceManager.GetString("T5282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5283() As String
            Get
                Return ResourceManager.GetString("T5283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5284() As String
            Get
                Return ResourceManager.GetString("T5284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5285() As String
            Get
                Return ResourceManager.GetString("T5285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5286() As String
            Get
                Return ResourceManager.GetString("T5286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5287() As String
            Get
                Return ResourceManager.GetString("T5287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5288() As String
            Get
                Return ResourceManager.GetString("T5288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5289() As String
            Get
                Return ResourceManager.GetString("T5289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T529() As String
            Get
                Return ResourceManager.GetString("T529", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5290() As String
            Get
                Return ResourceManager.GetString("T5290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5291() As String
            Get
                Return ResourceManager.GetString("T5291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5292() As String
            Get
                Return ResourceManager.GetString("T5292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5293() As String
            Get
                Return ResourceManager.GetString("T5293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5294() As String
            Get
                Return ResourceManager.GetString("T5294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5295() As String
            Get
                Return ResourceManager.GetString("T5295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5296() As String
            Get
                Return ResourceManager.GetString("T5296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5297() As String
            Get
                Return ResourceManager.GetString("T5297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5298() As String
            Get
                Return ResourceManager.GetString("T5298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5299() As String
            Get
                Return ResourceManager.GetString("T5299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T53() As String
            Get
                Return ResourceManager.GetString("T53", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T530() As String
            Get
                Return ResourceManager.GetString("T530", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5300() As String
            Get
                Return ResourceManager.GetString("T5300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5301() As String
            Get
                Return ResourceManager.GetString("T5301", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5302() As String
            Get
                Return ResourceManager.GetString("T5302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5303() As String
            Get
                Return ResourceManager.GetString("T5303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5304() As String
            Get
                Return ResourceManager.GetString("T5304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5305() As String
            Get
                Return ResourceManager.GetString("T5305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5306() As String
            Get
                Return ResourceManager.GetString("T5306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5307() As String
            Get
                Return ResourceManager.GetString("T5307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5309() As String
            Get
                Return ResourceManager.GetString("T5309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5310() As String
            Get
                Return ResourceManager.GetString("T5310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5311() As String
            Get
                Return ResourceManager.GetString("T5311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5312() As String
            Get
                Return ResourceManager.GetString("T5312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5313() As String
            Get
                Return ResourceManager.GetString("T5313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5314() As String
            Get
                Return ResourceManager.GetString("T5314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5315() As String
            Get
                Return ResourceManager.GetString("T5315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5316() As String
            Get
                Return ResourceManager.GetString("T5316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5317() As String
            Get
                Return ResourceManager.GetString("T5317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5318() As String
            Get
                Return ResourceManager.GetString("T5318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5319() As String
            Get
                Return ResourceManager.GetString("T5319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5320() As String
            Get
                Return ResourceManager.GetString("T5320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5321() As String
            Get
                Return ResourceManager.GetString("T5321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5322() As String
            Get
                Return ResourceManager.GetString("T5322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5323() As String
            Get
                Return ResourceManager.GetString("T5323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5324() As String
            Get
                Return ResourceManager.GetString("T5324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5325() As String
            Get
                Return ResourceManager.GetString("T5325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5326() As String
            Get
                Return ResourceManager.GetString("T5326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5327() As String
            Get
                Return ResourceManager.GetString("T5327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5328() As String
            Get
                Return ResourceManager.GetString("T5328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5329() As String
            Get
                Return ResourceManager.GetString("T5329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5330() As String
            Get
                Return ResourceManager.GetString("T5330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5331() As String
            Get
                Return ResourceManager.GetString("T5331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5332() As String
            Get
                Return ResourceManager.GetString("T5332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5333() As String
            Get
                Return ResourceManager.GetString("T5333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5334() As String
            Get
                Return ResourceManager.GetString("T5334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5335() As String
            Get
                Return ResourceManager.GetString("T5335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5336() As String
            Get
                Return ResourceManager.GetString("T5336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5337() As String
            Get
                Return ResourceManager.GetString("T5337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5338() As String
            Get
                Return ResourceManager.GetString("T5338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5339() As String
            Get
                Return ResourceManager.GetString("T5339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T534() As String
            Get
                Return ResourceManager.GetString("T534", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5340() As String
            Get
                Return ResourceManager.GetString("T5340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5341() As String
            Get
                Return ResourceManager.GetString("T5341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5342() As String
            Get
                Return ResourceManager.GetString("T5342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5343() As String
            Get
                Return ResourceManager.GetString("T5343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5344() As String
            Get
                Return ResourceManager.GetString("T5344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5345() As String
            Get
                Return ResourceManager.GetString("T5345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5346() As String
            Get
                Return ResourceManager.GetString("T5346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5347() As String
            Get
                Return ResourceManager.GetString("T5347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5348() As String
            Get
                Return ResourceManager.GetString("T5348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5349() As String
            Get
                Return ResourceManager.GetString("T5349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T535() As String
            Get
                Return ResourceManager.GetString("T535", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5350() As String
            Get
                Return ResourceManager.GetString("T5350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5351() As String
            Get
                Return ResourceManager.GetString("T5351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5352() As String
            Get
                Return ResourceManager.GetString("T5352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5353() As String
            Get
                Return ResourceManager.GetString("T5353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5354() As String
            Get
                Return ResourceManager.GetString("T5354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5355() As String
            Get
                Return ResourceManager.GetString("T5355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5356() As String
            Get
                Return ResourceManager.GetString("T5356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5357() As String
            Get
                Return ResourceManager.GetString("T5357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5358() As String
            Get
                Return ResourceManager.GetString("T5358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5359() As String
            Get
                Return ResourceManager.GetString("T5359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T536() As String
            Get
                Return ResourceManager.GetString("T536", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5360() As String
            Get
                Return ResourceManager.GetString("T5360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5361() As String
            Get
                Return ResourceManager.GetString("T5361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5362() As String
            Get
                Return ResourceManager.GetString("T5362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5363() As String
            Get
                Return ResourceManager.GetString("T5363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5364() As String
            Get
                Return ResourceManager.GetString("T5364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5365() As String
            Get
                Return ResourceManager.GetString("T5365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5366() As String
            Get
                Return ResourceManager.GetString("T5366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5367() As String
            Get
                Return ResourceManager.GetString("T5367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5368() As String
            Get
                Return ResourceManager.GetString("T5368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5369() As String
            Get
                Return ResourceManager.GetString("T5369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T537() As String
            Get
                Return ResourceManager.GetString("T537", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5370() As String
            Get
                Return ResourceManager.GetString("T5370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5371() As String
            Get
                Return ResourceManager.GetString("T5371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5372() As String
            Get
                Return ResourceManager.GetString("T5372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5373() As String
            Get
                Return ResourceManager.GetString("T5373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5374() As String
            Get
                Return ResourceManager.GetString("T5374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5375() As String
            Get
                Return ResourceManager.GetString("T5375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5376() As String
            Get
                Return ResourceManager.GetString("T5376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5377() As String
            Get
                Return ResourceManager.GetString("T5377", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
