Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class ResIdioma
        
        Friend Shared ReadOnly Property T5378() As String
            Get
                Return ResourceManager.GetString("T5378", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5379() As String
            Get
                Return ResourceManager.GetString("T5379", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T538() As String
            Get
                Return ResourceManager.GetString("T538", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5380() As String
            Get
                Return ResourceManager.GetString("T5380", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5381() As String
            Get
                Return ResourceManager.GetString("T5381", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5382() As String
            Get
                Return ResourceManager.GetString("T5382", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5383() As String
            Get
                Return ResourceManager.GetString("T5383", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5384() As String
            Get
                Return ResourceManager.GetString("T5384", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5385() As String
            Get
                Return ResourceManager.GetString("T5385", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5386() As String
            Get
                Return ResourceManager.GetString("T5386", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5387() As String
            Get
                Return ResourceManager.GetString("T5387", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5388() As String
            Get
                Return ResourceManager.GetString("T5388", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5389() As String
            Get
                Return ResourceManager.GetString("T5389", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T539() As String
            Get
                Return ResourceManager.GetString("T539", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5390() As String
            Get
                Return ResourceManager.GetString("T5390", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5391() As String
            Get
                Return ResourceManager.GetString("T5391", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5392() As String
            Get
                Return ResourceManager.GetString("T5392", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5393() As String
            Get
                Return ResourceManager.GetString("T5393", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5394() As String
            Get
                Return ResourceManager.GetString("T5394", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5395() As String
            Get
                Return ResourceManager.GetString("T5395", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5396() As String
            Get
                Return ResourceManager.GetString("T5396", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5397() As String
            Get
                Return ResourceManager.GetString("T5397", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5398() As String
            Get
                Return ResourceManager.GetString("T5398", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5399() As String
            Get
                Return ResourceManager.GetString("T5399", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T54() As String
            Get
                Return ResourceManager.GetString("T54", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T540() As String
            Get
                Return ResourceManager.GetString("T540", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5400() As String
            Get
                Return ResourceManager.GetString("T5400", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5401() As String
            Get
                Return ResourceManager.GetString("T5401", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5402() As String
            Get
                Return ResourceManager.GetString("T5402", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5403() As String
            Get
                Return ResourceManager.GetString("T5403", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5404() As String
            Get
                Return ResourceManager.GetString("T5404", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5405() As String
            Get
                Return ResourceManager.GetString("T5405", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5406() As String
            Get
                Return ResourceManager.GetString("T5406", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5407() As String
            Get
                Return ResourceManager.GetString("T5407", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5408() As String
            Get
                Return ResourceManager.GetString("T5408", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5409() As String
            Get
                Return ResourceManager.GetString("T5409", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T541() As String
            Get
                Return ResourceManager.GetString("T541", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5410() As String
            Get
                Return ResourceManager.GetString("T5410", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5411() As String
            Get
                Return ResourceManager.GetString("T5411", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5412() As String
            Get
                Return ResourceManager.GetString("T5412", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5413() As String
            Get
                Return ResourceManager.GetString("T5413", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5414() As String
            Get
                Return ResourceManager.GetString("T5414", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5415() As String
            Get
                Return ResourceManager.GetString("T5415", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5416() As String
            Get
                Return ResourceManager.GetString("T5416", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5417() As String
            Get
                Return ResourceManager.GetString("T5417", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5418() As String
            Get
                Return ResourceManager.GetString("T5418", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5419() As String
            Get
                Return ResourceManager.GetString("T5419", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T542() As String
            Get
                Return ResourceManager.GetString("T542", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5420() As String
            Get
                Return ResourceManager.GetString("T5420", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5421() As String
            Get
                Return ResourceManager.GetString("T5421", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5422() As String
            Get
                Return ResourceManager.GetString("T5422", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5423() As String
            Get
                Return ResourceManager.GetString("T5423", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5424() As String
            Get
                Return ResourceManager.GetString("T5424", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5425() As String
            Get
                Return ResourceManager.GetString("T5425", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5426() As String
            Get
                Return ResourceManager.GetString("T5426", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5427() As String
            Get
                Return ResourceManager.GetString("T5427", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5428() As String
            Get
                Return ResourceManager.GetString("T5428", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5429() As String
            Get
                Return ResourceManager.GetString("T5429", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T543() As String
            Get
                Return ResourceManager.GetString("T543", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5430() As String
            Get
                Return ResourceManager.GetString("T5430", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5431() As String
            Get
                Return ResourceManager.GetString("T5431", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5432() As String
            Get
                Return ResourceManager.GetString("T5432", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5433() As String
            Get
                Return ResourceManager.GetString("T5433", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5434() As String
            Get
                Return ResourceManager.GetString("T5434", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5435() As String
            Get
                Return ResourceManager.GetString("T5435", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5436() As String
            Get
                Return ResourceManager.GetString("T5436", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5437() As String
            Get
                Return ResourceManager.GetString("T5437", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5438() As String
            Get
                Return ResourceManager.GetString("T5438", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5439() As String
            Get
                Return ResourceManager.GetString("T5439", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T544() As String
            Get
                Return ResourceManager.GetString("T544", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5440() As String
            Get
                Return ResourceManager.GetString("T5440", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5441() As String
            Get
                Return ResourceManager.GetString("T5441", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5442() As String
            Get
                Return ResourceManager.GetString("T5442", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5443() As String
            Get
                Return ResourceManager.GetString("T5443", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5444() As String
            Get
                Return ResourceManager.GetString("T5444", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5445() As String
            Get
                Return ResourceManager.GetString("T5445", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5446() As String
            Get
                Return ResourceManager.GetString("T5446", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5447() As String
            Get
                Return ResourceManager.GetString("T5447", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5448() As String
            Get
                Return ResourceManager.GetString("T5448", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5449() As String
            Get
                Return ResourceManager.GetString("T5449", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T545() As String
            Get
                Return ResourceManager.GetString("T545", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5450() As String
            Get
                Return ResourceManager.GetString("T5450", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5451() As String
            Get
                Return ResourceManager.GetString("T5451", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5452() As String
            Get
                Return ResourceManager.GetString("T5452", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5453() As String
            Get
                Return ResourceManager.GetString("T5453", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5454() As String
            Get
                Return ResourceManager.GetString("T5454", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5455() As String
            Get
                Return ResourceManager.GetString("T5455", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5456() As String
            Get
                Return ResourceManager.GetString("T5456", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5457() As String
            Get
                Return ResourceManager.GetString("T5457", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5458() As String
            Get
                Return ResourceManager.GetString("T5458", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5459() As String
            Get
                Return ResourceManager.GetString("T5459", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T546() As String
            Get
                Return ResourceManager.GetString("T546", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5460() As String
            Get
                Return ResourceManager.GetString("T5460", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5461() As String
            Get
                Return ResourceManager.GetString("T5461", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5462() As String
            Get
                Return ResourceManager.GetString("T5462", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5463() As String
            Get
                Return ResourceManager.GetString("T5463", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5464() As String
            Get
                Return ResourceManager.GetString("T5464", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5465() As String
            Get
                Return ResourceManager.GetString("T5465", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5466() As String
            Get
                Return ResourceManager.GetString("T5466", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5467() As String
            Get
                Return ResourceManager.GetString("T5467", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5468() As String
            Get
                Return ResourceManager.GetString("T5468", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5469() As String
            Get
                Return ResourceManager.GetString("T5469", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T547() As String
            Get
                Return ResourceManager.GetString("T547", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5470() As String
            Get
                Return ResourceManager.GetString("T5470", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5471() As String
            Get
                Return ResourceManager.GetString("T5471", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5472() As String
            Get
                Return ResourceManager.GetString("T5472", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5473() As String
            Get
                Return ResourceManager.GetString("T5473", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5474() As String
            Get
                Return ResourceManager.GetString("T5474", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5475() As String
            Get
                Return ResourceManager.GetString("T5475", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5476() As String
            Get
                Return ResourceManager.GetString("T5476", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5477() As String
            Get
                Return ResourceManager.GetString("T5477", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5478() As String
            Get
                Return ResourceManager.GetString("T5478", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5479() As String
            Get
                Return ResourceManager.GetString("T5479", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T548() As String
            Get
                Return ResourceManager.GetString("T548", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5480() As String
            Get
                Return ResourceManager.GetString("T5480", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5481() As String
            Get
                Return ResourceManager.GetString("T5481", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5482() As String
            Get
                Return ResourceManager.GetString("T5482", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5483() As String
            Get
                Return ResourceManager.GetString("T5483", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5484() As String
            Get
                Return ResourceManager.GetString("T5484", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5485() As String
            Get
                Return ResourceManager.GetString("T5485", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5486() As String
            Get
                Return ResourceManager.GetString("T5486", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5487() As String
            Get
                Return ResourceManager.GetString("T5487", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5488() As String
            Get
                Return ResourceManager.GetString("T5488", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5489() As String
            Get
                Return ResourceManager.GetString("T5489", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T549() As String
            Get
                Return ResourceManager.GetString("T549", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5490() As String
            Get
                Return ResourceManager.GetString("T5490", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5491() As String
            Get
                Return ResourceManager.GetString("T5491", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5492() As String
            Get
                Return ResourceManager.GetString("T5492", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5493() As String
            Get
                Return ResourceManager.GetString("T5493", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5494() As String
            Get
                Return ResourceManager.GetString("T5494", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5495() As String
            Get
                Return ResourceManager.GetString("T5495", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5496() As String
            Get
                Return ResourceManager.GetString("T5496", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5497() As String
            Get
                Return ResourceManager.GetString("T5497", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5498() As String
            Get
                Return ResourceManager.GetString("T5498", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5499() As String
            Get
                Return ResourceManager.GetString("T5499", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T55() As String
            Get
                Return ResourceManager.GetString("T55", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T550() As String
            Get
                Return ResourceManager.GetString("T550", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5500() As String
            Get
                Return ResourceManager.GetString("T5500", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5501() As String
            Get
                Return ResourceManager.GetString("T5501", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5502() As String
            Get
                Return ResourceManager.GetString("T5502", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5503() As String
            Get
                Return ResourceManager.GetString("T5503", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5504() As String
            Get
                Return ResourceManager.GetString("T5504", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5505() As String
            Get
                Return ResourceManager.GetString("T5505", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5506() As String
            Get
                Return ResourceManager.GetString("T5506", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5507() As String
            Get
                Return ResourceManager.GetString("T5507", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5508() As String
            Get
                Return ResourceManager.GetString("T5508", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5509() As String
            Get
                Return ResourceManager.GetString("T5509", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T551() As String
            Get
                Return ResourceManager.GetString("T551", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5510() As String
            Get
                Return ResourceManager.GetString("T5510", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5511() As String
            Get
                Return ResourceManager.GetString("T5511", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5512() As String
            Get
                Return ResourceManager.GetString("T5512", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5513() As String
            Get
                Return ResourceManager.GetString("T5513", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5514() As String
            Get
                Return ResourceManager.GetString("T5514", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5515() As String
            Get
                Return ResourceManager.GetString("T5515", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5516() As String
            Get
                Return ResourceManager.GetString("T5516", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5517() As String
            Get
                Return ResourceManager.GetString("T5517", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5518() As String
            Get
                Return ResourceManager.GetString("T5518", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5519() As String
            Get
                Return ResourceManager.GetString("T5519", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T552() As String
            Get
                Return ResourceManager.GetString("T552", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5520() As String
            Get
                Return ResourceManager.GetString("T5520", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5521() As String
            Get
                Return ResourceManager.GetString("T5521", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5522() As String
            Get
                Return ResourceManager.GetString("T5522", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5523() As String
            Get
                Return ResourceManager.GetString("T5523", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5524() As String
            Get
                Return ResourceManager.GetString("T5524", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5525() As String
            Get
                Return ResourceManager.GetString("T5525", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5526() As String
            Get
                Return ResourceManager.GetString("T5526", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5527() As String
            Get
                Return ResourceManager.GetString("T5527", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5528() As String
            Get
                Return ResourceManager.GetString("T5528", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5529() As String
            Get
                Return ResourceManager.GetString("T5529", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T553() As String
            Get
                Return ResourceManager.GetString("T553", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5530() As String
            Get
                Return ResourceManager.GetString("T5530", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5531() As String
            Get
                Return ResourceManager.GetString("T5531", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5532() As String
            Get
                Return ResourceManager.GetString("T5532", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5533() As String
            Get
                Return ResourceManager.GetString("T5533", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5534() As String
            Get
                Return ResourceManager.GetString("T5534", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5535() As String
            Get
                Return ResourceManager.GetString("T5535", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5536() As String
            Get
                Return ResourceManager.GetString("T5536", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5537() As String
            Get
                Return ResourceManager.GetString("T5537", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5538() As String
            Get
                Return ResourceManager.GetString("T5538", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5539() As String
            Get
                Return ResourceManager.GetString("T5539", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T554() As String
            Get
                Return ResourceManager.GetString("T554", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5540() As String
            Get
                Return ResourceManager.GetString("T5540", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5541() As String
            Get
                Return ResourceManager.GetString("T5541", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5542() As String
            Get
                Return ResourceManager.GetString("T5542", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5543() As String
            Get
                Return ResourceManager.GetString("T5543", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5544() As String
            Get
                Return ResourceManager.GetString("T5544", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5545() As String
            Get
                Return ResourceManager.GetString("T5545", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5546() As String
            Get
                Return ResourceManager.GetString("T5546", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5547() As String
            Get
                Return ResourceManager.GetString("T5547", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5548() As String
            Get
                Return ResourceManager.GetString("T5548", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5549() As String
            Get
                Return ResourceManager.GetString("T5549", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T555() As String
            Get
                Return ResourceManager.GetString("T555", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5550() As String
            Get
                Return ResourceManager.GetString("T5550", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5551() As String
            Get
                Return ResourceManager.GetString("T5551", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5552() As String
            Get
                Return ResourceManager.GetString("T5552", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5553() As String
            Get
                Return ResourceManager.GetString("T5553", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5554() As String
            Get
                Return ResourceManager.GetString("T5554", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5555() As String
            Get
                Return ResourceManager.GetString("T5555", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5556() As String
            Get
                Return ResourceManager.GetString("T5556", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5557() As String
            Get
                Return ResourceManager.GetString("T5557", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5558() As String
            Get
                Return ResourceManager.GetString("T5558", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5559() As String
            Get
                Return ResourceManager.GetString("T5559", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T556() As String
            Get
                Return ResourceManager.GetString("T556", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5560() As String
            Get
                Return ResourceManager.GetString("T5560", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5561() As String
            Get
                Return ResourceManager.GetString("T5561", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5562() As String
            Get
                Return ResourceManager.GetString("T5562", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5563() As String
            Get
                Return ResourceManager.GetString("T5563", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5564() As String
            Get
                Return ResourceManager.GetString("T5564", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5565() As String
            Get
                Return ResourceManager.GetString("T5565", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5566() As String
            Get
                Return ResourceManager.GetString("T5566", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5567() As String
            Get
                Return ResourceManager.GetString("T5567", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5568() As String
            Get
                Return ResourceManager.GetString("T5568", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5569() As String
            Get
                Return ResourceManager.GetString("T5569", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T557() As String
            Get
                Return ResourceManager.GetString("T557", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5570() As String
            Get
                Return ResourceManager.GetString("T5570", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5571() As String
            Get
                Return ResourceManager.GetString("T5571", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5572() As String
            Get
                Return ResourceManager.GetString("T5572", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5573() As String
            Get
                Return ResourceManager.GetString("T5573", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5574() As String
            Get
                Return ResourceManager.GetString("T5574", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5575() As String
            Get
                Return ResourceManager.GetString("T5575", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5576() As String
            Get
                Return ResourceManager.GetString("T5576", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5577() As String
            Get
                Return ResourceManager.GetString("T5577", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5578() As String
            Get
                Return ResourceManager.GetString("T5578", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5579() As String
            Get
                Return ResourceManager.GetString("T5579", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T558() As String
            Get
                Return ResourceManager.GetString("T558", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5581() As String
            Get
                Return ResourceManager.GetString("T5581", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5582() As String
            Get
                Return ResourceManager.GetString("T5582", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5583() As String
            Get
                Return ResourceManager.GetString("T5583", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5584() As String
            Get
                Return ResourceManager.GetString("T5584", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5585() As String
            Get
                Return ResourceManager.GetString("T5585", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5586() As String
            Get
                Return ResourceManager.GetString("T5586", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5587() As String
            Get
                Return ResourceManager.GetString("T5587", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5588() As String
            Get
                Return ResourceManager.GetString("T5588", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5589() As String
            Get
                Return ResourceManager.GetString("T5589", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T559() As String
            Get
                Return ResourceManager.GetString("T559", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5590() As String
            Get
                Return ResourceManager.GetString("T5590", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5591() As String
            Get
                Return ResourceManager.GetString("T5591", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5592() As String
            Get
                Return ResourceManager.GetString("T5592", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5593() As String
            Get
                Return ResourceManager.GetString("T5593", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5594() As String
            Get
                Return ResourceManager.GetString("T5594", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5595() As String
            Get
                Return ResourceManager.GetString("T5595", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5596() As String
            Get
                Return ResourceManager.GetString("T5596", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5597() As String
            Get
                Return ResourceManager.GetString("T5597", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5598() As String
            Get
                Return ResourceManager.GetString("T5598", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5599() As String
            Get
                Return ResourceManager.GetString("T5599", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T56() As String
            Get
                Return ResourceManager.GetString("T56", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T560() As String
            Get
                Return ResourceManager.GetString("T560", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5600() As String
            Get
                Return ResourceManager.GetString("T5600", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5601() As String
            Get
                Return ResourceManager.GetString("T5601", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5602() As String
            Get
                Return ResourceManager.GetString("T5602", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5603() As String
            Get
                Return ResourceManager.GetString("T5603", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5604() As String
            Get
                Return ResourceManager.GetString("T5604", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5605() As String
            Get
                Return ResourceManager.GetString("T5605", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5606() As String
            Get
                Return ResourceManager.GetString("T5606", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5607() As String
            Get
                Return ResourceManager.GetString("T5607", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5608() As String
            Get
                Return ResourceManager.GetString("T5608", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5609() As String
            Get
                Return ResourceManager.GetString("T5609", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T561() As String
            Get
                Return ResourceManager.GetString("T561", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5610() As String
            Get
                Return ResourceManager.GetString("T5610", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5611() As String
            Get
                Return ResourceManager.GetString("T5611", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5612() As String
            Get
                Return ResourceManager.GetString("T5612", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5613() As String
            Get
                Return ResourceManager.GetString("T5613", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5614() As String
            Get
                Return ResourceManager.GetString("T5614", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5615() As String
            Get
                Return ResourceManager.GetString("T5615", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5616() As String
            Get
                Return ResourceManager.GetString("T5616", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5617() As String
            Get
                Return ResourceManager.GetString("T5617", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5618() As String
            Get
                Return ResourceManager.GetString("T5618", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5619() As String
            Get
                Return ResourceManager.GetString("T5619", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T562() As String
            Get
                Return ResourceManager.GetString("T562", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5620() As String
            Get
                Return ResourceManager.GetString("T5620", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5621() As String
            Get
                Return ResourceManager.GetString("T5621", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5622() As String
            Get
                Return ResourceManager.GetString("T5622", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5623() As String
            Get
                Return ResourceManager.GetString("T5623", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5624() As String
            Get
                Return ResourceManager.GetString("T5624", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5625() As String
            Get
                Return ResourceManager.GetString("T5625", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5626() As String
            Get
                Return ResourceManager.GetString("T5626", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5627() As String
            Get
                Return ResourceManager.GetString("T5627", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5628() As String
            Get
                Return ResourceManager.GetString("T5628", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5629() As String
            Get
                Return ResourceManager.GetString("T5629", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T563() As String
            Get
                Return ResourceManager.GetString("T563", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5630() As String
            Get
                Return ResourceManager.GetString("T5630", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5631() As String
            Get
                Return ResourceManager.GetString("T5631", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5632() As String
            Get
                Return ResourceManager.GetString("T5632", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5633() As String
            Get
                Return ResourceManager.GetString("T5633", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5634() As String
            Get
                Return ResourceManager.GetString("T5634", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5635() As String
            Get
                Return ResourceManager.GetString("T5635", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T5636() As String
            Get
                Return ResourceManager.GetString("T5636", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
