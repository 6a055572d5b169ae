Namespace My.Resources

    Partial Friend Class ResIdioma

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13415() As String
            Get
                Return ResourceManager.GetString("T13415", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13416() As String
            Get
                Return ResourceManager.GetString("T13416", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13417() As String
            Get
                Return ResourceManager.GetString("T13417", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13418() As String
            Get
                Return ResourceManager.GetString("T13418", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13419() As String
            Get
                Return ResourceManager.GetString("T13419", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13420() As String
            Get
                Return ResourceManager.GetString("T13420", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13421() As String
            Get
                Return ResourceManager.GetString("T13421", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13422() As String
            Get
                Return ResourceManager.GetString("T13422", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13423() As String
            Get
                Return ResourceManager.GetString("T13423", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13424() As String
            Get
                Return ResourceManager.GetString("T13424", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13425() As String
            Get
                Return ResourceManager.GetString("T13425", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13426() As String
            Get
                Return ResourceManager.GetString("T13426", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13427() As String
            Get
                Return ResourceManager.GetString("T13427", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13428() As String
            Get
                Return ResourceManager.GetString("T13428", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13429() As String
            Get
                Return ResourceManager.GetString("T13429", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1343() As String
            Get
                Return ResourceManager.GetString("T1343", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13430() As String
            Get
                Return ResourceManager.GetString("T13430", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13431() As String
            Get
                Return ResourceManager.GetString("T13431", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13432() As String
            Get
                Return ResourceManager.GetString("T13432", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13433() As String
            Get
                Return ResourceManager.GetString("T13433", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13434() As String
            Get
                Return ResourceManager.GetString("T13434", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13435() As String
            Get
                Return ResourceManager.GetString("T13435", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13436() As String
            Get
                Return ResourceManager.GetString("T13436", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13437() As String
            Get
                Return ResourceManager.GetString("T13437", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13438() As String
            Get
                Return ResourceManager.GetString("T13438", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13439() As String
            Get
                Return ResourceManager.GetString("T13439", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1344() As String
            Get
                Return ResourceManager.GetString("T1344", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13440() As String
            Get
                Return ResourceManager.GetString("T13440", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13441() As String
            Get
                Return ResourceManager.GetString("T13441", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13442() As String
            Get
                Return ResourceManager.GetString("T13442", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13443() As String
            Get
                Return ResourceManager.GetString("T13443", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13444() As String
            Get
                Return ResourceManager.GetString("T13444", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13446() As String
            Get
                Return ResourceManager.GetString("T13446", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13447() As String
            Get
                Return ResourceManager.GetString("T13447", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13448() As String
            Get
                Return ResourceManager.GetString("T13448", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13449() As String
            Get
                Return ResourceManager.GetString("T13449", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1345() As String
            Get
                Return ResourceManager.GetString("T1345", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13450() As String
            Get
                Return ResourceManager.GetString("T13450", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13451() As String
            Get
                Return ResourceManager.GetString("T13451", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13452() As String
            Get
                Return ResourceManager.GetString("T13452", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13453() As String
            Get
                Return ResourceManager.GetString("T13453", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13454() As String
            Get
                Return ResourceManager.GetString("T13454", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13455() As String
            Get
                Return ResourceManager.GetString("T13455", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13456() As String
            Get
                Return ResourceManager.GetString("T13456", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13457() As String
            Get
                Return ResourceManager.GetString("T13457", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13458() As String
            Get
                Return ResourceManager.GetString("T13458", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13459() As String
            Get
                Return ResourceManager.GetString("T13459", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1346() As String
            Get
                Return ResourceManager.GetString("T1346", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13460() As String
            Get
                Return ResourceManager.GetString("T13460", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13461() As String
            Get
                Return ResourceManager.GetString("T13461", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13462() As String
            Get
                Return ResourceManager.GetString("T13462", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13463() As String
            Get
                Return ResourceManager.GetString("T13463", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13464() As String
            Get
                Return ResourceManager.GetString("T13464", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13465() As String
            Get
                Return ResourceManager.GetString("T13465", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13466() As String
            Get
                Return ResourceManager.GetString("T13466", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13467() As String
            Get
                Return ResourceManager.GetString("T13467", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13468() As String
            Get
                Return ResourceManager.GetString("T13468", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13469() As String
            Get
                Return ResourceManager.GetString("T13469", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1347() As String
            Get
                Return ResourceManager.GetString("T1347", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13470() As String
            Get
                Return ResourceManager.GetString("T13470", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13471() As String
            Get
                Return ResourceManager.GetString("T13471", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13473() As String
            Get
                Return ResourceManager.GetString("T13473", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13474() As String
            Get
                Return ResourceManager.GetString("T13474", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13475() As String
            Get
                Return ResourceManager.GetString("T13475", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13476() As String
            Get
                Return ResourceManager.GetString("T13476", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13477() As String
            Get
                Return ResourceManager.GetString("T13477", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13478() As String
            Get
                Return ResourceManager.GetString("T13478", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13479() As String
            Get
                Return ResourceManager.GetString("T13479", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1348() As String
            Get
                Return ResourceManager.GetString("T1348", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13480() As String
            Get
                Return ResourceManager.GetString("T13480", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13481() As String
            Get
                Return ResourceManager.GetString("T13481", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13482() As String
            Get
                Return ResourceManager.GetString("T13482", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13483() As String
            Get
                Return ResourceManager.GetString("T13483", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13484() As String
            Get
                Return ResourceManager.GetString("T13484", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13485() As String
            Get
                Return ResourceManager.GetString("T13485", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13486() As String
            Get
                Return ResourceManager.GetString("T13486", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13487() As String
            Get
                Return ResourceManager.GetString("T13487", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13488() As String
            Get
                Return ResourceManager.GetString("T13488", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13489() As String
            Get
                Return ResourceManager.GetString("T13489", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1349() As String
            Get
                Return ResourceManager.GetString("T1349", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13491() As String
            Get
                Return ResourceManager.GetString("T13491", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13492() As String
            Get
                Return ResourceManager.GetString("T13492", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13493() As String
            Get
                Return ResourceManager.GetString("T13493", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13494() As String
            Get
                Return ResourceManager.GetString("T13494", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13495() As String
            Get
                Return ResourceManager.GetString("T13495", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13496() As String
            Get
                Return ResourceManager.GetString("T13496", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13497() As String
            Get
                Return ResourceManager.GetString("T13497", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13498() As String
            Get
                Return ResourceManager.GetString("T13498", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13499() As String
            Get
                Return ResourceManager.GetString("T13499", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T135() As String
            Get
                Return ResourceManager.GetString("T135", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1350() As String
            Get
                Return ResourceManager.GetString("T1350", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13500() As String
            Get
                Return ResourceManager.GetString("T13500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13501() As String
            Get
                Return ResourceManager.GetString("T13501", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13502() As String
            Get
                Return ResourceManager.GetString("T13502", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13503() As String
            Get
                Return ResourceManager.GetString("T13503", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13504() As String
            Get
                Return ResourceManager.GetString("T13504", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13505() As String
            Get
                Return ResourceManager.GetString("T13505", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13506() As String
            Get
                Return ResourceManager.GetString("T13506", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13507() As String
            Get
                Return ResourceManager.GetString("T13507", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13508() As String
            Get
                Return ResourceManager.GetString("T13508", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13509() As String
            Get
                Return ResourceManager.GetString("T13509", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13510() As String
            Get
                Return ResourceManager.GetString("T13510", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13511() As String
            Get
                Return ResourceManager.GetString("T13511", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13512() As String
            Get
                Return ResourceManager.GetString("T13512", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13513() As String
            Get
                Return ResourceManager.GetString("T13513", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13514() As String
            Get
                Return ResourceManager.GetString("T13514", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13515() As String
            Get
                Return ResourceManager.GetString("T13515", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13516() As String
            Get
                Return ResourceManager.GetString("T13516", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13518() As String
            Get
                Return ResourceManager.GetString("T13518", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13519() As String
            Get
                Return ResourceManager.GetString("T13519", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13520() As String
            Get
                Return ResourceManager.GetString("T13520", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13521() As String
            Get
                Return ResourceManager.GetString("T13521", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13522() As String
            Get
                Return ResourceManager.GetString("T13522", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13523() As String
            Get
                Return ResourceManager.GetString("T13523", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1353() As String
            Get
                Return ResourceManager.GetString("T1353", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1354() As String
            Get
                Return ResourceManager.GetString("T1354", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1355() As String
            Get
                Return ResourceManager.GetString("T1355", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1356() As String
            Get
                Return ResourceManager.GetString("T1356", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1357() As String
            Get
                Return ResourceManager.GetString("T1357", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1358() As String
            Get
                Return ResourceManager.GetString("T1358", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13588() As String
            Get
                Return ResourceManager.GetString("T13588", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13589() As String
            Get
                Return ResourceManager.GetString("T13589", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1359() As String
            Get
                Return ResourceManager.GetString("T1359", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13596() As String
            Get
                Return ResourceManager.GetString("T13596", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13597() As String
            Get
                Return ResourceManager.GetString("T13597", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13598() As String
            Get
                Return ResourceManager.GetString("T13598", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13599() As String
            Get
                Return ResourceManager.GetString("T13599", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T136() As String
            Get
                Return ResourceManager.GetString("T136", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1360() As String
            Get
                Return ResourceManager.GetString("T1360", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13600() As String
            Get
                Return ResourceManager.GetString("T13600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13601() As String
            Get
                Return ResourceManager.GetString("T13601", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13602() As String
            Get
                Return ResourceManager.GetString("T13602", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13603() As String
            Get
                Return ResourceManager.GetString("T13603", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13604() As String
            Get
                Return ResourceManager.GetString("T13604", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13605() As String
            Get
                Return ResourceManager.GetString("T13605", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13606() As String
            Get
                Return ResourceManager.GetString("T13606", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13607() As String
            Get
                Return ResourceManager.GetString("T13607", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13608() As String
            Get
                Return ResourceManager.GetString("T13608", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13609() As String
            Get
                Return ResourceManager.GetString("T13609", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1361() As String
            Get
                Return ResourceManager.GetString("T1361", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13610() As String
            Get
                Return ResourceManager.GetString("T13610", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13611() As String
            Get
                Return ResourceManager.GetString("T13611", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13612() As String
            Get
                Return ResourceManager.GetString("T13612", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13613() As String
            Get
                Return ResourceManager.GetString("T13613", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13614() As String
            Get
                Return ResourceManager.GetString("T13614", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13615() As String
            Get
                Return ResourceManager.GetString("T13615", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13616() As String
            Get
                Return ResourceManager.GetString("T13616", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13617() As String
            Get
                Return ResourceManager.GetString("T13617", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13618() As String
            Get
                Return ResourceManager.GetString("T13618", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13619() As String
            Get
                Return ResourceManager.GetString("T13619", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1362() As String
            Get
                Return ResourceManager.GetString("T1362", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13620() As String
            Get
                Return ResourceManager.GetString("T13620", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13621() As String
            Get
                Return ResourceManager.GetString("T13621", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13622() As String
            Get
                Return ResourceManager.GetString("T13622", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13623() As String
            Get
                Return ResourceManager.GetString("T13623", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13624() As String
            Get
                Return ResourceManager.GetString("T13624", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13625() As String
            Get
                Return ResourceManager.GetString("T13625", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13626() As String
            Get
                Return ResourceManager.GetString("T13626", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13627() As String
            Get
                Return ResourceManager.GetString("T13627", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13628() As String
            Get
                Return ResourceManager.GetString("T13628", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13629() As String
            Get
                Return ResourceManager.GetString("T13629", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1363() As String
            Get
                Return ResourceManager.GetString("T1363", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13630() As String
            Get
                Return ResourceManager.GetString("T13630", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13631() As String
            Get
                Return ResourceManager.GetString("T13631", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13632() As String
            Get
                Return ResourceManager.GetString("T13632", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13633() As String
            Get
                Return ResourceManager.GetString("T13633", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13635() As String
            Get
                Return ResourceManager.GetString("T13635", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13636() As String
            Get
                Return ResourceManager.GetString("T13636", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13637() As String
            Get
                Return ResourceManager.GetString("T13637", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1364() As String
            Get
                Return ResourceManager.GetString("T1364", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13643() As String
            Get
                Return ResourceManager.GetString("T13643", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13644() As String
            Get
                Return ResourceManager.GetString("T13644", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13646() As String
            Get
                Return ResourceManager.GetString("T13646", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13647() As String
            Get
                Return ResourceManager.GetString("T13647", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13648() As String
            Get
                Return ResourceManager.GetString("T13648", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13649() As String
            Get
                Return ResourceManager.GetString("T13649", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1365() As String
            Get
                Return ResourceManager.GetString("T1365", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13650() As String
            Get
                Return ResourceManager.GetString("T13650", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13651() As String
            Get
                Return ResourceManager.GetString("T13651", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13652() As String
            Get
                Return ResourceManager.GetString("T13652", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13653() As String
            Get
                Return ResourceManager.GetString("T13653", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13654() As String
            Get
                Return ResourceManager.GetString("T13654", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13656() As String
            Get
                Return ResourceManager.GetString("T13656", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13657() As String
            Get
                Return ResourceManager.GetString("T13657", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13658() As String
            Get
                Return ResourceManager.GetString("T13658", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13659() As String
            Get
                Return ResourceManager.GetString("T13659", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1366() As String
            Get
                Return ResourceManager.GetString("T1366", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13660() As String
            Get
                Return ResourceManager.GetString("T13660", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13661() As String
            Get
                Return ResourceManager.GetString("T13661", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13662() As String
            Get
                Return ResourceManager.GetString("T13662", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13663() As String
            Get
                Return ResourceManager.GetString("T13663", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13664() As String
            Get
                Return ResourceManager.GetString("T13664", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13665() As String
            Get
                Return ResourceManager.GetString("T13665", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13666() As String
            Get
                Return ResourceManager.GetString("T13666", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13667() As String
            Get
                Return ResourceManager.GetString("T13667", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13668() As String
            Get
                Return ResourceManager.GetString("T13668", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13669() As String
            Get
                Return ResourceManager.GetString("T13669", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1367() As String
            Get
                Return ResourceManager.GetString("T1367", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13670() As String
            Get
                Return ResourceManager.GetString("T13670", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13671() As String
            Get
                Return ResourceManager.GetString("T13671", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13672() As String
            Get
                Return ResourceManager.GetString("T13672", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13673() As String
            Get
                Return ResourceManager.GetString("T13673", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13674() As String
            Get
                Return ResourceManager.GetString("T13674", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13675() As String
            Get
                Return ResourceManager.GetString("T13675", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13676() As String
            Get
                Return ResourceManager.GetString("T13676", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13677() As String
            Get
                Return ResourceManager.GetString("T13677", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13678() As String
            Get
                Return ResourceManager.GetString("T13678", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13679() As String
            Get
                Return ResourceManager.GetString("T13679", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1368() As String
            Get
                Return ResourceManager.GetString("T1368", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13680() As String
            Get
                Return ResourceManager.GetString("T13680", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13681() As String
            Get
                Return ResourceManager.GetString("T13681", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13682() As String
            Get
                Return ResourceManager.GetString("T13682", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13683() As String
            Get
                Return ResourceManager.GetString("T13683", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13684() As String
            Get
                Return ResourceManager.GetString("T13684", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13685() As String
            Get
                Return ResourceManager.GetString("T13685", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13686() As String
            Get
                Return ResourceManager.GetString("T13686", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13687() As String
            Get
                Return ResourceManager.GetString("T13687", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13688() As String
            Get
                Return ResourceManager.GetString("T13688", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13689() As String
            Get
                Return ResourceManager.GetString("T13689", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1369() As String
            Get
                Return ResourceManager.GetString("T1369", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13690() As String
            Get
                Return ResourceManager.GetString("T13690", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13691() As String
            Get
                Return ResourceManager.GetString("T13691", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13692() As String
            Get
                Return ResourceManager.GetString("T13692", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13693() As String
            Get
                Return ResourceManager.GetString("T13693", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13694() As String
            Get
                Return ResourceManager.GetString("T13694", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13695() As String
            Get
                Return ResourceManager.GetString("T13695", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13696() As String
            Get
                Return ResourceManager.GetString("T13696", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13697() As String
            Get
                Return ResourceManager.GetString("T13697", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13698() As String
            Get
                Return ResourceManager.GetString("T13698", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13699() As String
            Get
                Return ResourceManager.GetString("T13699", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T137() As String
            Get
                Return ResourceManager.GetString("T137", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1370() As String
            Get
                Return ResourceManager.GetString("T1370", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13700() As String
            Get
                Return ResourceManager.GetString("T13700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13701() As String
            Get
                Return ResourceManager.GetString("T13701", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13702() As String
            Get
                Return ResourceManager.GetString("T13702", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13703() As String
            Get
                Return ResourceManager.GetString("T13703", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13704() As String
            Get
                Return ResourceManager.GetString("T13704", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13705() As String
            Get
                Return ResourceManager.GetString("T13705", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13706() As String
            Get
                Return ResourceManager.GetString("T13706", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13707() As String
            Get
                Return ResourceManager.GetString("T13707", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13708() As String
            Get
                Return ResourceManager.GetString("T13708", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13709() As String
            Get
                Return ResourceManager.GetString("T13709", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1371() As String
            Get
                Return ResourceManager.GetString("T1371", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13710() As String
            Get
                Return ResourceManager.GetString("T13710", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13711() As String
            Get
                Return ResourceManager.GetString("T13711", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13712() As String
            Get
                Return ResourceManager.GetString("T13712", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13713() As String
            Get
                Return ResourceManager.GetString("T13713", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13714() As String
            Get
                Return ResourceManager.GetString("T13714", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13715() As String
            Get
                Return ResourceManager.GetString("T13715", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13716() As String
            Get
                Return ResourceManager.GetString("T13716", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13717() As String
            Get
                Return ResourceManager.GetString("T13717", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13718() As String
            Get
                Return ResourceManager.GetString("T13718", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13719() As String
            Get
                Return ResourceManager.GetString("T13719", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1372() As String
            Get
                Return ResourceManager.GetString("T1372", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13720() As String
            Get
                Return ResourceManager.GetString("T13720", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13721() As String
            Get
                Return ResourceManager.GetString("T13721", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13722() As String
            Get
                Return ResourceManager.GetString("T13722", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13723() As String
            Get
                Return ResourceManager.GetString("T13723", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13724() As String
            Get
                Return ResourceManager.GetString("T13724", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13725() As String
            Get
                Return ResourceManager.GetString("T13725", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13726() As String
            Get
                Return ResourceManager.GetString("T13726", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13727() As String
            Get
                Return ResourceManager.GetString("T13727", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13728() As String
            Get
                Return ResourceManager.GetString("T13728", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13729() As String
            Get
                Return ResourceManager.GetString("T13729", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1373() As String
            Get
                Return ResourceManager.GetString("T1373", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13730() As String
            Get
                Return ResourceManager.GetString("T13730", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13731() As String
            Get
                Return ResourceManager.GetString("T13731", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13732() As String
            Get
                Return ResourceManager.GetString("T13732", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13733() As String
            Get
                Return ResourceManager.GetString("T13733", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13734() As String
            Get
                Return ResourceManager.GetString("T13734", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13735() As String
            Get
                Return ResourceManager.GetString("T13735", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13736() As String
            Get
                Return ResourceManager.GetString("T13736", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13737() As String
            Get
                Return ResourceManager.GetString("T13737", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13738() As String
            Get
                Return ResourceManager.GetString("T13738", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13739() As String
            Get
                Return ResourceManager.GetString("T13739", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T1374() As String
            Get
                Return ResourceManager.GetString("T1374", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13740() As String
            Get
                Return ResourceManager.GetString("T13740", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13741() As String
            Get
                Return ResourceManager.GetString("T13741", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13742() As String
            Get
                Return ResourceManager.GetString("T13742", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13743() As String
            Get
                Return ResourceManager.GetString("T13743", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13744() As String
            Get
                Return ResourceManager.GetString("T13744", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13745() As String
            Get
                Return ResourceManager.GetString("T13745", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13746() As String
            Get
                Return ResourceManager.GetString("T13746", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13747() As String
            Get
                Return ResourceManager.GetString("T13747", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13748() As String
            Get
                Return ResourceManager.GetString("T13748", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida en caché.
        '''</summary>
        Friend Shared ReadOnly Property T13749() As String
            Get
                Return ResourceManager.GetString("T13749", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
