Namespace My.Resources

    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    Partial Friend Class ResIdioma

        '''<summary>
        '''  Busca una cadena traducida similar a T6680.
        '''</summary>
        Friend Shared ReadOnly Property T6680() As String
            Get
                Return ResourceManager.GetString("T6680", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6681.
        '''</summary>
        Friend Shared ReadOnly Property T6681() As String
            Get
                Return ResourceManager.GetString("T6681", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6682.
        '''</summary>
        Friend Shared ReadOnly Property T6682() As String
            Get
                Return ResourceManager.GetString("T6682", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6683.
        '''</summary>
        Friend Shared ReadOnly Property T6683() As String
            Get
                Return ResourceManager.GetString("T6683", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6684.
        '''</summary>
        Friend Shared ReadOnly Property T6684() As String
            Get
                Return ResourceManager.GetString("T6684", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6685.
        '''</summary>
        Friend Shared ReadOnly Property T6685() As String
            Get
                Return ResourceManager.GetString("T6685", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6686.
        '''</summary>
        Friend Shared ReadOnly Property T6686() As String
            Get
                Return ResourceManager.GetString("T6686", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6687.
        '''</summary>
        Friend Shared ReadOnly Property T6687() As String
            Get
                Return ResourceManager.GetString("T6687", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6688.
        '''</summary>
        Friend Shared ReadOnly Property T6688() As String
            Get
                Return ResourceManager.GetString("T6688", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6689.
        '''</summary>
        Friend Shared ReadOnly Property T6689() As String
            Get
                Return ResourceManager.GetString("T6689", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T669.
        '''</summary>
        Friend Shared ReadOnly Property T669() As String
            Get
                Return ResourceManager.GetString("T669", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6690.
        '''</summary>
        Friend Shared ReadOnly Property T6690() As String
            Get
                Return ResourceManager.GetString("T6690", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6691.
        '''</summary>
        Friend Shared ReadOnly Property T6691() As String
            Get
                Return ResourceManager.GetString("T6691", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6692.
        '''</summary>
        Friend Shared ReadOnly Property T6692() As String
            Get
                Return ResourceManager.GetString("T6692", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6693.
        '''</summary>
        Friend Shared ReadOnly Property T6693() As String
            Get
                Return ResourceManager.GetString("T6693", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6695.
        '''</summary>
        Friend Shared ReadOnly Property T6695() As String
            Get
                Return ResourceManager.GetString("T6695", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6696.
        '''</summary>
        Friend Shared ReadOnly Property T6696() As String
            Get
                Return ResourceManager.GetString("T6696", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6697.
        '''</summary>
        Friend Shared ReadOnly Property T6697() As String
            Get
                Return ResourceManager.GetString("T6697", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6698.
        '''</summary>
        Friend Shared ReadOnly Property T6698() As String
            Get
                Return ResourceManager.GetString("T6698", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6699.
        '''</summary>
        Friend Shared ReadOnly Property T6699() As String
            Get
                Return ResourceManager.GetString("T6699", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T67.
        '''</summary>
        Friend Shared ReadOnly Property T67() As String
            Get
                Return ResourceManager.GetString("T67", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T670.
        '''</summary>
        Friend Shared ReadOnly Property T670() As String
            Get
                Return ResourceManager.GetString("T670", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6700.
        '''</summary>
        Friend Shared ReadOnly Property T6700() As String
            Get
                Return ResourceManager.GetString("T6700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6701.
        '''</summary>
        Friend Shared ReadOnly Property T6701() As String
            Get
                Return ResourceManager.GetString("T6701", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6702.
        '''</summary>
        Friend Shared ReadOnly Property T6702() As String
            Get
                Return ResourceManager.GetString("T6702", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6703.
        '''</summary>
        Friend Shared ReadOnly Property T6703() As String
            Get
                Return ResourceManager.GetString("T6703", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6704.
        '''</summary>
        Friend Shared ReadOnly Property T6704() As String
            Get
                Return ResourceManager.GetString("T6704", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6705.
        '''</summary>
        Friend Shared ReadOnly Property T6705() As String
            Get
                Return ResourceManager.GetString("T6705", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6706.
        '''</summary>
        Friend Shared ReadOnly Property T6706() As String
            Get
                Return ResourceManager.GetString("T6706", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6707.
        '''</summary>
        Friend Shared ReadOnly Property T6707() As String
            Get
                Return ResourceManager.GetString("T6707", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6708.
        '''</summary>
        Friend Shared ReadOnly Property T6708() As String
            Get
                Return ResourceManager.GetString("T6708", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6709.
        '''</summary>
        Friend Shared ReadOnly Property T6709() As String
            Get
                Return ResourceManager.GetString("T6709", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T671.
        '''</summary>
        Friend Shared ReadOnly Property T671() As String
            Get
                Return ResourceManager.GetString("T671", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6710.
        '''</summary>
        Friend Shared ReadOnly Property T6710() As String
            Get
                Return ResourceManager.GetString("T6710", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6711.
        '''</summary>
        Friend Shared ReadOnly Property T6711() As String
            Get
                Return ResourceManager.GetString("T6711", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6712.
        '''</summary>
        Friend Shared ReadOnly Property T6712() As String
            Get
                Return ResourceManager.GetString("T6712", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6713.
        '''</summary>
        Friend Shared ReadOnly Property T6713() As String
            Get
                Return ResourceManager.GetString("T6713", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6714.
        '''</summary>
        Friend Shared ReadOnly Property T6714() As String
            Get
                Return ResourceManager.GetString("T6714", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6715.
        '''</summary>
        Friend Shared ReadOnly Property T6715() As String
            Get
                Return ResourceManager.GetString("T6715", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6716.
        '''</summary>
        Friend Shared ReadOnly Property T6716() As String
            Get
                Return ResourceManager.GetString("T6716", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6717.
        '''</summary>
        Friend Shared ReadOnly Property T6717() As String
            Get
                Return ResourceManager.GetString("T6717", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6718.
        '''</summary>
        Friend Shared ReadOnly Property T6718() As String
            Get
                Return ResourceManager.GetString("T6718", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6719.
        '''</summary>
        Friend Shared ReadOnly Property T6719() As String
            Get
                Return ResourceManager.GetString("T6719", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T672.
        '''</summary>
        Friend Shared ReadOnly Property T672() As String
            Get
                Return ResourceManager.GetString("T672", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6720.
        '''</summary>
        Friend Shared ReadOnly Property T6720() As String
            Get
                Return ResourceManager.GetString("T6720", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6721.
        '''</summary>
        Friend Shared ReadOnly Property T6721() As String
            Get
                Return ResourceManager.GetString("T6721", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6722.
        '''</summary>
        Friend Shared ReadOnly Property T6722() As String
            Get
                Return ResourceManager.GetString("T6722", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6723.
        '''</summary>
        Friend Shared ReadOnly Property T6723() As String
            Get
                Return ResourceManager.GetString("T6723", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6724.
        '''</summary>
        Friend Shared ReadOnly Property T6724() As String
            Get
                Return ResourceManager.GetString("T6724", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6725.
        '''</summary>
        Friend Shared ReadOnly Property T6725() As String
            Get
                Return ResourceManager.GetString("T6725", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6726.
        '''</summary>
        Friend Shared ReadOnly Property T6726() As String
            Get
                Return ResourceManager.GetString("T6726", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6727.
        '''</summary>
        Friend Shared ReadOnly Property T6727() As String
            Get
                Return ResourceManager.GetString("T6727", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6728.
        '''</summary>
        Friend Shared ReadOnly Property T6728() As String
            Get
                Return ResourceManager.GetString("T6728", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6729.
        '''</summary>
        Friend Shared ReadOnly Property T6729() As String
            Get
                Return ResourceManager.GetString("T6729", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T673.
        '''</summary>
        Friend Shared ReadOnly Property T673() As String
            Get
                Return ResourceManager.GetString("T673", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6730.
        '''</summary>
        Friend Shared ReadOnly Property T6730() As String
            Get
                Return ResourceManager.GetString("T6730", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6731.
        '''</summary>
        Friend Shared ReadOnly Property T6731() As String
            Get
                Return ResourceManager.GetString("T6731", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6732.
        '''</summary>
        Friend Shared ReadOnly Property T6732() As String
            Get
                Return ResourceManager.GetString("T6732", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6733.
        '''</summary>
        Friend Shared ReadOnly Property T6733() As String
            Get
                Return ResourceManager.GetString("T6733", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6734.
        '''</summary>
        Friend Shared ReadOnly Property T6734() As String
            Get
                Return ResourceManager.GetString("T6734", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6735.
        '''</summary>
        Friend Shared ReadOnly Property T6735() As String
            Get
                Return ResourceManager.GetString("T6735", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6736.
        '''</summary>
        Friend Shared ReadOnly Property T6736() As String
            Get
                Return ResourceManager.GetString("T6736", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6737.
        '''</summary>
        Friend Shared ReadOnly Property T6737() As String
            Get
                Return ResourceManager.GetString("T6737", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6738.
        '''</summary>
        Friend Shared ReadOnly Property T6738() As String
            Get
                Return ResourceManager.GetString("T6738", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6739.
        '''</summary>
        Friend Shared ReadOnly Property T6739() As String
            Get
                Return ResourceManager.GetString("T6739", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T674.
        '''</summary>
        Friend Shared ReadOnly Property T674() As String
            Get
                Return ResourceManager.GetString("T674", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6740.
        '''</summary>
        Friend Shared ReadOnly Property T6740() As String
            Get
                Return ResourceManager.GetString("T6740", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6741.
        '''</summary>
        Friend Shared ReadOnly Property T6741() As String
            Get
                Return ResourceManager.GetString("T6741", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6742.
        '''</summary>
        Friend Shared ReadOnly Property T6742() As String
            Get
                Return ResourceManager.GetString("T6742", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6743.
        '''</summary>
        Friend Shared ReadOnly Property T6743() As String
            Get
                Return ResourceManager.GetString("T6743", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6744.
        '''</summary>
        Friend Shared ReadOnly Property T6744() As String
            Get
                Return ResourceManager.GetString("T6744", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6745.
        '''</summary>
        Friend Shared ReadOnly Property T6745() As String
            Get
                Return ResourceManager.GetString("T6745", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6746.
        '''</summary>
        Friend Shared ReadOnly Property T6746() As String
            Get
                Return ResourceManager.GetString("T6746", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6747.
        '''</summary>
        Friend Shared ReadOnly Property T6747() As String
            Get
                Return ResourceManager.GetString("T6747", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6748.
        '''</summary>
        Friend Shared ReadOnly Property T6748() As String
            Get
                Return ResourceManager.GetString("T6748", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6749.
        '''</summary>
        Friend Shared ReadOnly Property T6749() As String
            Get
                Return ResourceManager.GetString("T6749", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T675.
        '''</summary>
        Friend Shared ReadOnly Property T675() As String
            Get
                Return ResourceManager.GetString("T675", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6750.
        '''</summary>
        Friend Shared ReadOnly Property T6750() As String
            Get
                Return ResourceManager.GetString("T6750", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6751.
        '''</summary>
        Friend Shared ReadOnly Property T6751() As String
            Get
                Return ResourceManager.GetString("T6751", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6752.
        '''</summary>
        Friend Shared ReadOnly Property T6752() As String
            Get
                Return ResourceManager.GetString("T6752", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6753.
        '''</summary>
        Friend Shared ReadOnly Property T6753() As String
            Get
                Return ResourceManager.GetString("T6753", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6754.
        '''</summary>
        Friend Shared ReadOnly Property T6754() As String
            Get
                Return ResourceManager.GetString("T6754", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6755.
        '''</summary>
        Friend Shared ReadOnly Property T6755() As String
            Get
                Return ResourceManager.GetString("T6755", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6756.
        '''</summary>
        Friend Shared ReadOnly Property T6756() As String
            Get
                Return ResourceManager.GetString("T6756", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6757.
        '''</summary>
        Friend Shared ReadOnly Property T6757() As String
            Get
                Return ResourceManager.GetString("T6757", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6758.
        '''</summary>
        Friend Shared ReadOnly Property T6758() As String
            Get
                Return ResourceManager.GetString("T6758", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6759.
        '''</summary>
        Friend Shared ReadOnly Property T6759() As String
            Get
                Return ResourceManager.GetString("T6759", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T676.
        '''</summary>
        Friend Shared ReadOnly Property T676() As String
            Get
                Return ResourceManager.GetString("T676", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6760.
        '''</summary>
        Friend Shared ReadOnly Property T6760() As String
            Get
                Return ResourceManager.GetString("T6760", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6761.
        '''</summary>
        Friend Shared ReadOnly Property T6761() As String
            Get
                Return ResourceManager.GetString("T6761", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6762.
        '''</summary>
        Friend Shared ReadOnly Property T6762() As String
            Get
                Return ResourceManager.GetString("T6762", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6763.
        '''</summary>
        Friend Shared ReadOnly Property T6763() As String
            Get
                Return ResourceManager.GetString("T6763", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6764.
        '''</summary>
        Friend Shared ReadOnly Property T6764() As String
            Get
                Return ResourceManager.GetString("T6764", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6765.
        '''</summary>
        Friend Shared ReadOnly Property T6765() As String
            Get
                Return ResourceManager.GetString("T6765", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6766.
        '''</summary>
        Friend Shared ReadOnly Property T6766() As String
            Get
                Return ResourceManager.GetString("T6766", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6767.
        '''</summary>
        Friend Shared ReadOnly Property T6767() As String
            Get
                Return ResourceManager.GetString("T6767", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6768.
        '''</summary>
        Friend Shared ReadOnly Property T6768() As String
            Get
                Return ResourceManager.GetString("T6768", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6769.
        '''</summary>
        Friend Shared ReadOnly Property T6769() As String
            Get
                Return ResourceManager.GetString("T6769", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T677.
        '''</summary>
        Friend Shared ReadOnly Property T677() As String
            Get
                Return ResourceManager.GetString("T677", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6770.
        '''</summary>
        Friend Shared ReadOnly Property T6770() As String
            Get
                Return ResourceManager.GetString("T6770", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6771.
        '''</summary>
        Friend Shared ReadOnly Property T6771() As String
            Get
                Return ResourceManager.GetString("T6771", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6772.
        '''</summary>
        Friend Shared ReadOnly Property T6772() As String
            Get
                Return ResourceManager.GetString("T6772", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6773.
        '''</summary>
        Friend Shared ReadOnly Property T6773() As String
            Get
                Return ResourceManager.GetString("T6773", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6774.
        '''</summary>
        Friend Shared ReadOnly Property T6774() As String
            Get
                Return ResourceManager.GetString("T6774", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6775.
        '''</summary>
        Friend Shared ReadOnly Property T6775() As String
            Get
                Return ResourceManager.GetString("T6775", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6776.
        '''</summary>
        Friend Shared ReadOnly Property T6776() As String
            Get
                Return ResourceManager.GetString("T6776", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6777.
        '''</summary>
        Friend Shared ReadOnly Property T6777() As String
            Get
                Return ResourceManager.GetString("T6777", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6778.
        '''</summary>
        Friend Shared ReadOnly Property T6778() As String
            Get
                Return ResourceManager.GetString("T6778", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6779.
        '''</summary>
        Friend Shared ReadOnly Property T6779() As String
            Get
                Return ResourceManager.GetString("T6779", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T678.
        '''</summary>
        Friend Shared ReadOnly Property T678() As String
            Get
                Return ResourceManager.GetString("T678", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6780.
        '''</summary>
        Friend Shared ReadOnly Property T6780() As String
            Get
                Return ResourceManager.GetString("T6780", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6781.
        '''</summary>
        Friend Shared ReadOnly Property T6781() As String
            Get
                Return ResourceManager.GetString("T6781", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6782.
        '''</summary>
        Friend Shared ReadOnly Property T6782() As String
            Get
                Return ResourceManager.GetString("T6782", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6783.
        '''</summary>
        Friend Shared ReadOnly Property T6783() As String
            Get
                Return ResourceManager.GetString("T6783", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6784.
        '''</summary>
        Friend Shared ReadOnly Property T6784() As String
            Get
                Return ResourceManager.GetString("T6784", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6785.
        '''</summary>
        Friend Shared ReadOnly Property T6785() As String
            Get
                Return ResourceManager.GetString("T6785", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6786.
        '''</summary>
        Friend Shared ReadOnly Property T6786() As String
            Get
                Return ResourceManager.GetString("T6786", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6787.
        '''</summary>
        Friend Shared ReadOnly Property T6787() As String
            Get
                Return ResourceManager.GetString("T6787", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6788.
        '''</summary>
        Friend Shared ReadOnly Property T6788() As String
            Get
                Return ResourceManager.GetString("T6788", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6789.
        '''</summary>
        Friend Shared ReadOnly Property T6789() As String
            Get
                Return ResourceManager.GetString("T6789", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T679.
        '''</summary>
        Friend Shared ReadOnly Property T679() As String
            Get
                Return ResourceManager.GetString("T679", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6790.
        '''</summary>
        Friend Shared ReadOnly Property T6790() As String
            Get
                Return ResourceManager.GetString("T6790", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6791.
        '''</summary>
        Friend Shared ReadOnly Property T6791() As String
            Get
                Return ResourceManager.GetString("T6791", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6792.
        '''</summary>
        Friend Shared ReadOnly Property T6792() As String
            Get
                Return ResourceManager.GetString("T6792", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6793.
        '''</summary>
        Friend Shared ReadOnly Property T6793() As String
            Get
                Return ResourceManager.GetString("T6793", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6794.
        '''</summary>
        Friend Shared ReadOnly Property T6794() As String
            Get
                Return ResourceManager.GetString("T6794", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6795.
        '''</summary>
        Friend Shared ReadOnly Property T6795() As String
            Get
                Return ResourceManager.GetString("T6795", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6796.
        '''</summary>
        Friend Shared ReadOnly Property T6796() As String
            Get
                Return ResourceManager.GetString("T6796", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6797.
        '''</summary>
        Friend Shared ReadOnly Property T6797() As String
            Get
                Return ResourceManager.GetString("T6797", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6798.
        '''</summary>
        Friend Shared ReadOnly Property T6798() As String
            Get
                Return ResourceManager.GetString("T6798", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6799.
        '''</summary>
        Friend Shared ReadOnly Property T6799() As String
            Get
                Return ResourceManager.GetString("T6799", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T68.
        '''</summary>
        Friend Shared ReadOnly Property T68() As String
            Get
                Return ResourceManager.GetString("T68", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T680.
        '''</summary>
        Friend Shared ReadOnly Property T680() As String
            Get
                Return ResourceManager.GetString("T680", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6800.
        '''</summary>
        Friend Shared ReadOnly Property T6800() As String
            Get
                Return ResourceManager.GetString("T6800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6801.
        '''</summary>
        Friend Shared ReadOnly Property T6801() As String
            Get
                Return ResourceManager.GetString("T6801", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6802.
        '''</summary>
        Friend Shared ReadOnly Property T6802() As String
            Get
                Return ResourceManager.GetString("T6802", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6803.
        '''</summary>
        Friend Shared ReadOnly Property T6803() As String
            Get
                Return ResourceManager.GetString("T6803", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6804.
        '''</summary>
        Friend Shared ReadOnly Property T6804() As String
            Get
                Return ResourceManager.GetString("T6804", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6805.
        '''</summary>
        Friend Shared ReadOnly Property T6805() As String
            Get
                Return ResourceManager.GetString("T6805", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6806.
        '''</summary>
        Friend Shared ReadOnly Property T6806() As String
            Get
                Return ResourceManager.GetString("T6806", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6807.
        '''</summary>
        Friend Shared ReadOnly Property T6807() As String
            Get
                Return ResourceManager.GetString("T6807", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6808.
        '''</summary>
        Friend Shared ReadOnly Property T6808() As String
            Get
                Return ResourceManager.GetString("T6808", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6809.
        '''</summary>
        Friend Shared ReadOnly Property T6809() As String
            Get
                Return ResourceManager.GetString("T6809", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T681.
        '''</summary>
        Friend Shared ReadOnly Property T681() As String
            Get
                Return ResourceManager.GetString("T681", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6810.
        '''</summary>
        Friend Shared ReadOnly Property T6810() As String
            Get
                Return ResourceManager.GetString("T6810", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6811.
        '''</summary>
        Friend Shared ReadOnly Property T6811() As String
            Get
                Return ResourceManager.GetString("T6811", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6812.
        '''</summary>
        Friend Shared ReadOnly Property T6812() As String
            Get
                Return ResourceManager.GetString("T6812", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6813.
        '''</summary>
        Friend Shared ReadOnly Property T6813() As String
            Get
                Return ResourceManager.GetString("T6813", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6814.
        '''</summary>
        Friend Shared ReadOnly Property T6814() As String
            Get
                Return ResourceManager.GetString("T6814", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6815.
        '''</summary>
        Friend Shared ReadOnly Property T6815() As String
            Get
                Return ResourceManager.GetString("T6815", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6816.
        '''</summary>
        Friend Shared ReadOnly Property T6816() As String
            Get
                Return ResourceManager.GetString("T6816", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6817.
        '''</summary>
        Friend Shared ReadOnly Property T6817() As String
            Get
                Return ResourceManager.GetString("T6817", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6818.
        '''</summary>
        Friend Shared ReadOnly Property T6818() As String
            Get
                Return ResourceManager.GetString("T6818", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6819.
        '''</summary>
        Friend Shared ReadOnly Property T6819() As String
            Get
                Return ResourceManager.GetString("T6819", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T682.
        '''</summary>
        Friend Shared ReadOnly Property T682() As String
            Get
                Return ResourceManager.GetString("T682", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6820.
        '''</summary>
        Friend Shared ReadOnly Property T6820() As String
            Get
                Return ResourceManager.GetString("T6820", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6821.
        '''</summary>
        Friend Shared ReadOnly Property T6821() As String
            Get
                Return ResourceManager.GetString("T6821", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6822.
        '''</summary>
        Friend Shared ReadOnly Property T6822() As String
            Get
                Return ResourceManager.GetString("T6822", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6823.
        '''</summary>
        Friend Shared ReadOnly Property T6823() As String
            Get
                Return ResourceManager.GetString("T6823", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6824.
        '''</summary>
        Friend Shared ReadOnly Property T6824() As String
            Get
                Return ResourceManager.GetString("T6824", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6825.
        '''</summary>
        Friend Shared ReadOnly Property T6825() As String
            Get
                Return ResourceManager.GetString("T6825", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6826.
        '''</summary>
        Friend Shared ReadOnly Property T6826() As String
            Get
                Return ResourceManager.GetString("T6826", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6827.
        '''</summary>
        Friend Shared ReadOnly Property T6827() As String
            Get
                Return ResourceManager.GetString("T6827", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6828.
        '''</summary>
        Friend Shared ReadOnly Property T6828() As String
            Get
                Return ResourceManager.GetString("T6828", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6829.
        '''</summary>
        Friend Shared ReadOnly Property T6829() As String
            Get
                Return ResourceManager.GetString("T6829", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T683.
        '''</summary>
        Friend Shared ReadOnly Property T683() As String
            Get
                Return ResourceManager.GetString("T683", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6830.
        '''</summary>
        Friend Shared ReadOnly Property T6830() As String
            Get
                Return ResourceManager.GetString("T6830", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6831.
        '''</summary>
        Friend Shared ReadOnly Property T6831() As String
            Get
                Return ResourceManager.GetString("T6831", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6832.
        '''</summary>
        Friend Shared ReadOnly Property T6832() As String
            Get
                Return ResourceManager.GetString("T6832", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6833.
        '''</summary>
        Friend Shared ReadOnly Property T6833() As String
            Get
                Return ResourceManager.GetString("T6833", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6834.
        '''</summary>
        Friend Shared ReadOnly Property T6834() As String
            Get
                Return ResourceManager.GetString("T6834", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6835.
        '''</summary>
        Friend Shared ReadOnly Property T6835() As String
            Get
                Return ResourceManager.GetString("T6835", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6836.
        '''</summary>
        Friend Shared ReadOnly Property T6836() As String
            Get
                Return ResourceManager.GetString("T6836", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6837.
        '''</summary>
        Friend Shared ReadOnly Property T6837() As String
            Get
                Return ResourceManager.GetString("T6837", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6838.
        '''</summary>
        Friend Shared ReadOnly Property T6838() As String
            Get
                Return ResourceManager.GetString("T6838", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6839.
        '''</summary>
        Friend Shared ReadOnly Property T6839() As String
            Get
                Return ResourceManager.GetString("T6839", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T684.
        '''</summary>
        Friend Shared ReadOnly Property T684() As String
            Get
                Return ResourceManager.GetString("T684", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6840.
        '''</summary>
        Friend Shared ReadOnly Property T6840() As String
            Get
                Return ResourceManager.GetString("T6840", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6841.
        '''</summary>
        Friend Shared ReadOnly Property T6841() As String
            Get
                Return ResourceManager.GetString("T6841", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6842.
        '''</summary>
        Friend Shared ReadOnly Property T6842() As String
            Get
                Return ResourceManager.GetString("T6842", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6843.
        '''</summary>
        Friend Shared ReadOnly Property T6843() As String
            Get
                Return ResourceManager.GetString("T6843", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6844.
        '''</summary>
        Friend Shared ReadOnly Property T6844() As String
            Get
                Return ResourceManager.GetString("T6844", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6845.
        '''</summary>
        Friend Shared ReadOnly Property T6845() As String
            Get
                Return ResourceManager.GetString("T6845", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6846.
        '''</summary>
        Friend Shared ReadOnly Property T6846() As String
            Get
                Return ResourceManager.GetString("T6846", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6847.
        '''</summary>
        Friend Shared ReadOnly Property T6847() As String
            Get
                Return ResourceManager.GetString("T6847", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6848.
        '''</summary>
        Friend Shared ReadOnly Property T6848() As String
            Get
                Return ResourceManager.GetString("T6848", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6849.
        '''</summary>
        Friend Shared ReadOnly Property T6849() As String
            Get
                Return ResourceManager.GetString("T6849", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T685.
        '''</summary>
        Friend Shared ReadOnly Property T685() As String
            Get
                Return ResourceManager.GetString("T685", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6850.
        '''</summary>
        Friend Shared ReadOnly Property T6850() As String
            Get
                Return ResourceManager.GetString("T6850", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6851.
        '''</summary>
        Friend Shared ReadOnly Property T6851() As String
            Get
                Return ResourceManager.GetString("T6851", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6852.
        '''</summary>
        Friend Shared ReadOnly Property T6852() As String
            Get
                Return ResourceManager.GetString("T6852", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6853.
        '''</summary>
        Friend Shared ReadOnly Property T6853() As String
            Get
                Return ResourceManager.GetString("T6853", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6854.
        '''</summary>
        Friend Shared ReadOnly Property T6854() As String
            Get
                Return ResourceManager.GetString("T6854", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6855.
        '''</summary>
        Friend Shared ReadOnly Property T6855() As String
            Get
                Return ResourceManager.GetString("T6855", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6856.
        '''</summary>
        Friend Shared ReadOnly Property T6856() As String
            Get
                Return ResourceManager.GetString("T6856", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6857.
        '''</summary>
        Friend Shared ReadOnly Property T6857() As String
            Get
                Return ResourceManager.GetString("T6857", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6858.
        '''</summary>
        Friend Shared ReadOnly Property T6858() As String
            Get
                Return ResourceManager.GetString("T6858", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6859.
        '''</summary>
        Friend Shared ReadOnly Property T6859() As String
            Get
                Return ResourceManager.GetString("T6859", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T686.
        '''</summary>
        Friend Shared ReadOnly Property T686() As String
            Get
                Return ResourceManager.GetString("T686", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6860.
        '''</summary>
        Friend Shared ReadOnly Property T6860() As String
            Get
                Return ResourceManager.GetString("T6860", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6861.
        '''</summary>
        Friend Shared ReadOnly Property T6861() As String
            Get
                Return ResourceManager.GetString("T6861", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6862.
        '''</summary>
        Friend Shared ReadOnly Property T6862() As String
            Get
                Return ResourceManager.GetString("T6862", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6863.
        '''</summary>
        Friend Shared ReadOnly Property T6863() As String
            Get
                Return ResourceManager.GetString("T6863", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6864.
        '''</summary>
        Friend Shared ReadOnly Property T6864() As String
            Get
                Return ResourceManager.GetString("T6864", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6865.
        '''</summary>
        Friend Shared ReadOnly Property T6865() As String
            Get
                Return ResourceManager.GetString("T6865", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6866.
        '''</summary>
        Friend Shared ReadOnly Property T6866() As String
            Get
                Return ResourceManager.GetString("T6866", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6867.
        '''</summary>
        Friend Shared ReadOnly Property T6867() As String
            Get
                Return ResourceManager.GetString("T6867", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6868.
        '''</summary>
        Friend Shared ReadOnly Property T6868() As String
            Get
                Return ResourceManager.GetString("T6868", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6869.
        '''</summary>
        Friend Shared ReadOnly Property T6869() As String
            Get
                Return ResourceManager.GetString("T6869", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T687.
        '''</summary>
        Friend Shared ReadOnly Property T687() As String
            Get
                Return ResourceManager.GetString("T687", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6870.
        '''</summary>
        Friend Shared ReadOnly Property T6870() As String
            Get
                Return ResourceManager.GetString("T6870", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6871.
        '''</summary>
        Friend Shared ReadOnly Property T6871() As String
            Get
                Return ResourceManager.GetString("T6871", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6872.
        '''</summary>
        Friend Shared ReadOnly Property T6872() As String
            Get
                Return ResourceManager.GetString("T6872", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6873.
        '''</summary>
        Friend Shared ReadOnly Property T6873() As String
            Get
                Return ResourceManager.GetString("T6873", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6875.
        '''</summary>
        Friend Shared ReadOnly Property T6875() As String
            Get
                Return ResourceManager.GetString("T6875", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6876.
        '''</summary>
        Friend Shared ReadOnly Property T6876() As String
            Get
                Return ResourceManager.GetString("T6876", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6877.
        '''</summary>
        Friend Shared ReadOnly Property T6877() As String
            Get
                Return ResourceManager.GetString("T6877", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6878.
        '''</summary>
        Friend Shared ReadOnly Property T6878() As String
            Get
                Return ResourceManager.GetString("T6878", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6879.
        '''</summary>
        Friend Shared ReadOnly Property T6879() As String
            Get
                Return ResourceManager.GetString("T6879", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T688.
        '''</summary>
        Friend Shared ReadOnly Property T688() As String
            Get
                Return ResourceManager.GetString("T688", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6880.
        '''</summary>
        Friend Shared ReadOnly Property T6880() As String
            Get
                Return ResourceManager.GetString("T6880", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6881.
        '''</summary>
        Friend Shared ReadOnly Property T6881() As String
            Get
                Return ResourceManager.GetString("T6881", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6882.
        '''</summary>
        Friend Shared ReadOnly Property T6882() As String
            Get
                Return ResourceManager.GetString("T6882", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6883.
        '''</summary>
        Friend Shared ReadOnly Property T6883() As String
            Get
                Return ResourceManager.GetString("T6883", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6884.
        '''</summary>
        Friend Shared ReadOnly Property T6884() As String
            Get
                Return ResourceManager.GetString("T6884", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6885.
        '''</summary>
        Friend Shared ReadOnly Property T6885() As String
            Get
                Return ResourceManager.GetString("T6885", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6886.
        '''</summary>
        Friend Shared ReadOnly Property T6886() As String
            Get
                Return ResourceManager.GetString("T6886", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6887.
        '''</summary>
        Friend Shared ReadOnly Property T6887() As String
            Get
                Return ResourceManager.GetString("T6887", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6888.
        '''</summary>
        Friend Shared ReadOnly Property T6888() As String
            Get
                Return ResourceManager.GetString("T6888", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6889.
        '''</summary>
        Friend Shared ReadOnly Property T6889() As String
            Get
                Return ResourceManager.GetString("T6889", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T689.
        '''</summary>
        Friend Shared ReadOnly Property T689() As String
            Get
                Return ResourceManager.GetString("T689", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6890.
        '''</summary>
        Friend Shared ReadOnly Property T6890() As String
            Get
                Return ResourceManager.GetString("T6890", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6891.
        '''</summary>
        Friend Shared ReadOnly Property T6891() As String
            Get
                Return ResourceManager.GetString("T6891", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6892.
        '''</summary>
        Friend Shared ReadOnly Property T6892() As String
            Get
                Return ResourceManager.GetString("T6892", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6893.
        '''</summary>
        Friend Shared ReadOnly Property T6893() As String
            Get
                Return ResourceManager.GetString("T6893", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6894.
        '''</summary>
        Friend Shared ReadOnly Property T6894() As String
            Get
                Return ResourceManager.GetString("T6894", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6895.
        '''</summary>
        Friend Shared ReadOnly Property T6895() As String
            Get
                Return ResourceManager.GetString("T6895", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6896.
        '''</summary>
        Friend Shared ReadOnly Property T6896() As String
            Get
                Return ResourceManager.GetString("T6896", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6897.
        '''</summary>
        Friend Shared ReadOnly Property T6897() As String
            Get
                Return ResourceManager.GetString("T6897", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6898.
        '''</summary>
        Friend Shared ReadOnly Property T6898() As String
            Get
                Return ResourceManager.GetString("T6898", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6899.
        '''</summary>
        Friend Shared ReadOnly Property T6899() As String
            Get
                Return ResourceManager.GetString("T6899", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T69.
        '''</summary>
        Friend Shared ReadOnly Property T69() As String
            Get
                Return ResourceManager.GetString("T69", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T690.
        '''</summary>
        Friend Shared ReadOnly Property T690() As String
            Get
                Return ResourceManager.GetString("T690", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6900.
        '''</summary>
        Friend Shared ReadOnly Property T6900() As String
            Get
                Return ResourceManager.GetString("T6900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6901.
        '''</summary>
        Friend Shared ReadOnly Property T6901() As String
            Get
                Return ResourceManager.GetString("T6901", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6902.
        '''</summary>
        Friend Shared ReadOnly Property T6902() As String
            Get
                Return ResourceManager.GetString("T6902", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6903.
        '''</summary>
        Friend Shared ReadOnly Property T6903() As String
            Get
                Return ResourceManager.GetString("T6903", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6904.
        '''</summary>
        Friend Shared ReadOnly Property T6904() As String
            Get
                Return ResourceManager.GetString("T6904", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6905.
        '''</summary>
        Friend Shared ReadOnly Property T6905() As String
            Get
                Return ResourceManager.GetString("T6905", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6906.
        '''</summary>
        Friend Shared ReadOnly Property T6906() As String
            Get
                Return ResourceManager.GetString("T6906", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6907.
        '''</summary>
        Friend Shared ReadOnly Property T6907() As String
            Get
                Return ResourceManager.GetString("T6907", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6908.
        '''</summary>
        Friend Shared ReadOnly Property T6908() As String
            Get
                Return ResourceManager.GetString("T6908", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6909.
        '''</summary>
        Friend Shared ReadOnly Property T6909() As String
            Get
                Return ResourceManager.GetString("T6909", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T691.
        '''</summary>
        Friend Shared ReadOnly Property T691() As String
            Get
                Return ResourceManager.GetString("T691", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6910.
        '''</summary>
        Friend Shared ReadOnly Property T6910() As String
            Get
                Return ResourceManager.GetString("T6910", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6911.
        '''</summary>
        Friend Shared ReadOnly Property T6911() As String
            Get
                Return ResourceManager.GetString("T6911", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6912.
        '''</summary>
        Friend Shared ReadOnly Property T6912() As String
            Get
                Return ResourceManager.GetString("T6912", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6913.
        '''</summary>
        Friend Shared ReadOnly Property T6913() As String
            Get
                Return ResourceManager.GetString("T6913", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6914.
        '''</summary>
        Friend Shared ReadOnly Property T6914() As String
            Get
                Return ResourceManager.GetString("T6914", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6915.
        '''</summary>
        Friend Shared ReadOnly Property T6915() As String
            Get
                Return ResourceManager.GetString("T6915", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6916.
        '''</summary>
        Friend Shared ReadOnly Property T6916() As String
            Get
                Return ResourceManager.GetString("T6916", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6917.
        '''</summary>
        Friend Shared ReadOnly Property T6917() As String
            Get
                Return ResourceManager.GetString("T6917", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6918.
        '''</summary>
        Friend Shared ReadOnly Property T6918() As String
            Get
                Return ResourceManager.GetString("T6918", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6919.
        '''</summary>
        Friend Shared ReadOnly Property T6919() As String
            Get
                Return ResourceManager.GetString("T6919", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T692.
        '''</summary>
        Friend Shared ReadOnly Property T692() As String
            Get
                Return ResourceManager.GetString("T692", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6920.
        '''</summary>
        Friend Shared ReadOnly Property T6920() As String
            Get
                Return ResourceManager.GetString("T6920", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6921.
        '''</summary>
        Friend Shared ReadOnly Property T6921() As String
            Get
                Return ResourceManager.GetString("T6921", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6922.
        '''</summary>
        Friend Shared ReadOnly Property T6922() As String
            Get
                Return ResourceManager.GetString("T6922", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6923.
        '''</summary>
        Friend Shared ReadOnly Property T6923() As String
            Get
                Return ResourceManager.GetString("T6923", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6924.
        '''</summary>
        Friend Shared ReadOnly Property T6924() As String
            Get
                Return ResourceManager.GetString("T6924", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6925.
        '''</summary>
        Friend Shared ReadOnly Property T6925() As String
            Get
                Return ResourceManager.GetString("T6925", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6926.
        '''</summary>
        Friend Shared ReadOnly Property T6926() As String
            Get
                Return ResourceManager.GetString("T6926", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6927.
        '''</summary>
        Friend Shared ReadOnly Property T6927() As String
            Get
                Return ResourceManager.GetString("T6927", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6928.
        '''</summary>
        Friend Shared ReadOnly Property T6928() As String
            Get
                Return ResourceManager.GetString("T6928", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6929.
        '''</summary>
        Friend Shared ReadOnly Property T6929() As String
            Get
                Return ResourceManager.GetString("T6929", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T693.
        '''</summary>
        Friend Shared ReadOnly Property T693() As String
            Get
                Return ResourceManager.GetString("T693", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6930.
        '''</summary>
        Friend Shared ReadOnly Property T6930() As String
            Get
                Return ResourceManager.GetString("T6930", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6931.
        '''</summary>
        Friend Shared ReadOnly Property T6931() As String
            Get
                Return ResourceManager.GetString("T6931", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6932.
        '''</summary>
        Friend Shared ReadOnly Property T6932() As String
            Get
                Return ResourceManager.GetString("T6932", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6933.
        '''</summary>
        Friend Shared ReadOnly Property T6933() As String
            Get
                Return ResourceManager.GetString("T6933", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6934.
        '''</summary>
        Friend Shared ReadOnly Property T6934() As String
            Get
                Return ResourceManager.GetString("T6934", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6935.
        '''</summary>
        Friend Shared ReadOnly Property T6935() As String
            Get
                Return ResourceManager.GetString("T6935", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6936.
        '''</summary>
        Friend Shared ReadOnly Property T6936() As String
            Get
                Return ResourceManager.GetString("T6936", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6937.
        '''</summary>
        Friend Shared ReadOnly Property T6937() As String
            Get
                Return ResourceManager.GetString("T6937", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6938.
        '''</summary>
        Friend Shared ReadOnly Property T6938() As String
            Get
                Return ResourceManager.GetString("T6938", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T6939.
        '''</summary>
        Friend Shared ReadOnly Property T6939() As String
            Get
                Return ResourceManager.GetString("T6939", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Busca una cadena traducida similar a T694.
        '''</summary>
        Friend Shared ReadOnly Property T694() As String
            Get
                Return ResourceManager.GetString("T694", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
