Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T6420() As String
            Get
                Return ResourceManager.GetString("T6420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6421() As String
            Get
                Return ResourceManager.GetString("T6421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6422() As String
            Get
                Return ResourceManager.GetString("T6422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6424() As String
            Get
                Return ResourceManager.GetString("T6424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6425() As String
            Get
                Return ResourceManager.GetString("T6425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6426() As String
            Get
                Return ResourceManager.GetString("T6426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6427() As String
            Get
                Return ResourceManager.GetString("T6427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6428() As String
            Get
                Return ResourceManager.GetString("T6428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6429() As String
            Get
                Return ResourceManager.GetString("T6429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T643() As String
            Get
                Return ResourceManager.GetString("T643", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6430() As String
            Get
                Return ResourceManager.GetString("T6430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6431() As String
            Get
                Return ResourceManager.GetString("T6431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6432() As String
            Get
                Return ResourceManager.GetString("T6432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6433() As String
            Get
                Return ResourceManager.GetString("T6433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6434() As String
            Get
                Return ResourceManager.GetString("T6434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6435() As String
            Get
                Return ResourceManager.GetString("T6435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6436() As String
            Get
                Return ResourceManager.GetString("T6436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6437() As String
            Get
                Return ResourceManager.GetString("T6437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6438() As String
            Get
                Return ResourceManager.GetString("T6438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6439() As String
            Get
                Return ResourceManager.GetString("T6439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T644() As String
            Get
                Return ResourceManager.GetString("T644", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6440() As String
            Get
                Return ResourceManager.GetString("T6440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6441() As String
            Get
                Return ResourceManager.GetString("T6441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6442() As String
            Get
                Return ResourceManager.GetString("T6442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6443() As String
            Get
                Return ResourceManager.GetString("T6443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6444() As String
            Get
                Return ResourceManager.GetString("T6444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6445() As String
            Get
                Return ResourceManager.GetString("T6445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6446() As String
            Get
                Return ResourceManager.GetString("T6446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6447() As String
            Get
                Return ResourceManager.GetString("T6447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6448() As String
            Get
                Return ResourceManager.GetString("T6448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6449() As String
            Get
                Return ResourceManager.GetString("T6449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T645() As String
            Get
                Return ResourceManager.GetString("T645", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6450() As String
            Get
                Return ResourceManager.GetString("T6450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6451() As String
            Get
                Return ResourceManager.GetString("T6451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6452() As String
            Get
                Return ResourceManager.GetString("T6452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6453() As String
            Get
                Return ResourceManager.GetString("T6453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6454() As String
            Get
                Return ResourceManager.GetString("T6454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6455() As String
            Get
                Return ResourceManager.GetString("T6455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6456() As String
            Get
                Return ResourceManager.GetString("T6456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6457() As String
            Get
                Return ResourceManager.GetString("T6457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6458() As String
            Get
                Return ResourceManager.GetString("T6458", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6459() As String
            Get
                Return ResourceManager.GetString("T6459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T646() As String
            Get
                Return ResourceManager.GetString("T646", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6460() As String
            Get
                Return ResourceManager.GetString("T6460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6461() As String
            Get
                Return ResourceManager.GetString("T6461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6462() As String
            Get
                Return ResourceManager.GetString("T6462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6463() As String
            Get
                Return ResourceManager.GetString("T6463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6464() As String
            Get
                Return ResourceManager.GetString("T6464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6465() As String
            Get
                Return ResourceManager.GetString("T6465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6466() As String
            Get
                Return ResourceManager.GetString("T6466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6467() As String
            Get
                Return ResourceManager.GetString("T6467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6468() As String
            Get
                Return ResourceManager.GetString("T6468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6469() As String
            Get
                Return ResourceManager.GetString("T6469", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T647() As String
            Get
                Return ResourceManager.GetString("T647", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6470() As String
            Get
                Return ResourceManager.GetString("T6470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6471() As String
            Get
                Return ResourceManager.GetString("T6471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6472() As String
            Get
                Return ResourceManager.GetString("T6472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6473() As String
            Get
                Return ResourceManager.GetString("T6473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6474() As String
            Get
                Return ResourceManager.GetString("T6474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6475() As String
            Get
                Return ResourceManager.GetString("T6475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6476() As String
            Get
                Return ResourceManager.GetString("T6476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6477() As String
            Get
                Return ResourceManager.GetString("T6477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6478() As String
            Get
                Return ResourceManager.GetString("T6478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6479() As String
            Get
                Return ResourceManager.GetString("T6479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T648() As String
            Get
                Return ResourceManager.GetString("T648", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6480() As String
            Get
                Return ResourceManager.GetString("T6480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6481() As String
            Get
                Return ResourceManager.GetString("T6481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6482() As String
            Get
                Return ResourceManager.GetString("T6482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6483() As String
            Get
                Return ResourceManager.GetString("T6483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6484() As String
            Get
                Return ResourceManager.GetString("T6484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6485() As String
            Get
                Return ResourceManager.GetString("T6485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6486() As String
            Get
                Return ResourceManager.GetString("T6486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6487() As String
            Get
                Return ResourceManager.GetString("T6487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6488() As String
            Get
                Return ResourceManager.GetString("T6488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6489() As String
            Get
                Return ResourceManager.GetString("T6489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T649() As String
            Get
                Return ResourceManager.GetString("T649", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6490() As String
            Get
                Return ResourceManager.GetString("T6490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6491() As String
            Get
                Return ResourceManager.GetString("T6491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6492() As String
            Get
                Return ResourceManager.GetString("T6492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6493() As String
            Get
                Return ResourceManager.GetString("T6493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6494() As String
            Get
                Return ResourceManager.GetString("T6494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6495() As String
            Get
                Return ResourceManager.GetString("T6495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6496() As String
            Get
                Return ResourceManager.GetString("T6496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6497() As String
            Get
                Return ResourceManager.GetString("T6497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6498() As String
            Get
                Return ResourceManager.GetString("T6498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6499() As String
            Get
                Return ResourceManager.GetString("T6499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T65() As String
            Get
                Return ResourceManager.GetString("T65", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T650() As String
            Get
                Return ResourceManager.GetString("T650", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6500() As String
            Get
                Return ResourceManager.GetString("T6500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6501() As String
            Get
                Return ResourceManager.GetString("T6501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6502() As String
            Get
                Return ResourceManager.GetString("T6502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6503() As String
            Get
                Return ResourceManager.GetString("T6503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6504() As String
            Get
                Return ResourceManager.GetString("T6504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6505() As String
            Get
                Return ResourceManager.GetString("T6505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6506() As String
            Get
                Return ResourceManager.GetString("T6506", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6507() As String
            Get
                Return ResourceManager.GetString("T6507", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6508() As String
            Get
                Return ResourceManager.GetString("T6508", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6509() As String
            Get
                Return ResourceManager.GetString("T6509", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T651() As String
            Get
                Return ResourceManager.GetString("T651", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6510() As String
            Get
                Return ResourceManager.GetString("T6510", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6511() As String
            Get
                Return ResourceManager.GetString("T6511", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6512() As String
            Get
                Return ResourceManager.GetString("T6512", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6513() As String
            Get
                Return ResourceManager.GetString("T6513", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6514() As String
            Get
                Return ResourceManager.GetString("T6514", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6515() As String
            Get
                Return ResourceManager.GetString("T6515", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6516() As String
            Get
                Return ResourceManager.GetString("T6516", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6517() As String
            Get
                Return ResourceManager.GetString("T6517", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6518() As String
            Get
                Return ResourceManager.GetString("T6518", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6519() As String
            Get
                Return ResourceManager.GetString("T6519", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T652() As String
            Get
                Return ResourceManager.GetString("T652", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6520() As String
            Get
                Return ResourceManager.GetString("T6520", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6521() As String
            Get
                Return ResourceManager.GetString("T6521", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6522() As String
            Get
                Return ResourceManager.GetString("T6522", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6523() As String
            Get
                Return ResourceManager.GetString("T6523", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6524() As String
            Get
                Return ResourceManager.GetString("T6524", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6525() As String
            Get
                Return ResourceManager.GetString("T6525", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6526() As String
            Get
                Return ResourceManager.GetString("T6526", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6527() As String
            Get
                Return ResourceManager.GetString("T6527", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6528() As String
            Get
                Return ResourceManager.GetString("T6528", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6529() As String
            Get
                Return ResourceManager.GetString("T6529", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T653() As String
            Get
                Return ResourceManager.GetString("T653", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6530() As String
            Get
                Return ResourceManager.GetString("T6530", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6531() As String
            Get
                Return ResourceManager.GetString("T6531", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6532() As String
            Get
                Return ResourceManager.GetString("T6532", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6533() As String
            Get
                Return ResourceManager.GetString("T6533", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6534() As String
            Get
                Return ResourceManager.GetString("T6534", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6535() As String
            Get
                Return ResourceManager.GetString("T6535", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6536() As String
            Get
                Return ResourceManager.GetString("T6536", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6537() As String
            Get
                Return ResourceManager.GetString("T6537", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6538() As String
            Get
                Return ResourceManager.GetString("T6538", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6539() As String
            Get
                Return ResourceManager.GetString("T6539", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T654() As String
            Get
                Return ResourceManager.GetString("T654", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6540() As String
            Get
                Return ResourceManager.GetString("T6540", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6541() As String
            Get
                Return ResourceManager.GetString("T6541", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6542() As String
            Get
                Return ResourceManager.GetString("T6542", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6543() As String
            Get
                Return ResourceManager.GetString("T6543", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6544() As String
            Get
                Return ResourceManager.GetString("T6544", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6545() As String
            Get
                Return ResourceManager.GetString("T6545", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6546() As String
            Get
                Return ResourceManager.GetString("T6546", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6547() As String
            Get
                Return ResourceManager.GetString("T6547", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6548() As String
            Get
                Return ResourceManager.GetString("T6548", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6549() As String
            Get
                Return ResourceManager.GetString("T6549", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T655() As String
            Get
                Return ResourceManager.GetString("T655", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6550() As String
            Get
                Return ResourceManager.GetString("T6550", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6551() As String
            Get
                Return ResourceManager.GetString("T6551", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6552() As String
            Get
                Return ResourceManager.GetString("T6552", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6553() As String
            Get
                Return ResourceManager.GetString("T6553", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6554() As String
            Get
                Return ResourceManager.GetString("T6554", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6555() As String
            Get
                Return ResourceManager.GetString("T6555", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6556() As String
            Get
                Return ResourceManager.GetString("T6556", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6557() As String
            Get
                Return ResourceManager.GetString("T6557", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6558() As String
            Get
                Return ResourceManager.GetString("T6558", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6559() As String
            Get
                Return ResourceManager.GetString("T6559", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T656() As String
            Get
                Return ResourceManager.GetString("T656", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6560() As String
            Get
                Return ResourceManager.GetString("T6560", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6561() As String
            Get
                Return ResourceManager.GetString("T6561", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6562() As String
            Get
                Return ResourceManager.GetString("T6562", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6563() As String
            Get
                Return ResourceManager.GetString("T6563", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6564() As String
            Get
                Return ResourceManager.GetString("T6564", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6565() As String
            Get
                Return ResourceManager.GetString("T6565", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6566() As String
            Get
                Return ResourceManager.GetString("T6566", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6567() As String
            Get
                Return ResourceManager.GetString("T6567", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6568() As String
            Get
                Return ResourceManager.GetString("T6568", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6569() As String
            Get
                Return ResourceManager.GetString("T6569", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T657() As String
            Get
                Return ResourceManager.GetString("T657", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6570() As String
            Get
                Return ResourceManager.GetString("T6570", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6571() As String
            Get
                Return ResourceManager.GetString("T6571", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6572() As String
            Get
                Return ResourceManager.GetString("T6572", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6573() As String
            Get
                Return ResourceManager.GetString("T6573", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6574() As String
            Get
                Return ResourceManager.GetString("T6574", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6575() As String
            Get
                Return ResourceManager.GetString("T6575", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6576() As String
            Get
                Return ResourceManager.GetString("T6576", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6577() As String
            Get
                Return ResourceManager.GetString("T6577", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6578() As String
            Get
                Return ResourceManager.GetString("T6578", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6579() As String
            Get
                Return ResourceManager.GetString("T6579", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T658() As String
            Get
                Return ResourceManager.GetString("T658", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6580() As String
            Get
                Return ResourceManager.GetString("T6580", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6581() As String
            Get
                Return ResourceManager.GetString("T6581", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6582() As String
            Get
                Return ResourceManager.GetString("T6582", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6583() As String
            Get
                Return ResourceManager.GetString("T6583", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6584() As String
            Get
                Return ResourceManager.GetString("T6584", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6585() As String
            Get
                Return ResourceManager.GetString("T6585", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6586() As String
            Get
                Return ResourceManager.GetString("T6586", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6587() As String
            Get
                Return ResourceManager.GetString("T6587", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6588() As String
            Get
                Return ResourceManager.GetString("T6588", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6589() As String
            Get
                Return ResourceManager.GetString("T6589", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T659() As String
            Get
                Return ResourceManager.GetString("T659", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6590() As String
            Get
                Return ResourceManager.GetString("T6590", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6591() As String
            Get
                Return ResourceManager.GetString("T6591", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6592() As String
            Get
                Return ResourceManager.GetString("T6592", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6593() As String
            Get
                Return ResourceManager.GetString("T6593", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6594() As String
            Get
                Return ResourceManager.GetString("T6594", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6595() As String
            Get
                Return ResourceManager.GetString("T6595", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6596() As String
            Get
                Return ResourceManager.GetString("T6596", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6597() As String
            Get
                Return ResourceManager.GetString("T6597", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6598() As String
            Get
                Return ResourceManager.GetString("T6598", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6599() As String
            Get
                Return ResourceManager.GetString("T6599", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T66() As String
            Get
                Return ResourceManager.GetString("T66", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T660() As String
            Get
                Return ResourceManager.GetString("T660", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6600() As String
            Get
                Return ResourceManager.GetString("T6600", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6601() As String
            Get
                Return ResourceManager.GetString("T6601", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6602() As String
            Get
                Return ResourceManager.GetString("T6602", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6603() As String
            Get
                Return ResourceManager.GetString("T6603", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6604() As String
            Get
                Return ResourceManager.GetString("T6604", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6605() As String
            Get
                Return ResourceManager.GetString("T6605", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6606() As String
            Get
                Return ResourceManager.GetString("T6606", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6607() As String
            Get
                Return ResourceManager.GetString("T6607", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6608() As String
            Get
                Return ResourceManager.GetString("T6608", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6609() As String
            Get
                Return ResourceManager.GetString("T6609", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T661() As String
            Get
                Return ResourceManager.GetString("T661", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6610() As String
            Get
                Return ResourceManager.GetString("T6610", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6611() As String
            Get
                Return ResourceManager.GetString("T6611", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6612() As String
            Get
                Return ResourceManager.GetString("T6612", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6613() As String
            Get
                Return ResourceManager.GetString("T6613", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6614() As String
            Get
                Return ResourceManager.GetString("T6614", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6615() As String
            Get
                Return ResourceManager.GetString("T6615", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6616() As String
            Get
                Return ResourceManager.GetString("T6616", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6617() As String
            Get
                Return ResourceManager.GetString("T6617", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6618() As String
            Get
                Return ResourceManager.GetString("T6618", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6619() As String
            Get
                Return ResourceManager.GetString("T6619", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T662() As String
            Get
                Return ResourceManager.GetString("T662", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6620() As String
            Get
                Return ResourceManager.GetString("T6620", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6621() As String
            Get
                Return ResourceManager.GetString("T6621", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6622() As String
            Get
                Return ResourceManager.GetString("T6622", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6623() As String
            Get
                Return ResourceManager.GetString("T6623", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6624() As String
            Get
                Return ResourceManager.GetString("T6624", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6625() As String
            Get
                Return ResourceManager.GetString("T6625", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6626() As String
            Get
                Return ResourceManager.GetString("T6626", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6627() As String
            Get
                Return ResourceManager.GetString("T6627", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6628() As String
            Get
                Return ResourceManager.GetString("T6628", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6629() As String
            Get
                Return ResourceManager.GetString("T6629", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T663() As String
            Get
                Return ResourceManager.GetString("T663", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6630() As String
            Get
                Return ResourceManager.GetString("T6630", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6631() As String
            Get
                Return ResourceManager.GetString("T6631", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6632() As String
            Get
                Return ResourceManager.GetString("T6632", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6633() As String
            Get
                Return ResourceManager.GetString("T6633", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6634() As String
            Get
                Return ResourceManager.GetString("T6634", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6635() As String
            Get
                Return ResourceManager.GetString("T6635", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6636() As String
            Get
                Return ResourceManager.GetString("T6636", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6637() As String
            Get
                Return ResourceManager.GetString("T6637", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6638() As String
            Get
                Return ResourceManager.GetString("T6638", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6639() As String
            Get
                Return ResourceManager.GetString("T6639", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T664() As String
            Get
                Return ResourceManager.GetString("T664", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6640() As String
            Get
                Return ResourceManager.GetString("T6640", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6641() As String
            Get
                Return ResourceManager.GetString("T6641", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6642() As String
            Get
                Return ResourceManager.GetString("T6642", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6643() As String
            Get
                Return ResourceManager.GetString("T6643", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6644() As String
            Get
                Return ResourceManager.GetString("T6644", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6645() As String
            Get
                Return ResourceManager.GetString("T6645", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6646() As String
            Get
                Return ResourceManager.GetString("T6646", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6647() As String
            Get
                Return ResourceManager.GetString("T6647", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6648() As String
            Get
                Return ResourceManager.GetString("T6648", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6649() As String
            Get
                Return ResourceManager.GetString("T6649", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T665() As String
            Get
                Return ResourceManager.GetString("T665", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6650() As String
            Get
                Return ResourceManager.GetString("T6650", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6651() As String
            Get
                Return ResourceManager.GetString("T6651", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6652() As String
            Get
                Return ResourceManager.GetString("T6652", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6653() As String
            Get
                Return ResourceManager.GetString("T6653", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6654() As String
            Get
                Return ResourceManager.GetString("T6654", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6655() As String
            Get
                Return ResourceManager.GetString("T6655", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6656() As String
            Get
                Return ResourceManager.GetString("T6656", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6657() As String
            Get
                Return ResourceManager.GetString("T6657", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6658() As String
            Get
                Return ResourceManager.GetString("T6658", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6659() As String
            Get
                Return ResourceManager.GetString("T6659", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T666() As String
            Get
                Return ResourceManager.GetString("T666", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6660() As String
            Get
                Return ResourceManager.GetString("T6660", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6661() As String
            Get
                Return ResourceManager.GetString("T6661", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6662() As String
            Get
                Return ResourceManager.GetString("T6662", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6663() As String
            Get
                Return ResourceManager.GetString("T6663", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6664() As String
            Get
                Return ResourceManager.GetString("T6664", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6665() As String
            Get
                Return ResourceManager.GetString("T6665", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6666() As String
            Get
                Return ResourceManager.GetString("T6666", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6667() As String
            Get
                Return ResourceManager.GetString("T6667", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6668() As String
            Get
                Return ResourceManager.GetString("T6668", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6669() As String
            Get
                Return ResourceManager.GetString("T6669", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T667() As String
            Get
                Return ResourceManager.GetString("T667", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6670() As String
            Get
                Return ResourceManager.GetString("T6670", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6671() As String
            Get
                Return ResourceManager.GetString("T6671", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6672() As String
            Get
                Return ResourceManager.GetString("T6672", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6673() As String
            Get
                Return ResourceManager.GetString("T6673", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6674() As String
            Get
                Return ResourceManager.GetString("T6674", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6675() As String
            Get
                Return ResourceManager.GetString("T6675", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6676() As String
            Get
                Return ResourceManager.GetString("T6676", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6677() As String
            Get
                Return ResourceManager.GetString("T6677", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6678() As String
            Get
                Return ResourceManager.GetString("T6678", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6679() As String
            Get
                Return ResourceManager.GetString("T6679", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T668() As String
            Get
                Return ResourceManager.GetString("T668", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
